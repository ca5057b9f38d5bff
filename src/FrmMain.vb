' Defines the main application window as a Windows Forms form. It holds a field for each control
' it shows, along with a serial port, three timers and open/save file dialogs. Dispose releases
' the component container before passing control to the base form, and the constructor runs
' InitializeComponent. A second group of private fields keeps serial-communication state: receive
' and read/write byte buffers, a length value, an outgoing string, busy and timeout counters, and
' a hex output buffer. Because the class is Partial, every part of its declaration shares these
' fields, so all code in the class reads and writes the same buffers.
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms

''' <summary>
''' 主程序
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' form's own resources are still released.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be finalized, so the container is touched only on an explicit
            ' Dispose. components can also be Nothing when nothing was ever placed in it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls with Handles clauses. Assigning a new
    ''' instance to one of these fields detaches the handlers from the old object and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents ButScan As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ButOpen As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button6 As Button
    ''' <summary>
    ''' SerialPort raises DataReceived on a worker thread rather than the UI thread, so a handler
    ''' for it must marshal, for example through Invoke, before it touches any control declared
    ''' here.
    ''' </summary>
    Friend WithEvents SerialPort1 As IO.Ports.SerialPort
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents TSLabLog As ToolStripStatusLabel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    ''' <summary>
    ''' Through the System.Windows.Forms import this is the Windows Forms Timer, whose Tick runs on
    ''' the UI thread. Its handlers may update controls directly, but the window does not respond
    ''' while a handler runs.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    ''' <summary>
    ''' Renaming any of these column fields breaks every Handles clause or other reference that uses
    ''' the old name.
    ''' </summary>
    Friend WithEvents NameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GroupDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TeamDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label25 As Label
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Label26 As Label
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents Button9 As Button
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents CheckBox12 As CheckBox
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents ComboBox13 As ComboBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents CheckBox29 As CheckBox
    Friend WithEvents CheckBox28 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents CheckBox25 As CheckBox
    Friend WithEvents ComboBox19 As ComboBox
    Friend WithEvents Label21 As Label
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents Label53 As Label
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents ComboBox18 As ComboBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents StatusLabel1 As ToolStripStatusLabel
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents CheckBox19 As CheckBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents CheckBox18 As CheckBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents Label13 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents ComboBox10 As ComboBox
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents ComboBox12 As ComboBox
    ''' <summary>
    ''' save_stu is a status-strip progress bar. Setting its Value outside Minimum to Maximum throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents save_stu As ToolStripProgressBar
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Timer3 As Timer
    Friend WithEvents CheckBox16 As CheckBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Label17 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents ComboBox14 As ComboBox
    Friend WithEvents ComboBox15 As ComboBox
    Friend WithEvents CheckBox17 As CheckBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents ComboBox16 As ComboBox
    Friend WithEvents Label29 As Label
    Friend WithEvents ComboBox20 As ComboBox
    Friend WithEvents Label27 As Label
    Friend WithEvents ComboBox17 As ComboBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Button17 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Label24 As Label
    Friend WithEvents ComboBox22 As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents ComboBox21 As ComboBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents CheckBox21 As CheckBox
    Friend WithEvents CheckBox20 As CheckBox
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents Label41 As Label
    Friend WithEvents Button11 As Button
    Friend WithEvents ComboBox11 As ComboBox
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents CheckBox14 As CheckBox
    Friend WithEvents Label43 As Label
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents Button16 As Button
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents ComboBox9 As ComboBox
    Friend WithEvents CheckBox22 As CheckBox
    Friend WithEvents Label35 As Label
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents CheckBox24 As CheckBox
    Friend WithEvents CheckBox23 As CheckBox
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents ComboBox23 As ComboBox

    ''' <summary>
    ''' A class-level Dim declares a Private field. COM starts as Nothing and COM_LEN as 0 until
    ''' code assigns them.
    ''' </summary>
    Dim COM As String
    Dim COM_LEN As Integer
    ''' <summary>
    ''' A VB array size gives the upper index, so (1024) allocates 1025 bytes, indices 0 through
    ''' 1024. CPU_BUF has the same size.
    ''' </summary>
    Dim UARTx_BUF(1024) As Byte '串口收到数组
    Dim CPU_BUF(1024) As Byte '读写数据数组
    ''' <summary>
    ''' Starts at 0. Used as an index into UARTx_BUF or CPU_BUF, a value of 1025 or more throws
    ''' IndexOutOfRangeException, because the last valid index is 1024.
    ''' </summary>
    Dim UARTx_BUF_LEN As Integer '临时长度值
    Dim temp As String '往串口中发送的数据
    ''' <summary>
    ''' Integer fields start at 0, so UARTx_BUSY and RX_TIMEOUT both begin at zero when the form is
    ''' created.
    ''' </summary>
    Dim UARTx_BUSY As Integer '串口忙
    Dim RX_TIMEOUT As Integer '超时时间
    ''' <summary>
    ''' stu is also zero at construction.
    ''' </summary>
    Dim stu As Integer
    ''' <summary>
    ''' (100) allocates 101 bytes, indices 0 to 100.
    ''' </summary>
    Dim hexout(100) As Byte 'HEX格式

    ''' <summary>
    ''' Every control field above is Nothing until it is assigned. Any constructor code that uses a
    ''' control therefore has to come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
