' Declares the controls, menus, timers and tooltips of a Windows Forms window that implements
' IHost, along with fields for a help window, two print fonts, a string, four string tables and a
' log file name. The class is Partial and marked DesignerGenerated, so the compiler merges these
' declarations with every other declaration of the same class into one type. The WithEvents fields
' let Handles clauses anywhere in that class attach event handlers to these controls. The Imports
' of System.Math and of the Marshal class allow their shared members to be called without
' qualifying them.
Imports System.Math

Imports System.Drawing.Printing
Imports Interfaces
Imports System.Threading
Imports System.Runtime.InteropServices.Marshal
Imports System.ComponentModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm30624_Pro
    Inherits System.Windows.Forms.Form
    Implements IHost

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents ties handlers to the field, not to one object: assigning a new dialog to this
    ''' field detaches Handles-bound handlers from the old instance and attaches them to the new
    ''' one.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmsHistory As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsHistoryOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsHistorySave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsHistoryPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsHistoryClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents cmsHistoryCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SystemInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AMIS30521_FS_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMIS30522_FS_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pictures_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMIS3052x_Pic_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlGetMotorParamEx As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each ToolTip here is a separate component, so each one's delay and display settings can be
    ''' set on its own without affecting the others.
    ''' </summary>
    Friend WithEvents tlpCR1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents tlpCR2 As System.Windows.Forms.ToolTip
    Friend WithEvents tlpSR0 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handler can read and
    ''' update the form's controls directly without Invoke.
    ''' </summary>
    Friend WithEvents tmrRefresh As System.Windows.Forms.Timer
    ''' <summary>
    ''' Like tmrRefresh, this timer ticks on the UI thread. A long-running Tick handler on either
    ''' timer blocks the form's input and painting until it returns.
    ''' </summary>
    Friend WithEvents tmrCheckboxRefresh As System.Windows.Forms.Timer
    ''' <summary>
    ''' Although this TabPage is declared here, it appears on screen only after it has been added to
    ''' a TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents Master As System.Windows.Forms.TabPage
    Friend WithEvents RefreshTimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RT1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RT2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RT3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RT4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lnkHistoryHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents btnSendCANData As System.Windows.Forms.Button
    Friend WithEvents txtCANDataToSend As System.Windows.Forms.TextBox
    Friend WithEvents txtCANDataReceived As System.Windows.Forms.TextBox
    Friend WithEvents lnkMasterHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents cmsMaster As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsMasterOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsMasterSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsMasterCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsMasterClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsMasterPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsMasterLocate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnEditAndCompile As System.Windows.Forms.Button
    Friend WithEvents cmbStallCount As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lnkSetStallParamHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnSetStallParam As System.Windows.Forms.Button
    Friend WithEvents grpGetStallParam As System.Windows.Forms.GroupBox
    Friend WithEvents lblStallCountHex As System.Windows.Forms.Label
    Friend WithEvents lblStallCount As System.Windows.Forms.Label
    Friend WithEvents lblDelThrHex As System.Windows.Forms.Label
    Friend WithEvents lblDelThr As System.Windows.Forms.Label
    Friend WithEvents lblAbsThrHex As System.Windows.Forms.Label
    Friend WithEvents lblAbsThr As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lnkGetStallParamHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnGetStallParam As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnlHardStop As System.Windows.Forms.Panel
    Friend WithEvents grpHardStop As System.Windows.Forms.GroupBox
    Friend WithEvents lnkHardStopHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnHardStop As System.Windows.Forms.Button
    Friend WithEvents pnlSoftStop As System.Windows.Forms.Panel
    Friend WithEvents grpSoftStop As System.Windows.Forms.GroupBox
    Friend WithEvents lnkSoftStopHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnSoftStop As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents pnlContinuousMotion As System.Windows.Forms.Panel
    Friend WithEvents grpContinuousMotion As System.Windows.Forms.GroupBox
    Friend WithEvents lnkContinuousMotionHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnContinuousMotion As System.Windows.Forms.Button
#End Region

#Region " HOST Implementation "
    'strings to hold scripting:

    Public Script As IScript

    ''' <summary>
    ''' Holds a frmHelp window and is Nothing until an instance is assigned. Any member access
    ''' before that throws NullReferenceException.
    ''' </summary>
    Public Help As frmHelp

#End Region


    ''' <summary>
    ''' Font implements IDisposable and holds a native GDI handle, so each instance assigned to this
    ''' field or to myFontBold keeps that handle until it is disposed.
    ''' </summary>
    Private myFont As Font
    Private myFontBold As Font
    ''' <summary>
    ''' This field starts as Nothing rather than an empty string. String.IsNullOrEmpty treats both
    ''' cases the same, but calling an instance member on it before assignment throws.
    ''' </summary>
    Private strPrintTab As String

    ''' <summary>
    ''' Despite the prefix, these four tables hold String elements. An array declared with empty
    ''' parentheses is Nothing until ReDim or an assignment gives it storage, so reading Length or
    ''' an element before that throws NullReferenceException.
    ''' </summary>
    Private intCurrentTable_51x() As String
    Private intCurrentTable_52x() As String
    Private intCurrentTable_53x() As String
    Private intCurrentTable_54x() As String

    ''' <summary>
    ''' Starts as Nothing, so any file operation given this path before a value is assigned will
    ''' fail.
    ''' </summary>
    Private strLogFile As String

End Class
