Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens Form1 as the program does, on a folder of simulated devices (TALLENIA_HID_DIR), and drives
''' it as a user would: clicks, typed values, answered message boxes.
''' </summary>
Friend Class Harness
    Implements IDisposable

    Public Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "tallenia-test-" & Guid.NewGuid.ToString("N"))
    Public ReadOnly Form As TALLENIA.Form1
    ''' <summary>The texts of the message boxes shown, each answered with Answer.</summary>
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    ''' <summary>The file name typed into the next open or save dialog, which is then accepted.</summary>
    Public FileName As String
    ''' <summary>The type names of the other dialogs shown.</summary>
    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly opened As New Dictionary(Of Form, Date)
    Private WithEvents Closer As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Const Unit As String = "04D8_F698"

    Public Sub New(Optional plugUnit As Boolean = True)
        Directory.CreateDirectory(Folder)
        Environment.SetEnvironmentVariable("TALLENIA_HID_DIR", Folder)
        If plugUnit Then Plug(Unit)
        Form = New TALLENIA.Form1
        Form.Show()
        Closer.Start()
        Pump()
        ' The program looks for devices on its USB timer; one tick now instead of waiting for it.
        Invoke("TimerUSB_Tick", Nothing, EventArgs.Empty)
        If plugUnit Then WaitFor(Function() Form.Button4Write.Enabled)
    End Sub

    ''' <summary>Plugs a device in: the unit gets the example folder's files.</summary>
    Public Sub Plug(device As String, Optional product As String = Nothing)
        Dim target As String = Path.Combine(Folder, device)
        Directory.CreateDirectory(target)
        Dim example As String = Path.Combine(Root, "stubs", "example", device)
        If Directory.Exists(example) Then
            For Each f In Directory.GetFiles(example)
                File.Copy(f, Path.Combine(target, Path.GetFileName(f)), True)
            Next
        End If
        If product IsNot Nothing Then File.WriteAllText(Path.Combine(target, "product.txt"), product)
    End Sub

    Public Sub Unplug(device As String)
        Directory.Delete(Path.Combine(Folder, device), True)
    End Sub

    Public Function DeviceFile(device As String, name As String) As String
        Return Path.Combine(Folder, device, name)
    End Function

    ''' <summary>The unit's log, one line per report it received.</summary>
    Public Function Log(Optional device As String = Unit) As String
        Dim f As String = DeviceFile(device, "log.txt")
        Return If(File.Exists(f), Text.Encoding.ASCII.GetString(ReadShared(f)), "")
    End Function

    ''' <summary>A device file, read without keeping the device from writing it meanwhile.</summary>
    Public Shared Function ReadShared(name As String) As Byte()
        Using stream As New FileStream(name, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Dim data(CInt(stream.Length) - 1) As Byte
            stream.Read(data, 0, data.Length)
            Return data
        End Using
    End Function

    ''' <summary>Runs the form's message loop until the condition holds.</summary>
    Public Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 30, <Runtime.CompilerServices.CallerLineNumber> Optional line As Integer = 0)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > limit Then Throw New TimeoutException("condition of line " & line & " not met")
            Pump()
            Thread.Sleep(10)
        Loop
    End Sub

    Public Sub Pump(Optional milliseconds As Integer = 0)
        Dim limit As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            If milliseconds > 0 Then Thread.Sleep(10)
        Loop While Now < limit
    End Sub

    ''' <summary>Types a number as the keyboard does: the box focused, its text digit by digit while the
    ''' program runs, then the focus moved on.</summary>
    Public Sub TypeNumber(box As NumericUpDown, number As String)
        box.Focus()
        For i = 1 To number.Length
            box.Controls.OfType(Of TextBox).First.Text = number.Substring(0, i)
            Pump(300)
        Next
        Form.SelectNextControl(box, True, True, True, True)
        Pump(300)
    End Sub

    ''' <summary>Calls a private member of Form1 (a handler, LoadSettings, WriteSettings...).</summary>
    Public Function Invoke(name As String, ParamArray args As Object()) As Object
        Return GetType(TALLENIA.Form1).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(Form, args)
    End Function

    ''' <summary>Reads or sets a private field of Form1 (ReadedEeprom, adminmode...).</summary>
    Public Property Field(name As String) As Object
        Get
            Return FieldOf(name).GetValue(Form)
        End Get
        Set(value As Object)
            FieldOf(name).SetValue(Form, value)
        End Set
    End Property

    Private Shared Function FieldOf(name As String) As FieldInfo
        Return GetType(TALLENIA.Form1).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    ''' <summary>The bytes that Write would send for a page, built from the tabs.</summary>
    Public Function WrittenPage(page As Integer) As Byte()
        Return DirectCast(Invoke("WriteSettings"), TALLENIA.EEPROM_24LC1025).Pages(page).ToBytes
    End Function

    ''' <summary>A page of the unit's EEPROM image as it is stored in the device folder.</summary>
    Public Function UnitPage(page As Integer) As Byte()
        Return ReadShared(DeviceFile(Unit, "eeprom.bin")).Skip(page * 64).Take(64).ToArray
    End Function

    ''' <summary>Answers each message box, and closes any other dialog half a second after it opened.</summary>
    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList
            If open.GetType.Name.Contains("MessageBox") Then
                Dim text As FieldInfo = open.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Messages.Add(If(text IsNot Nothing, CStr(text.GetValue(open)), open.Text))
                open.DialogResult = Answer
            ElseIf FileName IsNot Nothing AndAlso open.Visible AndAlso open.AcceptButton IsNot Nothing Then
                open.Controls.OfType(Of ComboBox).First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
                FileName = Nothing
                open.AcceptButton.PerformClick()
            ElseIf open IsNot Form AndAlso open.Visible Then
                If Not opened.ContainsKey(open) Then
                    opened(open) = Now
                    Shown.Add(open.GetType.Name)
                ElseIf Now > opened(open).AddMilliseconds(500) Then
                    open.Close()
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.TimerStatus.Stop()
        Form.TimerUSB.Stop()
        Form.Button4Write.Enabled = False
        Pump(200)
        For Each device In {"TALLENIA", "TALLENIA_BASE", "TALLENIA_BOOT"}
            Dim d = GetType(TALLENIA.Form1).GetProperty(device, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Form)
            If d IsNot Nothing Then DirectCast(d, IDisposable).Dispose()
        Next
        Closer.Stop()
        Form.Dispose()
        Directory.Delete(Folder, True)
    End Sub

End Class
