' Declares the control fields and form-level state for a Windows Forms window that implements
' Interfaces.IHost, kept in the designer-generated part of a partial class. The controls fall into
' register panels that set and read PDRV and CR3 values through combo boxes, buttons, result
' labels and help links, two parallel OTP groups suffixed _400 and _500, and a script area with an
' error list, stop and record buttons. The variables hold the script objects, printing fonts,
' flags for the colour and strobe sequences, recorded-script text and a log path. Two Win32
' SendMessage declarations, with their message constants, let code act on edit controls directly.
Option Explicit On

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Resources
Imports Interfaces
Imports System.Drawing.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

#Region "Components"

    ''' <summary>
    ''' Designer container; components added to it are disposed together when the container itself
    ''' is disposed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods with a Handles clause receive this control's events, and assigning a
    ''' new instance to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Panel8 As Panel
    Friend WithEvents lblPDRV0Read As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents lblTOP_ION1 As Label
    Friend WithEvents btnPDRV0Read As Button
    Friend WithEvents lblTOP_ION1_Lsb_Hex As Label
    Friend WithEvents lblTOP_ION1_Lsb As Label
    Friend WithEvents lblTOP_ION1_Msb_Hex As Label
    Friend WithEvents lblTOP_ION1_Msb As Label
    Friend WithEvents lnkPDRV0ReadHelp As LinkLabel
    Friend WithEvents pnlPDRV1 As Panel
    Friend WithEvents pnlPDRV1Set As Panel
    Friend WithEvents grpPDRV1Set As GroupBox
    Friend WithEvents grpPDRV1 As GroupBox
    Friend WithEvents cmbTOP_ION2 As ComboBox
    Friend WithEvents Label66 As Label
    Friend WithEvents cmbTOP_ION2_Lsb_Hex As ComboBox
    Friend WithEvents Label71 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents cmbTOP_ION2_Lsb As ComboBox
    Friend WithEvents Label69 As Label
    Friend WithEvents cmbTOP_ION2_Msb_Hex As ComboBox
    Friend WithEvents cmbTOP_ION2_Msb As ComboBox
    Friend WithEvents Label68 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents lnkPDRV1SetHelp As LinkLabel
    Friend WithEvents btnPDRV1Set As Button
    Friend WithEvents pnlPDRV1Read As Panel
    Friend WithEvents grpPDRV1Read As GroupBox
    Friend WithEvents Panel9 As Panel
    Friend WithEvents lblPDRV1Read As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents lblTOP_ION2 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents lblTOP_ION2_Lsb As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents lblTOP_ION2_Msb_Hex As Label
    Friend WithEvents lblTOP_ION2_Msb As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents lnkPDRV1ReadHelp As LinkLabel
    Friend WithEvents btnPDRV1Read As Button
    Friend WithEvents lblTOP_ION2_Lsb_Hex As Label
    Friend WithEvents pnlPDRV2 As Panel
    Friend WithEvents pnlPDRV2Set As Panel
    Friend WithEvents grpPDRV2Set As GroupBox
    Friend WithEvents grpPDRV2 As GroupBox
    Friend WithEvents Label76 As Label
    Friend WithEvents lnkPDRV2SetHelp As LinkLabel
    Friend WithEvents btnPDRV2Set As Button
    Friend WithEvents Label81 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents cmbBOT_ION1_Lsb_Hex As ComboBox
    Friend WithEvents cmbBOT_ION1_Lsb As ComboBox
    Friend WithEvents Label78 As Label
    Friend WithEvents Label142 As Label
    Friend WithEvents lnkCR3SetHelp As LinkLabel
    Friend WithEvents btnCR3Set As Button
    Friend WithEvents lblStrobeC_PWM As Label
    ''' <summary>
    ''' Timer for the strobe C flash; its Tick handler, bound through WithEvents, runs on each
    ''' interval once the timer is enabled.
    ''' </summary>
    Friend WithEvents tmrStrobeC As Timer
    Friend WithEvents pnlCR3Read As Panel
    Friend WithEvents grpCR3Read As GroupBox
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Label143 As Label
    Friend WithEvents lblCR3Read As Label
    Friend WithEvents lblStrobeCHex As Label
    Friend WithEvents lblStrobeC As Label
    Friend WithEvents Label147 As Label
    Friend WithEvents lblStrobeBHex As Label
    Friend WithEvents lblStrobeB As Label
    Friend WithEvents Label146 As Label
    Friend WithEvents lblModeControlHex As Label
    Friend WithEvents lblModeControl As Label
    Friend WithEvents Label145 As Label
    Friend WithEvents btnCR3Read As Button
    Friend WithEvents lblStrobeEHex As Label
    Friend WithEvents lblStrobeE As Label
    Friend WithEvents Label148 As Label
    Friend WithEvents lnkCR3ReadHelp As LinkLabel
    Friend WithEvents splScript As SplitContainer
    ''' <summary>
    ''' Two-column list for script errors, with its columns taken from ColumnHeader1 and
    ''' ColumnHeader2.
    ''' </summary>
    Friend WithEvents lvwErrors As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents btnScriptStop As Button
    Friend WithEvents lblErrorScriptTab As Label
    Friend WithEvents lblLoadedScript As Label
    Friend WithEvents lblLoadedMaster As Label
    Friend WithEvents cmsScripting_Undo As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As ToolStripSeparator
    Friend WithEvents UndoToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As ToolStripSeparator
    Friend WithEvents btnRecordScript As Button
    Friend WithEvents lblScriptRecording As Label
    ''' <summary>
    ''' Timer paired with btnRecordScript and lblScriptRecording for the recording state.
    ''' </summary>
    Friend WithEvents tmrRecordScript As Timer
    Friend WithEvents IntranetINDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IndustrialToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AutomotiveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lnkMotorDriverCommands As LinkLabel
    Friend WithEvents chkCheckSLA As CheckBox
    ''' <summary>
    ''' Tab page holding both OTP control sets, one suffixed _400 and one _500, each with its own
    ''' load, zap and read buttons and help links.
    ''' </summary>
    Friend WithEvents OTPRegisters As TabPage
    Friend WithEvents grpLoadOTP_400 As GroupBox
    Friend WithEvents grpReadOTP_400 As GroupBox
    Friend WithEvents Label152 As Label
    Friend WithEvents Label151 As Label
    Friend WithEvents Label150 As Label
    Friend WithEvents Label149 As Label
    Friend WithEvents cmbBG_400 As ComboBox
    Friend WithEvents cmbTSD_400 As ComboBox
    Friend WithEvents cmbOSC_400 As ComboBox
    Friend WithEvents Label153 As Label
    Friend WithEvents btnLoadOTP_400 As Button
    Friend WithEvents cmbLOCKBT_400 As ComboBox
    Friend WithEvents cmbVREG_400 As ComboBox
    Friend WithEvents btnZapOTP_400 As Button
    Friend WithEvents Label154 As Label
    Friend WithEvents Label155 As Label
    Friend WithEvents Label157 As Label
    Friend WithEvents Label156 As Label
    Friend WithEvents lblOTPDataRegister2_400 As Label
    Friend WithEvents lblOTPDataRegister1_400 As Label
    Friend WithEvents lblOTPDataRegister0_400 As Label
    Friend WithEvents Label162 As Label
    Friend WithEvents Label161 As Label
    Friend WithEvents Label160 As Label
    Friend WithEvents Label159 As Label
    Friend WithEvents Label158 As Label
    Friend WithEvents lblTSDOTP_400 As Label
    Friend WithEvents lblOSC_400 As Label
    Friend WithEvents btnReadOTP_400 As Button
    Friend WithEvents lblLOCKBT_400 As Label
    Friend WithEvents lblVREG_400 As Label
    Friend WithEvents lblBG_400 As Label
    Friend WithEvents lnkLoadOTPHelp_400 As LinkLabel
    Friend WithEvents lnkReadOTPHelp_400 As LinkLabel
    Friend WithEvents lnkZapOTPHelp_400 As LinkLabel
    Friend WithEvents grpLoadOTP_500 As GroupBox
    Friend WithEvents Label168 As Label
    Friend WithEvents Label167 As Label
    Friend WithEvents Label166 As Label
    Friend WithEvents Label165 As Label
    Friend WithEvents Label164 As Label
    Friend WithEvents Label163 As Label
    Friend WithEvents btnLoadOTD_500 As Button
    Friend WithEvents cmbLOCK_500 As ComboBox
    Friend WithEvents cmbBG_500 As ComboBox
    Friend WithEvents cmbTSD_500 As ComboBox
    Friend WithEvents cmbVREGEN_500 As ComboBox
    Friend WithEvents cmbIREF_500 As ComboBox
    Friend WithEvents cmbOSC_500 As ComboBox
    Friend WithEvents btnZapOTP_500 As Button
    Friend WithEvents lnkZapOTPHelp_500 As LinkLabel
    Friend WithEvents lnkLoadOTPHelp_500 As LinkLabel
    Friend WithEvents grpReadOTP_500 As GroupBox
    Friend WithEvents Label171 As Label
    Friend WithEvents Label170 As Label
    Friend WithEvents Label169 As Label
    Friend WithEvents lblOTPDataRegister2_500 As Label
    Friend WithEvents lblOTPDataRegister1_500 As Label
    Friend WithEvents lblOTPDataRegister0_500 As Label
    Friend WithEvents lblLock_500 As Label
    Friend WithEvents lblBG_500 As Label
    Friend WithEvents lblOTPTSD_500 As Label
    Friend WithEvents lblVregEN_500 As Label
    Friend WithEvents lblIREF_500 As Label
    Friend WithEvents lblOSC_500 As Label
    Friend WithEvents Label177 As Label
    Friend WithEvents Label176 As Label
    Friend WithEvents Label175 As Label
    Friend WithEvents Label174 As Label
    Friend WithEvents Label173 As Label
    Friend WithEvents Label172 As Label
    Friend WithEvents lnkReadOTPHelp_500 As LinkLabel
    Friend WithEvents btnReadOTP_500 As Button
    Friend WithEvents Label7 As Label
    ''' <summary>
    ''' Eight separate ToolTip components, indexed 0 to 7 like the PDRV panels, so each can keep its
    ''' own delay and display settings.
    ''' </summary>
    Friend WithEvents tlpPDRV0 As ToolTip
    Friend WithEvents tlpPDRV2 As ToolTip
    Friend WithEvents tlpPDRV1 As ToolTip
    Friend WithEvents tlpPDRV3 As ToolTip
    Friend WithEvents tlpPDRV4 As ToolTip
    Friend WithEvents tlpPDRV5 As ToolTip
    Friend WithEvents tlpPDRV6 As ToolTip
    Friend WithEvents tlpPDRV7 As ToolTip
#End Region

#Region "Variables"
    ''' <summary>
    ''' Public, so other classes can set or read the active script; _compiledScript is a separate
    ''' private reference of the same interface type.
    ''' </summary>
    Public Script As Interfaces.IScript
    Private _compiledScript As Interfaces.IScript
    ''' <summary>
    ''' Binds the ANSI SendMessageA entry point with lParam passed ByRef, so Windows receives a
    ''' pointer to an Integer. EM_SETTABSTOPS takes exactly that: wParam is the number of tab stops
    ''' and lParam points to the first of them.
    ''' </summary>
    Private Declare Function SendMessage Lib "user32" _
        Alias "SendMessageA" _
        (ByVal hwnd As IntPtr, _
         ByVal wMsg As Integer, _
         ByVal wParam As Integer, _
         ByRef lParam As Integer) As Integer

    ''' <summary>
    ''' Win32 message that sets tab stops in a multi-line edit control; with wParam 0 the control
    ''' reverts to its default tab stops.
    ''' </summary>
    Const EM_SETTABSTOPS = &HCB
    ''' <summary>
    ''' Public so other code can reach the help window through this form.
    ''' </summary>
    Public Help As frmHelp

    ''' <summary>
    ''' Regular and bold fonts kept at form level so they outlive a single method call; Font wraps a
    ''' GDI handle and is IDisposable.
    ''' </summary>
    Private myFont As System.Drawing.Font
    Private myFontBold As System.Drawing.Font
    Private strPrintTab As String

    ''' <summary>
    ''' Dynamic arrays with no bounds, so each is Nothing until a ReDim or assignment; reading
    ''' Length or an element before that throws NullReferenceException.
    ''' </summary>
    Private intCurrentTable_51x() As String
    Private intCurrentTable_52x() As String
    Private intCurrentTable_53x() As String
    Private intCurrentTable_54x() As String

    ''' <summary>
    ''' All four flags start False, the .NET default for Boolean, until code sets them.
    ''' </summary>
    Private blnColorUp As Boolean 'variable used to indicate the current color sequence (blue to yellow or yellow to blue)
    Private blnStrobeC_Set_Flash As Boolean 'variable is used to enable strobe C to flash with the strobe c timer
    Private blnStrobeC_Read_Flash As Boolean
    Private blnFirstTime As Boolean 'variable is used to display the start up history events

    ''' <summary>
    ''' Second binding of the same SendMessageA entry point, differing only in marshaling: lParam
    ''' goes ByVal as an IntPtr, for messages whose lParam is a plain value or an explicit pointer
    ''' rather than a reference to an Integer.
    ''' </summary>
    Private Declare Function SendMessageINT Lib "user32.dll" Alias "SendMessageA" _
    (ByVal hWnd As IntPtr, ByVal wMsg As Int32, ByVal wParam As Int32, ByVal lParam As IntPtr) As Int32

    ''' <summary>
    ''' These strings start as Nothing, and VB's &amp; operator treats Nothing as an empty string,
    ''' so Nothing &amp; "Step" yields "Step" with no prior initialisation.
    ''' </summary>
    Public strRecordedScript As String 'recorded commands are added to this string
    Public strFirstPartScript As String 'first part of the script
    Public strSecondPartScript As String 'second part of the script

    Const EM_GETLINECOUNT = &HBA
    Const EM_LINEINDEX = &HBB
    ''' <summary>
    ''' Holds the log file's full path, directory included, not just its name.
    ''' </summary>
    Private strLogFile As String 'log file with path

#End Region

End Class
