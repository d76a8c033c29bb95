''' <summary>
''' Edits per-division wind settings held as strings in the shared `manual` array (indexes 0 to 4)
''' and three noise flags on `FormMain`. Choosing a radio button sets `divNbr`, and `show_values`
''' copies that division's record into the five text boxes. Each text box's `TextChanged` handler
''' writes its text back into `manual(divNbr)`, so `divNbr` must point at the shown division before
''' the boxes are filled. The check boxes write straight to the `FormMain` flags, and the reset and
''' randomise menu and button overwrite the records and refresh the boxes.
''' </summary>
Public Class FormDivision
    ''' <summary>
    ''' Index into `manual` of the division on screen; every text box handler writes to this record.
    ''' </summary>
    Private divNbr As Integer = 1
    ''' <summary>
    ''' Scratch text shared by the text box handlers, overwritten on each edit.
    ''' </summary>
    Dim str As String

    Private Sub FormDivision_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButtonGreat.Checked = True
        divNbr = 1
        ' Assigning the flags raises `CheckedChanged` only on a change, and that handler writes
        ' the same value back to `FormMain`.
        CheckBoxKeyAction.Checked = FormMain.KeyActionNoiseWanted
        CheckBoxStopAction.Checked = FormMain.StopActionNoiseWanted
        CheckBoxBlowerNoise.Checked = FormMain.blowerNoiseWanted
    End Sub
    Private Sub Menu_CloseThisWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_CloseThisWindow.Click
        Me.Close()
    End Sub
    Private Sub RadioButtonPedal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPedal.CheckedChanged
        ' `divNbr` is set before `show_values`, so the write-backs caused by filling the boxes go
        ' to this division's record.
        If RadioButtonPedal.Checked Then divNbr = 0
        show_values(0)
    End Sub
    Private Sub RadioButtonGreat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonGreat.CheckedChanged
        If RadioButtonGreat.Checked Then divNbr = 1
        show_values(1)
    End Sub
    Private Sub RadioButtonSwell_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSwell.CheckedChanged
        If RadioButtonSwell.Checked Then divNbr = 2
        show_values(2)
    End Sub
    Private Sub RadioButtonPositive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPositive.CheckedChanged
        If RadioButtonPositive.Checked Then divNbr = 3
        show_values(3)
    End Sub
    Private Sub RadioButtonChoir_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonChoir.CheckedChanged
        If RadioButtonChoir.Checked Then divNbr = 4
        show_values(4)
    End Sub
    ''' <summary>
    ''' Shared, so it can be called without a form instance; `div` must be a valid index into
    ''' `manual`. These defaults differ from the empty-box fallbacks in the handlers below, for
    ''' example damping 10 here against 25 there.
    ''' </summary>
    Shared Sub Set_defaultValues(ByVal div As Integer)
        With manual(div)
            .volMetresCubed = "2"
            .areaMetresSquared = "1.8"
            .dampingCoeff = "10"
            .pressureDrop = "5"
            .flowRateDiv = "5"
        End With
    End Sub
    ''' <summary>
    ''' Each assignment fires that box's `TextChanged`, which stores the text into `manual(divNbr)`,
    ''' turns empty text into a fallback and range-checks the flow rate. If `div` differed from
    ''' `divNbr`, this division's values would be copied into the other record.
    ''' </summary>
    Private Sub show_values(ByVal div As Integer)
        TextBoxCubed.Text = manual(div).volMetresCubed
        TextBoxSquared.Text = manual(div).areaMetresSquared
        TextBoxCoeff.Text = manual(div).dampingCoeff
        TextBoxDrop.Text = manual(div).pressureDrop
        TextBoxFlowRate.Text = manual(div).flowRateDiv
    End Sub
    ''' <summary>
    ''' Resets all five indexes 0 to 4, whatever `nbr_of_manuals` is, then refreshes the shown
    ''' division.
    ''' </summary>
    Private Sub Menu_SetDefaultValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_SetDefaltValues.Click
        Set_defaultValues(0)
        Set_defaultValues(1)
        Set_defaultValues(2)
        Set_defaultValues(3)
        Set_defaultValues(4)
        show_values(divNbr)
    End Sub
    Private Sub TextBoxCubed_TextChanged(sender As Object, e As EventArgs) Handles TextBoxCubed.TextChanged
        str = TextBoxCubed.Text
        ' An empty box stores the fallback in the record while the box itself stays empty;
        ' non-numeric text is stored as typed.
        If str = "" Then str = "2"
        manual(divNbr).volMetresCubed = str
        str = str.Replace(",", ".")
    End Sub
    Private Sub TextBoxSquared_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSquared.TextChanged
        str = TextBoxSquared.Text
        If str = "" Then str = "1.8"
        manual(divNbr).areaMetresSquared = str
        str = str.Replace(",", ".")
    End Sub
    Private Sub TextBoxCoeff_TextChanged(sender As Object, e As EventArgs) Handles TextBoxCoeff.TextChanged
        str = TextBoxCoeff.Text
        If str = "" Then str = "25"
        manual(divNbr).dampingCoeff = str
        str = str.Replace(",", ".")
    End Sub
    Private Sub TextBoxDrop_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDrop.TextChanged
        str = TextBoxDrop.Text
        If str = "" Then str = "2"
        manual(divNbr).pressureDrop = str
        str = str.Replace(",", ".")
    End Sub

    Private Sub TextBoxFlowRate_TextChanged(sender As Object, e As EventArgs) Handles TextBoxFlowRate.TextChanged
        str = TextBoxFlowRate.Text
        If str = "" Then str = "5"
        ' The number is rounded before the 1 to 20 check, so a numeric 0 or 25 stores "5", while
        ' values that round into 1 to 20 are stored as typed.
        If Not IsNumeric(str) OrElse Math.Round(CDbl(str)) < 1 OrElse Math.Round(CDbl(str)) > 20 Then str = "5"
        manual(divNbr).flowRateDiv = str
        str = str.Replace(",", ".")
    End Sub
    Private Sub Label3_MouseHover(sender As Object, e As EventArgs) Handles Label3.MouseHover
        ' The tooltip is shown against the form rather than the label.
        Dim s As String = "This value determines the amount of damping applied to the reservoir bellows, and thus how quickly any" + vbCrLf + _
                           "oscillations in wind pressure will die away following changes in wind demand.  A value in the range of 5 - 10 usually provides a good starting.Higher values give less oscillations."
        Me.ToolTip2.Show(s, Me)
    End Sub

    Private Sub Label4_MouseHover(sender As Object, e As EventArgs) Handles Label4.MouseHover
        Dim s As String = "This value determines the flow capacity of the generated wind-trunk between the reservoir and the wind-chest," + vbCrLf + _
                          "and thus the drop in pressure when then wind demand is high (termed 'wind robbing')." + vbCrLf + _
                          "Increasing this value increases the amount of 'wind robbing' under situations of high wind demand. " + vbCrLf + _
                          "A value in the range of 1 - 10 usually provides a good starting point."
        Me.ToolTip2.Show(s, Me)
    End Sub
    Private Sub Label7_Max_Flow(sender As Object, e As EventArgs) Handles Label7.MouseHover
        Dim s As String = "The flow rate through the pipework can be randomized so that it fluctuates slightly in realtime, imparting movement to the speech of the pipes. This parameter determines the" + vbCrLf + _
                        "maximum amount by which the flow is allowed to vary, specified as a percentage of the" + vbCrLf + _
                        "normal flow." + vbCrLf + _
                        "A setting in the range 2- 8 may be a good starting point. "
        Me.ToolTip2.Show(s, Me)
    End Sub
    Private Sub CheckBoxKeyAction_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxKeyAction.CheckedChanged
        ' Takes effect at once in `FormMain`, with no separate confirm step.
        FormMain.KeyActionNoiseWanted = Me.CheckBoxKeyAction.Checked
    End Sub
    Private Sub CheckBoxKeyAction_tooltip(sender As Object, e As EventArgs) Handles CheckBoxKeyAction.MouseHover
        Dim s As String = "This setting determines whether each of the" + vbCrLf + _
                           "division’s keys will trigger a random ‘pipe’ from a special rank (rankID = 100)"
        Me.ToolTip2.Show(s, Me)
    End Sub
    Private Sub CheckBoxStopAction_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxStopAction.CheckedChanged
        FormMain.StopActionNoiseWanted = Me.CheckBoxStopAction.Checked
    End Sub
    Private Sub CheckBoxBlowerNoise_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxBlowerNoise.CheckedChanged
        FormMain.blowerNoiseWanted = Me.CheckBoxBlowerNoise.Checked
    End Sub

    Private Sub ButtonRandomise_Click(sender As Object, e As EventArgs) Handles ButtonRandomise.Click
        Dim i As Integer
        ' Only indexes below `nbr_of_manuals` are randomised; others keep their values.
        For i = 0 To nbr_of_manuals - 1
            With manual(i)
                ' Gives 5.0 to 6.9 in steps of 0.1; for example, Rnd 0.73 gives Int(14.6) = 14, so
                ' 5 + 1.4 = 6.4. `ToString` follows the current culture's decimal separator.
                .volMetresCubed = (5 + Int((Rnd() * 20)) / 10).ToString
                ' Gives 9.0 to 11.1 in steps of 0.1.
                .areaMetresSquared = (9 + (Int((Rnd() * 22)) / 10)).ToString
                ' Gives whole numbers 4 to 12.
                .dampingCoeff = (4 + Int((Rnd() * 9))).ToString
                ' Gives whole numbers 1 to 12.
                .pressureDrop = (1 + Int((Rnd() * 12))).ToString
                ' Gives 4 to 10 in quarter steps; for example, Rnd 0.5 gives Int(12.5) = 12, so 4
                ' + 3 = 7. This stays within the flow box's 1 to 20 check, so it survives the
                ' write-back when shown.
                .flowRateDiv = (4 + Int((Rnd() * 25)) / 4).ToString

            End With
        Next
        ' Only the checked division is shown, and it matches `divNbr`, so the write-back lands in
        ' the same record.
        If RadioButtonPedal.Checked Then show_values(0)
        If RadioButtonGreat.Checked Then show_values(1)
        If RadioButtonSwell.Checked Then show_values(2)
        If RadioButtonPositive.Checked Then show_values(3)
        If RadioButtonChoir.Checked Then show_values(4)

    End Sub
End Class
