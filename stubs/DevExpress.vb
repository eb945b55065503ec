' Stand-in for the DevExpress WinForms controls (a commercial suite not served here): XtraTabControl,
' XtraTabPage, ProgressBarControl, PictureEdit, ZoomTrackBarControl, ToggleSwitch and SplashScreenManager,
' built on the matching Windows Forms controls with only the members that the program's files use.

Namespace DevExpress.Utils

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseFont As Boolean
    End Class

    ''' <summary>
    ''' Keeps the colour and font that a designer sets; RepositoryItem.EndInit puts those marked in use on the control.
    ''' </summary>
    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
    End Enum

    Public Enum ProgressViewStyle
        Solid
        Broken
    End Enum

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Enum ScrollThumbStyle
        ArrowDownRight
        Rectangle
    End Enum

    ''' <summary>
    ''' An editor's Properties: the settings that its designer sets between BeginInit and EndInit.
    ''' </summary>
    Public Class RepositoryItem
        Implements System.ComponentModel.ISupportInitialize

        Protected ReadOnly Owner As Control
        Public Property AllowFocused As Boolean = True
        Public ReadOnly Property Appearance As New Utils.AppearanceObject

        Public Sub New(owner As Control)
            Me.Owner = owner
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            If Appearance.Options.UseBackColor Then Owner.BackColor = Appearance.BackColor
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Owner.Font = Appearance.Font
            Owner.Invalidate()
        End Sub
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Public Property Maximum As Integer = 100
        Public Property [Step] As Integer = 10
        Public Property PercentView As Boolean = True
        Public Property ShowTitle As Boolean
        Public Property StartColor As Color
        Public Property EndColor As Color
        Public Property ProgressViewStyle As Controls.ProgressViewStyle
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private zoom As Double = 100
        Public Property BorderStyle As Controls.BorderStyles
        Public Property PictureInterpolationMode As Drawing2D.InterpolationMode
        Public Property [ReadOnly] As Boolean
        ''' <summary>
        ''' ShowMenu, ShowScrollBars and ReadOnly are only stored in this stub. The DevExpress
        ''' PictureEdit uses them to offer its context menu, show scroll bars and block editing.
        ''' </summary>
        Public Property ShowMenu As Boolean = True
        Public Property ShowScrollBars As Boolean

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        ''' <summary>
        ''' The size the image is drawn at, in percent of its own size.
        ''' </summary>
        Public Property ZoomPercent As Double
            Get
                Return zoom
            End Get
            Set(value As Double)
                zoom = value
                Owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItem
        Public Property Middle As Integer
        Public Property ScrollThumbStyle As ScrollThumbStyle

        Public Sub New(owner As TrackBar)
            MyBase.New(owner)
        End Sub

        Public Property Maximum As Integer
            Get
                Return CType(Owner, TrackBar).Maximum
            End Get
            Set(value As Integer)
                CType(Owner, TrackBar).Maximum = value
            End Set
        End Property

        Public Property Orientation As Orientation
            Get
                Return CType(Owner, TrackBar).Orientation
            End Get
            Set(value As Orientation)
                CType(Owner, TrackBar).Orientation = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItem
        Public Property OnText As String = "On"
        Public Property OffText As String = "Off"

        Public Sub New(owner As XtraEditors.ToggleSwitch)
            MyBase.New(owner)
        End Sub

        Public Overrides Sub EndInit()
            MyBase.EndInit()
            CType(Owner, XtraEditors.ToggleSwitch).ShowState()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' A bar that PerformStep fills by Properties.Step up to Properties.Maximum, showing Text when set,
    ''' otherwise the percentage (PercentView) or the position, when Properties.ShowTitle.
    ''' </summary>
    Public Class ProgressBarControl
        Inherits Control
        Private position As Integer
        Public ReadOnly Property Properties As Repository.RepositoryItemProgressBar

        Public Sub New()
            Properties = New Repository.RepositoryItemProgressBar(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        ''' <summary>
        ''' The position, 0 to Properties.Maximum; setting it clears Text.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return position
            End Get
            Set(value As Object)
                ' The lower bound is fixed at 0 in this stub. The DevExpress progress bar clamps
                ' to Properties.Minimum, which this stub does not have.
                position = Math.Max(0, Math.Min(Properties.Maximum, CInt(value)))
                Text = ""
                Invalidate()
            End Set
        End Property

        Public Sub PerformStep()
            position = Math.Min(Properties.Maximum, position + Properties.Step)
            Invalidate()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim inner = New Rectangle(1, 1, Width - 2, Height - 2)
            g.Clear(BackColor)
            Dim fill = If(Properties.Maximum > 0, inner.Width * position \ Properties.Maximum, 0)
            If fill > 0 Then
                Dim c1 = If(Properties.StartColor.IsEmpty, SystemColors.Highlight, Properties.StartColor)
                Dim c2 = If(Properties.EndColor.IsEmpty, c1, Properties.EndColor)
                Using b As New Drawing2D.LinearGradientBrush(inner, c1, c2, Drawing2D.LinearGradientMode.Horizontal)
                    If Properties.ProgressViewStyle = Global.DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken Then
                        ' Blocks as wide as 0.6 of the bar's height, 2 pixels apart.
                        Dim bw = Math.Max(2, inner.Height * 6 \ 10)
                        For x = 0 To fill - 1 Step bw + 2
                            g.FillRectangle(b, inner.X + x, inner.Y, Math.Min(bw, fill - x), inner.Height)
                        Next
                    Else
                        g.FillRectangle(b, inner.X, inner.Y, fill, inner.Height)
                    End If
                End Using
            End If
            g.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            If Properties.ShowTitle Then
                Dim title = If(Text <> "", Text, If(Properties.PercentView, If(Properties.Maximum > 0, position * 100 \ Properties.Maximum, 0) & "%", CStr(position)))
                TextRenderer.DrawText(g, title, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Shows EditValue (an Image, or the bytes of one) centred at Properties.ZoomPercent of its size.
    ''' </summary>
    Public Class PictureEdit
        Inherits PictureBox
        Private edit As Object
        Public ReadOnly Property Properties As Repository.RepositoryItemPictureEdit
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New Repository.RepositoryItemPictureEdit(Me)
        End Sub

        Public Property EditValue As Object
            Get
                Return edit
            End Get
            Set(v As Object)
                If TypeOf v Is Byte() Then v = Image.FromStream(New IO.MemoryStream(CType(v, Byte())))
                edit = v
                Invalidate()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Shadows Property Image As Image
            Get
                Return TryCast(edit, Image)
            End Get
            Set(v As Image)
                EditValue = v
            End Set
        End Property

        Protected Overrides Sub OnPaint(pe As PaintEventArgs)
            MyBase.OnPaint(pe)
            Dim img = Image
            If img Is Nothing Then Return
            Dim w = CInt(img.Width * Properties.ZoomPercent / 100), h = CInt(img.Height * Properties.ZoomPercent / 100)
            pe.Graphics.InterpolationMode = Properties.PictureInterpolationMode
            pe.Graphics.DrawImage(img, (ClientSize.Width - w) \ 2, (ClientSize.Height - h) \ 2, w, h)
        End Sub
    End Class

    ''' <summary>
    ''' A TrackBar whose EditValue is its Value; EditValueChanged follows ValueChanged.
    ''' </summary>
    Public Class ZoomTrackBarControl
        Inherits TrackBar
        Public ReadOnly Property Properties As Repository.RepositoryItemZoomTrackBar
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New Repository.RepositoryItemZoomTrackBar(Me)
        End Sub

        ''' <summary>
        ''' Kept within Minimum..Maximum, since the designer sets it before Properties.Maximum.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(v As Object)
                Value = Math.Max(Minimum, Math.Min(Maximum, CInt(v)))
            End Set
        End Property

        ' A handler, not an OnValueChanged override: Mono's TrackBar raises ValueChanged without calling it.
        Private Sub RaiseEditValueChanged(sender As Object, e As EventArgs) Handles MyBase.ValueChanged
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>
    ''' A CheckBox that is on when checked and shows Properties.OnText or OffText.
    ''' </summary>
    Public Class ToggleSwitch
        Inherits CheckBox
        Public ReadOnly Property Properties As Repository.RepositoryItemToggleSwitch

        Public Sub New()
            Properties = New Repository.RepositoryItemToggleSwitch(Me)
            ShowState()
        End Sub

        Public Property IsOn As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Friend Sub ShowState()
            Text = If(Checked, Properties.OnText, Properties.OffText)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            ShowState()
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTab

    Public Enum TabHeaderLocation
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum TabOrientation
        [Default]
        Horizontal
        Vertical
    End Enum

    Public Class PageAppearance
        Public ReadOnly Property Header As New Utils.AppearanceObject
    End Class

    ''' <summary>
    ''' A tab page with a header image; PageVisible = False takes it off its control, True puts it back in its place.
    ''' </summary>
    Public Class XtraTabPage
        Inherits TabPage
        Private shownFlag As Boolean = True
        Friend Owner As XtraTabControl
        Public Property Image As Image
        Public Property AllowTouchScroll As Boolean

        Public Property PageVisible As Boolean
            Get
                Return shownFlag
            End Get
            Set(value As Boolean)
                shownFlag = value
                Owner?.ShowPages()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Owner?.SizeHeaders()
        End Sub
    End Class

    ''' <summary>
    ''' All pages of the control, hidden ones too, in their order; the base TabControl holds the visible ones.
    ''' </summary>
    Public Class XtraTabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of XtraTabPage)
        Private ReadOnly owner As XtraTabControl

        Friend Sub New(owner As XtraTabControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            item.Owner = owner
            owner.ShowPages()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Item(index).Owner = Nothing
            MyBase.RemoveItem(index)
            owner.ShowPages()
        End Sub
    End Class

    ''' <summary>
    ''' A TabControl that draws its headers itself, text horizontal with the page's image, on the side
    ''' HeaderLocation names.
    ''' </summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize
        Private pending As XtraTabPage
        Public Shadows ReadOnly Property Appearance As New Utils.AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance
        ''' <summary>
        ''' This is only stored. Headers here always draw their text horizontally, while the
        ''' DevExpress control draws header text vertically when this is set to Vertical.
        ''' </summary>
        Public Property HeaderOrientation As TabOrientation
        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
            DrawMode = TabDrawMode.OwnerDrawFixed
        End Sub

        Public Property HeaderLocation As TabHeaderLocation
            Get
                Return CType(Alignment, TabHeaderLocation)
            End Get
            Set(value As TabHeaderLocation)
                Alignment = CType(value, TabAlignment)
                SizeMode = If(value >= TabHeaderLocation.Left, TabSizeMode.Fixed, TabSizeMode.Normal)
                SizeHeaders()
            End Set
        End Property

        ''' <summary>
        ''' A page not shown yet is selected once it is.
        ''' </summary>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return CType(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                pending = value
                ShowPages()
            End Set
        End Property

        ''' <summary>
        ''' The index in TabPages, hidden pages counted.
        ''' </summary>
        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                SelectedTabPage = TabPages(value)
            End Set
        End Property

        Private ReadOnly Property HeaderFont As Font
            Get
                Return If(AppearancePage.Header.Options.UseFont AndAlso AppearancePage.Header.Font IsNot Nothing, AppearancePage.Header.Font, Font)
            End Get
        End Property

        ''' <summary>
        ''' Makes the base pages the visible pages of TabPages, in order, removing and inserting only what changed.
        ''' </summary>
        Friend Sub ShowPages()
            Dim sel = SelectedTab
            Dim shown = TabPages.Where(Function(p) p.PageVisible).ToList()
            For Each p In MyBase.TabPages.Cast(Of TabPage)().ToList()
                If Not shown.Contains(p) Then MyBase.TabPages.Remove(p)
            Next
            For i = 0 To shown.Count - 1
                If i >= MyBase.TabPages.Count OrElse MyBase.TabPages(i) IsNot shown(i) Then MyBase.TabPages.Insert(i, shown(i))
            Next
            If pending IsNot Nothing AndAlso MyBase.TabPages.Contains(pending) Then
                sel = pending
                pending = Nothing
            End If
            ' Mono keeps the selected index, not the page, when a page is inserted before it.
            If sel IsNot Nothing AndAlso MyBase.TabPages.Contains(sel) Then SelectedTab = sel
            SizeHeaders()
        End Sub

        ''' <summary>
        ''' Side headers are as wide as the widest text and image.
        ''' </summary>
        Friend Sub SizeHeaders()
            If Alignment < TabAlignment.Left OrElse TabPages.Count = 0 Then Return
            Dim w = TabPages.Max(Function(p) TextRenderer.MeasureText(p.Text, HeaderFont).Width + If(p.Image Is Nothing, 0, 20)) + 12
            ItemSize = New Size(Math.Max(24, HeaderFont.Height + 10), w)
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            Dim page = CType(MyBase.TabPages(e.Index), XtraTabPage)
            Dim r = e.Bounds
            Dim selected = (e.State And DrawItemState.Selected) = DrawItemState.Selected
            e.Graphics.FillRectangle(If(selected, SystemBrushes.Window, SystemBrushes.Control), r)
            r.Inflate(-4, 0)
            If page.Image IsNot Nothing Then
                e.Graphics.DrawImage(page.Image, r.X, r.Y + (r.Height - 16) \ 2, 16, 16)
                r.X += 20
                r.Width -= 20
            End If
            TextRenderer.DrawText(e.Graphics, page.Text, HeaderFont, r, If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen

    ''' <summary>
    ''' Keeps the form that owns it and the type of its wait form.
    ''' </summary>
    Public Class SplashScreenManager
        Inherits System.ComponentModel.Component
        Public ReadOnly Property ParentForm As Form
        Public ReadOnly Property SplashFormType As Type

        ''' <summary>
        ''' useFadeIn and useFadeOut are ignored here, and this stub has no way to show the wait
        ''' form. The DevExpress manager uses these two flags to fade its splash and wait forms in
        ''' and out.
        ''' </summary>
        Public Sub New(parentForm As Form, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            Me.ParentForm = parentForm
            Me.SplashFormType = splashFormType
        End Sub
    End Class

End Namespace
