' Holds the state of a Windows Forms main window that talks to USB HID devices: two device
' handles, EEPROM images, busy and status flags, an in-memory log, and per-language resource
' managers. It also keeps paths and a process handle, plus three public events about USB attach,
' detach and boot. The designer-declared controls, timer, print components, background worker and
' splash manager sit beside these fields, and the constructor and Dispose manage their lifetime.
Imports HidLibrary
Imports DevExpress.XtraEditors
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Threading.Thread
Imports DevExpress.XtraSplashScreen
Imports System.ComponentModel
Imports Ionic.Zip
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Being WithEvents, any handler declared with a Handles clause on this field is detached from
    ''' the old device and attached to the new one each time the field is assigned.
    ''' </summary>
    Private WithEvents TALLENIA As HidLibrary.HidDevice
    ''' <summary>
    ''' In VB, Dim a, b As New T creates a separate instance for each variable, so ReadedEeprom and
    ''' Eeprom never start out as the same object.
    ''' </summary>
    Dim ReadedEeprom, Eeprom As New EEPROM_24LC1025

    Dim UsbBusy As Boolean

    Dim tstat_busy As Boolean
    Dim enable_write As Boolean
    Dim imei As String
    Dim purchase As String
    Dim status_img_flag As Boolean
    Dim rchanged As Boolean
    Dim rstatus As Byte

    ''' <summary>
    ''' Text written here stays in memory only; it reaches a file or the screen only if it is copied
    ''' out.
    ''' </summary>
    Dim _logWriter As New System.IO.StringWriter

#Region " Language "

    ''' <summary>
    ''' Each manager reads the embedded resource set with this base name, so the .resources name
    ''' must match exactly; a wrong name fails at the first string lookup, not here.
    ''' </summary>
    Private _germanResources As New System.Resources.ResourceManager("TALLENIA.de", System.Reflection.Assembly.GetExecutingAssembly())
    Private _englishResources As New System.Resources.ResourceManager("TALLENIA.en", System.Reflection.Assembly.GetExecutingAssembly())
    Private _frenchResources As New System.Resources.ResourceManager("TALLENIA.fr", System.Reflection.Assembly.GetExecutingAssembly())
    Private _italianResources As New System.Resources.ResourceManager("TALLENIA.it", System.Reflection.Assembly.GetExecutingAssembly())
    ''' <summary>
    ''' Remains Nothing until one of the four managers above is assigned, so any lookup through it
    ''' before then throws NullReferenceException.
    ''' </summary>
    Private CurrentLanguage As System.Resources.ResourceManager

#End Region 'Resource Manager Variables


    Dim adminmode As Boolean

    Dim TargetDir As String
    Dim blpath As String
    Dim fwpath1 As String
    Dim fwpath2 As String

    Friend WithEvents upgradeproc As Process
    Dim yi As Integer

    Dim firstStart As Boolean
    Dim bootmode As Boolean
    ''' <summary>
    ''' RaiseEvent on any of these three events does nothing when no handler is subscribed.
    ''' </summary>
    Public Event UsbAttached As UsbAttachedEventHandler
    Public Event UsbDetached As UsbDetachedEventHandler
    Public Event BootAttached As BootAttachedEventHandler

    Dim TALLENIA_mode As usbmode
    Private checkPrint As Integer
    Dim WithEvents RichTextBoxPrintCtrl1 As New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl

    Private _Boot As enbootmode
    Friend WithEvents TALLENIA_BASE As HidLibrary.HidDevice
    Private writesett As EEPROM_24LC1025

    ''' <summary>
    ''' InitializeComponent must run first so the designer fields exist before any other code in the
    ''' constructor uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is disposed even if disposing the components fails, and
        ' components are released only on an explicit Dispose, not from the finalizer.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents XtraTabPage11 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Periodic_sms1 As periodic_sms
    Friend WithEvents XtraTabPage12 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RingUsersPanel1 As RingUsersPanel
    Friend WithEvents TimerUSB As System.Windows.Forms.Timer
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Inputs1 As Inputs
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Timedebug As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sinottico1 As sinottico
    Friend WithEvents Aninputs1 As aninputs
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager

End Class
