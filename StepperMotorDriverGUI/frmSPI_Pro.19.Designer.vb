Partial Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    Friend WithEvents Daughterboard_Gerber_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Daughterboard_Heatsink_Gerber_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReleaseNotes_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsMaster_Open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsMaster_SaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsHistory_Open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsHistory_SaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsHistory_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsHistory_Clear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsHistory_Print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsMaster_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsMaster_Locate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsMaster_Clear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsMaster_Print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsScripting_Open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsScripting_SaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsScripting_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsScripting_Print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlCR3 As System.Windows.Forms.Panel
    Friend WithEvents pnlCR3Set As System.Windows.Forms.Panel
    Friend WithEvents grpCR3Set As System.Windows.Forms.GroupBox
    Friend WithEvents grpModeControl As System.Windows.Forms.GroupBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents tlpCR3 As System.Windows.Forms.ToolTip
    Friend WithEvents cmbModeControlHex As System.Windows.Forms.ComboBox
    Friend WithEvents cmbModeControl As System.Windows.Forms.ComboBox
    Friend WithEvents grpStrobeB As System.Windows.Forms.GroupBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents cmbStrobeBHex As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStrobeB As System.Windows.Forms.ComboBox
    Friend WithEvents grpStrobeC As System.Windows.Forms.GroupBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents cmbStrobeCHex As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStrobeC As System.Windows.Forms.ComboBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents grpStrobeE As System.Windows.Forms.GroupBox
    Friend WithEvents cmbStrobeEHex As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStrobeE As System.Windows.Forms.ComboBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
End Class
