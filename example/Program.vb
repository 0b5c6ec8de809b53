Module Program

    ' Prints the size of each picture named on the command line, then of one typed property.
    Sub Main(args As String())
        For Each name As String In args
            Dim picture As Bitmap = CType(My.Resources.ResourceManager.GetObject(name), Bitmap)
            If picture Is Nothing Then
                Console.WriteLine(name & ": not found")
            Else
                Console.WriteLine(name & ": " & picture.Width & " x " & picture.Height)
            End If
        Next
        Dim typed As Bitmap = My.Resources.Aufgabe6
        Console.WriteLine("Aufgabe6 (typed): " & typed.Width & " x " & typed.Height)
    End Sub

End Module
