Imports Ionic.Zip

Module fw_update_module

    Dim updform As fwupdate_form
    Dim fw As String
    Dim ver As String
    Dim fwpath As String
    Dim blpath As String
    Private WithEvents upgradeproc As System.Diagnostics.Process
    ''' <summary>
    ''' Extracts the packaged archive to a temp folder and, if the user agrees, starts the boot
    ''' loader on the hex file. True means the loader was started, not that the update finished. An
    ''' exception returns False.
    ''' </summary>
    Public Function CheckFw(ByVal frm As Form) As Boolean


        Dim filezip As String = My.Application.Info.DirectoryPath & "\TALLENIA_V204.bin"
        Dim destfolder As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\fwupd"

        Try
            ' If the archive fails the check, nothing is extracted and no loader is started on
            ' whatever the folder already holds.
            If ZipFile.CheckZip(filezip) Then
                Using zip1 As ZipFile = ZipFile.Read(filezip)
                    For Each e As ZipEntry In zip1
                        e.Password = "ZIP_PASSWORD_PLACEHOLDER"
                        e.Extract(destfolder, ExtractExistingFileAction.OverwriteSilently)
                    Next
                End Using
            Else
                Return False
            End If

            blpath = destfolder + "\boot.exe"
            fwpath = destfolder + "\TALLENIA_P1_v204.hex"
            MsgBox(blpath)
            MsgBox(fwpath)
            If MsgBox("Do you want to update firmware?" & vbCrLf & _
                         "Remember: upgrade firmware at your own risk only!" & vbCrLf & _
                         "Version Found: " & ver & vbCrLf, MsgBoxStyle.YesNo, "Update firmware") = MsgBoxResult.Yes Then
                ' Process.Start returns at once, without waiting for the loader to finish. The
                ' paths are handed on with the system's separator: Mono reads a backslash in the
                ' arguments as an escape.
                Process.Start(blpath.Replace("\"c, IO.Path.DirectorySeparatorChar), "-w " & fwpath.Replace("\"c, IO.Path.DirectorySeparatorChar))
                Return True
            End If
            Return False
        Catch ex As Exception
            MsgBox("Error:" & ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Function
        End Try

    End Function


End Module
