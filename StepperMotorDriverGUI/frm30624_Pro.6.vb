Partial Public Class frm30624_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    ''' <summary>
    ''' Set while ShowPosAbs writes the position boxes and the scroll bar, so that their change
    ''' events do not write back.
    ''' </summary>
    Private blnPosAbsInStep As Boolean

#Region "CAN Commands"

    ''' <summary>
    ''' Each value label shows the item text of the matching Set selector, with the unit the History
    ''' uses, and the hex label the value as read.
    ''' </summary>
    Private Sub btnGetMotorParamEx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetMotorParamEx.Click
        'Get motor parameters for Extended Mode spinning type
        Dim bytResult() As Byte = GetMotorParamEx()

        If ShowError(bytResult(0), "btnGetMotorParamEx_Click Error", True) Then
            Me.ShowHelp("\Help\Welcome\Set_Up_Error.mht")
        Else
            ShowValue(Me.lblRunCurrent, Me.lblRunCurrentHex, Me.cmbRunCurrent, bytResult(1), "mA")
            ShowValue(Me.lblHoldCurrent, Me.lblHoldCurrentHex, Me.cmbHoldCurrent, bytResult(2), "mA")
            ShowValue(Me.lblPWMF, Me.lblPWMFHex, Me.cmbPWMF, bytResult(3), "kHz")
            ShowValue(Me.lblPWMJ, Me.lblPWMJHex, Me.cmbPWMJ, bytResult(4), "")
            ShowValue(Me.lblEMC, Me.lblEMCHex, Me.cmbEMC, bytResult(5), "V/us")
            ShowValue(Me.lblVmin, Me.lblVminHex, Me.cmbVmin, bytResult(6), "")
            ShowValue(Me.lblVmax, Me.lblVmaxHex, Me.cmbVmax, bytResult(7), "")
            ShowValue(Me.lblAcc, Me.lblAccHex, Me.cmbAcc, bytResult(8), "")
            ShowValue(Me.lblStepMode, Me.lblStepModeHex, Me.cmbStepMode, bytResult(9), "")
        End If
    End Sub

    ''' <summary>
    ''' Shows a value read back as the text the selector has for it (the plain number when it has no
    ''' item for it), and as &amp;H00 in the hex label (a label shows &amp;&amp; as one &amp;).
    ''' </summary>
    Private Sub ShowValue(ByVal lblValue As Label, ByVal lblHex As Label, ByVal cmbValue As ComboBox, ByVal bytValue As Byte, ByVal strUnit As String)
        If bytValue < cmbValue.Items.Count Then
            lblValue.Text = cmbValue.Items(bytValue).ToString & strUnit
        Else
            lblValue.Text = CStr(bytValue)
        End If
        lblHex.Text = String.Format("&&H{0:X2}", bytValue)
    End Sub

    Private Sub btnGetFullStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetFullStatus.Click
        ShowFullStatus()
    End Sub

    ''' <summary>
    ''' Reads the full status into the labels; False when the read failed and the error was shown.
    ''' The group's labels were laid out for the SPI status registers: from top to bottom they show
    ''' the reply's flags in its order, then the stall threshold and the two positions.
    ''' </summary>
    Private Function ShowFullStatus() As Boolean
        Dim intStatus() As Integer = GetFullStatus()

        If ShowError(CByte(intStatus(0)), "GetFullStatus Error", True) Then
            Me.ShowHelp("\Help\Welcome\Set_Up_Error.mht")
            Return False
        End If

        Me.lblTW.Text = IIf(intStatus(1) = 1, "Motor Moving", "Motor Standing Still")
        Me.lblTSD.Text = IIf(intStatus(2) = 1, "Encoder Count Error detected", "No Encoder Count Error")
        Me.lblCPFail.Text = IIf(intStatus(3) = 1, "Motor Missing", "No Missing Motor detected")
        Me.lblWD.Text = IIf(intStatus(4) = 1, "External Steps detected", "No External Steps")
        Me.lblOpenX.Text = IIf(intStatus(5) = 1, "DIR Polarity Changed", "No DIR Polarity Change")
        Me.lblOpenY.Text = IIf(intStatus(6) = 1, "Stall detected", "No Stall detected")
        Me.lblOVX.Text = IIf(intStatus(7) = 1, "Hardware Error detected", "No Hardware Error detected")
        Me.lblOVY.Text = IIf(intStatus(8) = 1, "PWM Active", "PWM Inactive")
        Me.lblMSP.Text = CStr(intStatus(9))
        Me.lblTarPos.Text = CStr(intStatus(10))
        Me.lblActPos.Text = CStr(intStatus(11))
        Return True
    End Function

    ''' <summary>
    ''' The check box runs tmrRefresh, whose interval the Refresh Timer menu items set, and
    ''' tmrCheckboxRefresh, which flashes the box meanwhile.
    ''' </summary>
    Private Sub chkGetFullStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGetFullStatus.CheckedChanged
        Me.tmrRefresh.Enabled = Me.chkGetFullStatus.Checked
        Me.tmrCheckboxRefresh.Enabled = Me.chkGetFullStatus.Checked
        Me.chkGetFullStatus.ForeColor = SystemColors.ControlText
    End Sub

    Private Sub tmrCheckboxRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCheckboxRefresh.Tick
        If Me.chkGetFullStatus.ForeColor = Color.Blue Then Me.chkGetFullStatus.ForeColor = SystemColors.ControlText Else Me.chkGetFullStatus.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' The timer stands still while the status is read, so that an error message does not pile up
    ''' behind itself. A failed read ends the refresh.
    ''' </summary>
    Private Sub tmrRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRefresh.Tick
        Me.tmrRefresh.Stop()
        If ShowFullStatus() Then
            Me.tmrRefresh.Enabled = Me.chkGetFullStatus.Checked
        Else
            Me.chkGetFullStatus.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' During Scroll the bar's Value is still the old one, so the new position comes from e.NewValue.
    ''' </summary>
    Private Sub hscSetPosAbs_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hscSetPosAbs.Scroll
        ShowPosAbs(True, e.NewValue, sender)
    End Sub

    Private Sub txtSetPosAbs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSetPosAbs.TextChanged
        Dim lngPos As Long
        Dim blnNumber As Boolean = Long.TryParse(Me.txtSetPosAbs.Text, lngPos)

        ShowPosAbs(blnNumber, lngPos, sender)
    End Sub

    Private Sub txtSetPosAbsHex_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSetPosAbsHex.TextChanged
        Dim lngPos As Long
        Dim blnNumber As Boolean = Me.txtSetPosAbsHex.Text.StartsWith("&H", StringComparison.OrdinalIgnoreCase) AndAlso _
                                   Long.TryParse(Me.txtSetPosAbsHex.Text.Substring(2), Globalization.NumberStyles.AllowHexSpecifier, Nothing, lngPos)

        ShowPosAbs(blnNumber, lngPos, sender)
    End Sub

    ''' <summary>
    ''' Writes a position into the decimal and hex boxes and the scroll bar, except into the control
    ''' it came from. Text that is no number empties the other box, and the scroll bar only takes
    ''' positions it can show.
    ''' </summary>
    Private Sub ShowPosAbs(ByVal blnNumber As Boolean, ByVal lngPos As Long, ByVal objSource As Object)
        If blnPosAbsInStep Then Exit Sub
        blnPosAbsInStep = True
        If objSource IsNot Me.txtSetPosAbs Then Me.txtSetPosAbs.Text = IIf(blnNumber, CStr(lngPos), "")
        If objSource IsNot Me.txtSetPosAbsHex Then Me.txtSetPosAbsHex.Text = IIf(blnNumber, String.Format("&H{0:X4}", lngPos), "")
        If blnNumber AndAlso lngPos >= Me.hscSetPosAbs.Minimum AndAlso lngPos <= Me.hscSetPosAbs.Maximum Then Me.hscSetPosAbs.Value = CInt(lngPos)
        blnPosAbsInStep = False
    End Sub

    ''' <summary>
    ''' Sends the position of the decimal box, which the hex box and the scroll bar keep up to date.
    ''' Positions are 16 bit: anything outside 0 to 65535 is refused before it is sent.
    ''' </summary>
    Private Sub btnSetPosAbs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetPosAbs.Click
        Dim lngPos As Long

        If Not Long.TryParse(Me.txtSetPosAbs.Text, lngPos) OrElse lngPos < 0 OrElse lngPos > 65535 Then
            ShowError("The absolute position must be a number from 0 to 65535.", "btnSetPosAbs_Click Error")
            Exit Sub
        End If

        If ShowError(SetPosAbs(CInt(lngPos)), "btnSetPosAbs_Click Error", True) Then
            Me.ShowHelp("\Help\Welcome\Set_Up_Error.mht")
        Else
            Me.AddHistory("Set Absolute Position.", False)
            Me.AddHistory(vbTab & "Position: " & CStr(lngPos) & " (" & String.Format("&H{0:X4}", lngPos) & ")", False)
            Me.HistorySeperator("/"c, 84)
        End If
    End Sub

    ''' <summary>
    ''' As for the motor parameters, the selected index of each selector is the value sent.
    ''' </summary>
    Private Sub btnSetStallParam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetStallParam.Click
        Dim bytResult As Byte = modCANCommands.SetStallParam( _
                    CByte(Me.cmbAbsThr.SelectedIndex), _
                    CByte(Me.cmbDelThr.SelectedIndex), _
                    CByte(Me.cmbStallCount.SelectedIndex))

        If ShowError(bytResult, "btnSetStallParam_Click Error", True) Then
            Me.ShowHelp("\Help\Welcome\Set_Up_Error.mht")
        Else
            Me.AddHistory("Set Stall Parameters.", False)
            Me.AddHistory(vbTab & "Absolute Threshold: " & Me.cmbAbsThr.SelectedItem.ToString & " (" & Me.cmbAbsThrHex.SelectedItem.ToString & ")", False)
            Me.AddHistory(vbTab & "Delta Threshold: " & Me.cmbDelThr.SelectedItem.ToString & " (" & Me.cmbDelThrHex.SelectedItem.ToString & ")", False)
            Me.AddHistory(vbTab & "Stall Count: " & Me.cmbStallCount.SelectedItem.ToString & " (" & Me.cmbStallCountHex.SelectedItem.ToString & ")", False)
            Me.HistorySeperator("/"c, 84)
        End If
    End Sub

    Private Sub btnGetStallParam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetStallParam.Click
        Dim bytResult() As Byte = GetStallParam()

        If ShowError(bytResult(0), "btnGetStallParam_Click Error", True) Then
            Me.ShowHelp("\Help\Welcome\Set_Up_Error.mht")
        Else
            ShowValue(Me.lblAbsThr, Me.lblAbsThrHex, Me.cmbAbsThr, bytResult(1), "")
            ShowValue(Me.lblDelThr, Me.lblDelThrHex, Me.cmbDelThr, bytResult(2), "")
            ShowValue(Me.lblStallCount, Me.lblStallCountHex, Me.cmbStallCount, bytResult(3), "")
        End If
    End Sub

    Private Sub btnSoftStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoftStop.Click
        If ShowError(SoftStop(), "btnSoftStop_Click Error", True) Then
            Me.ShowHelp("\Help\Welcome\Set_Up_Error.mht")
        Else
            Me.AddHistory("Soft Stop.", False)
            Me.HistorySeperator("/"c, 84)
        End If
    End Sub

    Private Sub btnHardStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHardStop.Click
        If ShowError(HardStop(), "btnHardStop_Click Error", True) Then
            Me.ShowHelp("\Help\Welcome\Set_Up_Error.mht")
        Else
            Me.AddHistory("Hard Stop.", False)
            Me.HistorySeperator("/"c, 84)
        End If
    End Sub

    Private Sub btnContinuousMotion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinuousMotion.Click
        If ShowError(ContinuousMotion(), "btnContinuousMotion_Click Error", True) Then
            Me.ShowHelp("\Help\Welcome\Set_Up_Error.mht")
        Else
            Me.AddHistory("Continuous Motion.", False)
            Me.HistorySeperator("/"c, 84)
        End If
    End Sub

#End Region

#Region "ComboBox SelectedIndexChanged Events (stall parameters)"

    ''' <summary>
    ''' The stall selectors mirror their hex twins the same way as the motor parameter selectors.
    ''' </summary>
    Private Sub cmbAbsThr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAbsThr.SelectedIndexChanged
        Me.cmbAbsThrHex.SelectedIndex = Me.cmbAbsThr.SelectedIndex
    End Sub

    Private Sub cmbAbsThrHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAbsThrHex.SelectedIndexChanged
        Me.cmbAbsThr.SelectedIndex = Me.cmbAbsThrHex.SelectedIndex
    End Sub

    Private Sub cmbDelThr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDelThr.SelectedIndexChanged
        Me.cmbDelThrHex.SelectedIndex = Me.cmbDelThr.SelectedIndex
    End Sub

    Private Sub cmbDelThrHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDelThrHex.SelectedIndexChanged
        Me.cmbDelThr.SelectedIndex = Me.cmbDelThrHex.SelectedIndex
    End Sub

    Private Sub cmbStallCount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStallCount.SelectedIndexChanged
        Me.cmbStallCountHex.SelectedIndex = Me.cmbStallCount.SelectedIndex
    End Sub

    Private Sub cmbStallCountHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStallCountHex.SelectedIndexChanged
        Me.cmbStallCount.SelectedIndex = Me.cmbStallCountHex.SelectedIndex
    End Sub

#End Region

#Region "Links"

    Private Sub lnkGetMotorParamExHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkGetMotorParamExHelp.LinkClicked
        Me.ShowHelp("\Help\30624_Pro\Get_Motor_Param_Ex.mht")
    End Sub

    Private Sub lnkGetFullStatusHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkGetFullStatusHelp.LinkClicked
        Me.ShowHelp("\Help\30624_Pro\Get_Full_Status.mht")
    End Sub

    Private Sub lnkSetPosAbsHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSetPosAbsHelp.LinkClicked
        Me.ShowHelp("\Help\30624_Pro\Set_Pos_Abs.mht")
    End Sub

    Private Sub lnkSetStallParamHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSetStallParamHelp.LinkClicked
        Me.ShowHelp("\Help\30624_Pro\Set_Stall_Param.mht")
    End Sub

    Private Sub lnkGetStallParamHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkGetStallParamHelp.LinkClicked
        Me.ShowHelp("\Help\30624_Pro\Get_Stall_Param.mht")
    End Sub

    Private Sub lnkSoftStopHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSoftStopHelp.LinkClicked
        Me.ShowHelp("\Help\30624_Pro\Soft_Stop.mht")
    End Sub

    Private Sub lnkHardStopHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHardStopHelp.LinkClicked
        Me.ShowHelp("\Help\30624_Pro\Hard_Stop.mht")
    End Sub

    Private Sub lnkContinuousMotionHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkContinuousMotionHelp.LinkClicked
        Me.ShowHelp("\Help\30624_Pro\Continuous_Motion.mht")
    End Sub

#End Region

End Class
