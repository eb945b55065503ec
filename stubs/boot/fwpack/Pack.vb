' Build tool, not a stand-in: packs the firmware package TALLENIA_V204.bin that fw_update_module.CheckFw reads.
Imports Ionic.Zip

Module Pack

    ''' <summary>
    ''' fwpack ARCHIVE PASSWORD FILE...: writes the files, without their folders, into a zip archive
    ''' protected by the password.
    ''' </summary>
    Sub Main(args As String())
        Using zip As New ZipFile()
            zip.Password = args(1)
            For Each f In args.Skip(2)
                zip.AddFile(f, "")
            Next
            zip.Save(args(0))
        End Using
    End Sub

End Module
