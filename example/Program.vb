' Example caller of the InstaCheck library: keeps check-info records in an XML file.
' Usage: InstaCheckExample.exe FILE [Name SOInit SOName SOWord]
Module Program

    Sub Main(ByVal args As String())
        Dim file As String = args(0)
        Dim ds As New dsPass()
        If IO.File.Exists(file) Then ds.ReadXml(file)
        If args.Length > 1 Then
            Dim fields(3) As String
            Array.Copy(args, 1, fields, 0, Math.Min(4, args.Length - 1))
            ds.tblCkInfo3.AddtblCkInfo3Row(fields(0), fields(1), fields(2), fields(3), Nothing, Nothing, Nothing, Nothing, Nothing)
        End If
        ds.WriteXml(file, XmlWriteMode.WriteSchema)
        For Each row As dsPass.tblCkInfo3Row In ds.tblCkInfo3
            Console.WriteLine(row.KNum & " " & row.Name & " " & If(row.IsSONameNull(), "(empty)", row.SOName))
        Next
    End Sub

End Module
