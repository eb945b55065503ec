' Stand-in for the maker's firmware loader boot.exe, shipped in TALLENIA_V204.bin and started by
' fw_update_module.CheckFw: it hands the firmware file to the HidLibrary stand-in's boot loader.
Module Boot

    ''' <summary>
    ''' boot -w FILE: writes FILE to the boot loader (04D8:003C) as reports of command 0x40 and up to
    ''' 63 data bytes. Returns 1 when the file is missing, 2 when no boot loader is attached.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length <> 2 OrElse args(0) <> "-w" OrElse Not IO.File.Exists(args(1)) Then
            Console.WriteLine("Usage: boot -w FILE (an existing firmware file)")
            Return 1
        End If
        Dim dev = HidLibrary.HidDevices.Enumerate(&H4D8, &H3C).FirstOrDefault()
        If dev Is Nothing Then
            Console.WriteLine("No boot loader attached")
            Return 2
        End If
        Dim data = IO.File.ReadAllBytes(args(1))
        dev.OpenDevice()
        For i = 0 To data.Length - 1 Step 63
            Dim report(63) As Byte
            report(0) = &H40
            Array.Copy(data, i, report, 1, Math.Min(63, data.Length - i))
            dev.Write(report)
        Next
        dev.CloseDevice()
        Console.WriteLine("Wrote " & data.Length & " bytes of " & args(1) & " to the boot loader")
        Return 0
    End Function

End Module
