''' <summary>
''' Wraps each file named after the first argument in an upload parameter tagged with that company
''' ID, then prints its fields.
''' </summary>
Module Program
    Sub Main(args As String())
        ' With no arguments the loop never runs, so args(0) is never read.
        For Each path In args.Skip(1)
            Dim add As New R_AddParameter With {
                .FileName = IO.Path.GetFileNameWithoutExtension(path),
                .FileExtension = IO.Path.GetExtension(path),
                .UploadData = IO.File.ReadAllBytes(path)}
            add.BusinessKeyParameter.CCOMPANY_ID = args(0)
            Console.WriteLine($"{add.FileName} {add.FileExtension} {add.UploadData.Length} bytes {add.StorageType} {add.ProviderCloudStorage} {add.BusinessKeyParameter.CCOMPANY_ID}")
        Next
    End Sub
End Module
