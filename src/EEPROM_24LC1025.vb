' Holds an in-memory image of 2048 pages of 64 bytes each and moves it to and from flat binary
' files. The outer class owns a fixed array of Page objects that the constructor fills, and the
' other outer members use every slot without checking it. Bytes enter a page through SetBytes,
' either through the default indexer or page by page from LoadBin. They leave through
' Page.ToBytes, which the outer ToBytes joins in page order for SaveBin. That joined image is
' always 131072 bytes, the exact length LoadBin accepts, so a saved file loads back in the same
' layout.
Option Explicit On

''' <summary>
''' Marked Serializable together with the nested Page, so the object and its page array can go
''' through .NET runtime serialization.
''' </summary>
<Serializable()> _
Friend Class EEPROM_24LC1025

    ''' <summary>
    ''' An upper bound of 2047 gives 2048 slots, indices 0 to 2047. Every slot holds Nothing until
    ''' the constructor runs.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Private myEeprom(2047) As Page

    ''' <summary>
    ''' Creates one Page per slot so that no element is Nothing. ToBytes, LoadBin and the indexer
    ''' all dereference slots directly.
    ''' </summary>
    Public Sub New()
        For i As Integer = 0 To 2047
            ' Each slot gets its own Page instance, so writing to one page never changes another.
            myEeprom(i) = New Page
        Next
    End Sub
    ''' <summary>
    ''' Returns the internal array itself, not a copy. A caller that replaces or edits a page
    ''' changes what ToBytes and SaveBin produce.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public ReadOnly Property Pages As Page()
        Get
            Return myEeprom
        End Get
    End Property
    ''' <summary>
    ''' Write-only default property, so code writes eeprom(5) = data to fill page 5 but cannot read
    ''' through it. The index must be 0 to 2047, or the array access throws.
    ''' </summary>
    Default Public WriteOnly Property SetPageBytes(ByVal index As Integer) As Byte()
        Set(ByVal bytes() As Byte)
            ' Delegates to the page, so the partial-overwrite and truncation rules of
            ' Page.SetBytes apply here as well.
            myEeprom(index).SetBytes(bytes)
        End Set
    End Property


    ''' <summary>
    ''' Joins the pages in index order, so page i occupies offsets i*64 to i*64+63. For example,
    ''' page 2 starts at offset 128. The total is 2048 * 64 = 131072 bytes, which matches the length
    ''' LoadBin requires.
    ''' </summary>
    Public Function ToBytes() As Byte()
        ' A growing list is used here, but its final length depends only on the page count and the
        ' page size.
        Dim bytes As New List(Of Byte)
        For Each page As Page In myEeprom
            bytes.AddRange(page.ToBytes)
        Next
        ' ToArray copies the list into a new array, so the returned image does not change when
        ' pages are edited later.
        Return bytes.ToArray
    End Function
    ''' <summary>
    ''' Asks the user for a target file and writes the full image there. Returns True only after a
    ''' successful write. Returns False when the dialog is cancelled or when the write fails, and in
    ''' the failure case the error text is also shown in a message box.
    ''' </summary>
    Public Function SaveBin() As Boolean
        Using myDialog As New SaveFileDialog
            With myDialog
                ' DefaultExt is given without the dot. The dialog adds .bin when the user types a
                ' name with no extension.
                .DefaultExt = "bin"
                ' The binary entry comes first in the filter, so it is the one preselected, with
                ' an all-files choice after it.
                .Filter = "TALLENIA Binary File (*.bin)|*.bin|All files (*.*)|*.*"
                ' RestoreDirectory puts the process's current directory back after the dialog
                ' closes, so where the user browsed does not affect later relative paths.
                .RestoreDirectory = True
                ' Browsing starts in the user's Documents folder.
                .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            End With
            ' Nothing is written unless the user confirms with OK.
            If myDialog.ShowDialog = DialogResult.OK Then
                Try
                    ' Passing append as False replaces any existing file instead of adding to its
                    ' end, so the file holds exactly one image.
                    My.Computer.FileSystem.WriteAllBytes(myDialog.FileName, ToBytes, False)
                    Return True
                Catch ex As Exception
                    ' The exception is consumed after the message is shown, so the caller only
                    ' sees False.
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Saving error!")
                End Try
            End If
            ' Reached both on cancel and after a caught error. The Using block disposes the dialog
            ' on every path, including the early Return True.
            Return False
        End Using
    End Function
    ''' <summary>
    ''' Replaces the whole image from a file in the layout ToBytes produces. A file of any other
    ''' length returns False with no message and leaves all pages untouched. Read failures and other
    ''' exceptions show a message box and also return False.
    ''' </summary>
    Public Function LoadBin(ByVal filename As String) As Boolean
        Try
            ' ReadAllBytes loads the whole file into memory before the length is checked.
            Dim bytes() As Byte = My.Computer.FileSystem.ReadAllBytes(filename)
            If bytes.Length = 131072 Then 'x * 64 = 131072, x = 2048
                ' x is the file offset of the current page and advances by 64 per page. Page 10
                ' reads from offset 640, and the last page, 2047, reads from offset 131008.
                Dim x As Integer = 0
                For i As Integer = 0 To myEeprom.Length - 1
                    ' Each page gets the slice that begins at offset x with a requested length of
                    ' 64. If an exception occurs partway through, the pages already set keep their
                    ' new contents.
                    myEeprom(i).SetBytes(ByteConversion.SubBytes(bytes, x, 64))
                    x += 64
                Next
                ' Reached only after all 2048 pages have been set.
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Loading error!")
        End Try
        ' Reached both for a wrong-length file and after a caught exception, so False alone does
        ' not tell the caller which of the two happened.
        Return False
    End Function


    ''' <summary>
    ''' One 64-byte page. The indexed methods and the named byte properties all read and write the
    ''' single EepromPage array.
    ''' </summary>
    <Serializable()> _
    Public Class Page

        ''' <summary>
        ''' An upper bound of 63 gives 64 bytes, and all of them are zero when the page is created.
        ''' </summary>
        Private EepromPage(63) As Byte

        ''' <summary>
        ''' Passes the whole 64-byte page to ByteConversion.BytesToAscii and returns its text
        ''' unchanged, with no slicing here.
        ''' </summary>
        Public Function ToAscii() As String
            Return ByteConversion.BytesToAscii(EepromPage)
        End Function


        ''' <summary>
        ''' Returns the page's own array rather than a copy, so a caller that modifies the result
        ''' changes the page. The outer ToBytes only reads it, because AddRange copies the values
        ''' into its list.
        ''' </summary>
        Public Function ToBytes() As Byte()
            Return EepromPage
        End Function
        ''' <summary>
        ''' The index must be 0 to 63, or the array access throws IndexOutOfRangeException.
        ''' </summary>
        Public Function GetByteAt(ByVal index As Integer) As Byte
            Return EepromPage(index)
        End Function
        ''' <summary>
        ''' Copies up to 64 bytes, starting at offset 0 of the page. A shorter input overwrites only
        ''' its own length and leaves the rest of the page as it was: passing 10 bytes changes
        ''' offsets 0 to 9 only. A longer input is cut at 64, and its extra bytes are ignored.
        ''' </summary>
        Public Sub SetBytes(ByVal bytes As Byte())
            Dim Limit As Integer
            ' Limit is the smaller of the input length and the page size. An empty array gives 0,
            ' so the loop does not run and the page is unchanged.
            If bytes.Length <= 64 Then Limit = bytes.Length Else Limit = 64
            For i As Integer = 0 To Limit - 1
                ' Copying by index writes into the existing array instead of replacing it. Arrays
                ' returned earlier by ToBytes therefore keep showing the page's current bytes.
                EepromPage(i) = bytes(i)
            Next
        End Sub

        ''' <summary>
        ''' Each byteNN property maps to offset NN of the same array, so setting byte05 is the same
        ''' as writing EepromPage(5), and ToBytes, GetByteAt and ToAscii see the change. With
        ''' XmlAttribute applied, XmlSerializer writes these properties as attributes named byte00
        ''' to byte63 on the page element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte00() As Byte
            Get
                ' The getter reads the shared array, so it reflects any earlier SetBytes or
                ' LoadBin.
                Return EepromPage(0)
            End Get
            Set(ByVal Value As Byte)
                ' The setter changes one byte and leaves the others alone, unlike SetBytes, which
                ' rewrites a run starting at offset 0.
                EepromPage(0) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte01() As Byte
            Get
                Return EepromPage(1)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(1) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte02() As Byte
            Get
                Return EepromPage(2)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(2) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte03() As Byte
            Get
                Return EepromPage(3)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(3) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte04() As Byte
            Get
                Return EepromPage(4)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(4) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte05() As Byte
            Get
                Return EepromPage(5)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(5) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte06() As Byte
            Get
                Return EepromPage(6)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(6) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte07() As Byte
            Get
                Return EepromPage(7)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(7) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte08() As Byte
            Get
                Return EepromPage(8)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(8) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte09() As Byte
            Get
                Return EepromPage(9)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(9) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte10() As Byte
            Get
                Return EepromPage(10)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(10) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte11() As Byte
            Get
                Return EepromPage(11)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(11) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte12() As Byte
            Get
                Return EepromPage(12)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(12) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte13() As Byte
            Get
                Return EepromPage(13)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(13) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte14() As Byte
            Get
                Return EepromPage(14)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(14) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte15() As Byte
            Get
                Return EepromPage(15)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(15) = Value
            End Set
        End Property
        ''' <summary>
        ''' byte16 is offset 16. The numeric suffix of each property equals its array index, so
        ''' offsets can be found by name alone.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte16() As Byte
            Get
                Return EepromPage(16)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(16) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte17() As Byte
            Get
                Return EepromPage(17)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(17) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte18() As Byte
            Get
                Return EepromPage(18)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(18) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte19() As Byte
            Get
                Return EepromPage(19)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(19) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte20() As Byte
            Get
                Return EepromPage(20)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(20) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte21() As Byte
            Get
                Return EepromPage(21)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(21) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte22() As Byte
            Get
                Return EepromPage(22)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(22) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte23() As Byte
            Get
                Return EepromPage(23)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(23) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte24() As Byte
            Get
                Return EepromPage(24)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(24) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte25() As Byte
            Get
                Return EepromPage(25)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(25) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte26() As Byte
            Get
                Return EepromPage(26)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(26) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte27() As Byte
            Get
                Return EepromPage(27)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(27) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte28() As Byte
            Get
                Return EepromPage(28)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(28) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte29() As Byte
            Get
                Return EepromPage(29)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(29) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte30() As Byte
            Get
                Return EepromPage(30)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(30) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte31() As Byte
            Get
                Return EepromPage(31)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(31) = Value
            End Set
        End Property
        ''' <summary>
        ''' byte32 is offset 32, the first byte of the page's second half. A file image holds it at
        ''' page*64+32; for page 3 that is 224.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte32() As Byte
            Get
                Return EepromPage(32)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(32) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte33() As Byte
            Get
                Return EepromPage(33)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(33) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte34() As Byte
            Get
                Return EepromPage(34)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(34) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte35() As Byte
            Get
                Return EepromPage(35)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(35) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte36() As Byte
            Get
                Return EepromPage(36)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(36) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte37() As Byte
            Get
                Return EepromPage(37)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(37) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte38() As Byte
            Get
                Return EepromPage(38)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(38) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte39() As Byte
            Get
                Return EepromPage(39)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(39) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte40() As Byte
            Get
                Return EepromPage(40)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(40) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte41() As Byte
            Get
                Return EepromPage(41)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(41) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte42() As Byte
            Get
                Return EepromPage(42)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(42) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte43() As Byte
            Get
                Return EepromPage(43)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(43) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte44() As Byte
            Get
                Return EepromPage(44)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(44) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte45() As Byte
            Get
                Return EepromPage(45)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(45) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte46() As Byte
            Get
                Return EepromPage(46)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(46) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte47() As Byte
            Get
                Return EepromPage(47)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(47) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte48() As Byte
            Get
                Return EepromPage(48)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(48) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte49() As Byte
            Get
                Return EepromPage(49)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(49) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte50() As Byte
            Get
                Return EepromPage(50)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(50) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte51() As Byte
            Get
                Return EepromPage(51)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(51) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte52() As Byte
            Get
                Return EepromPage(52)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(52) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte53() As Byte
            Get
                Return EepromPage(53)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(53) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte54() As Byte
            Get
                Return EepromPage(54)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(54) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte55() As Byte
            Get
                Return EepromPage(55)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(55) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte56() As Byte
            Get
                Return EepromPage(56)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(56) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte57() As Byte
            Get
                Return EepromPage(57)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(57) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte58() As Byte
            Get
                Return EepromPage(58)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(58) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte59() As Byte
            Get
                Return EepromPage(59)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(59) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte60() As Byte
            Get
                Return EepromPage(60)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(60) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte61() As Byte
            Get
                Return EepromPage(61)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(61) = Value
            End Set
        End Property
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte62() As Byte
            Get
                Return EepromPage(62)
            End Get
            Set(ByVal Value As Byte)
                EepromPage(62) = Value
            End Set
        End Property
        ''' <summary>
        ''' byte63 is the last offset, and no property goes past it, which matches the array's upper
        ''' bound of 63.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property byte63() As Byte
            Get
                Return EepromPage(63)
            End Get
            Set(ByVal Value As Byte)
                ' Like every setter here, it writes straight into the shared array with no range
                ' check and no notice to the outer class.
                EepromPage(63) = Value
            End Set
        End Property
    End Class


End Class
