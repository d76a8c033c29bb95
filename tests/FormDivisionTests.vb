''' <summary>
''' The jobs of the Division Advanced options dialog, run as the program joins them: the main
''' window is shown (its Load sets every division's defaults), then its menu opens the dialog.
''' </summary>
Public Class FormDivisionTests
    Implements IDisposable

    Private ReadOnly main As FormMain
    Private ReadOnly dialog As FormDivision

    Public Sub New()
        ' The My.Forms default instance is the same FormMain the program uses. Showing it runs its
        ' Load, which fills every manual entry before the menu click builds the dialog.
        main = Syvalio.My.MyProject.Forms.FormMain
        main.Show()
        main.Menu_DivisionAdvancedOptions.PerformClick()
        ' This is read after the click, so the field holds the instance the menu just showed.
        dialog = Syvalio.My.MyProject.Forms.FormDivision
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test. Disposing both default instances makes My.Forms build
    ''' fresh ones next time, so every test starts from Load's defaults.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        dialog.Dispose()
        main.Dispose()
    End Sub

    ''' <summary>
    ''' The order matches Stored, so the two arrays compare field by field.
    ''' </summary>
    Private Function Shown() As String()
        Return {dialog.TextBoxCubed.Text, dialog.TextBoxSquared.Text, dialog.TextBoxCoeff.Text, dialog.TextBoxDrop.Text, dialog.TextBoxFlowRate.Text}
    End Function

    Private Shared Function Stored(ByVal div As Integer) As String()
        With manual(div)
            Return {.volMetresCubed, .areaMetresSquared, .dampingCoeff, .pressureDrop, .flowRateDiv}
        End With
    End Function

    <Fact>
    Public Sub OpensShowingGreatDefaults()
        Assert.True(dialog.Visible)
        ' Great is manual(1), the division the dialog first displays.
        Assert.Equal({"2", "1.8", "10", "5", "5"}, Shown())
    End Sub

    <Fact>
    Public Sub FlowRateOutsideOneToTwentyOrNotANumberStoresFive()
        ' The cases are a letter, a lone sign, zero, a number above twenty and one far beyond it.
        ' Each edit is expected to update manual(1) at once.
        For Each typed As String In {"a", "-", "0", "25", "99999999999"}
            dialog.TextBoxFlowRate.Text = typed
            Assert.Equal("5", manual(1).flowRateDiv)
        Next
        dialog.TextBoxFlowRate.Text = "12"
        Assert.Equal("12", manual(1).flowRateDiv)
    End Sub

    <Fact>
    Public Sub SetDefaltValuesResetsEveryDivisionAndTheBoxes()
        ' One division is dirtied through the box and another directly, so the reset must cover
        ' both paths.
        dialog.TextBoxCoeff.Text = "33"
        manual(4).pressureDrop = "9"
        dialog.Menu_SetDefaltValues.PerformClick()
        Assert.Equal({"2", "1.8", "10", "5", "5"}, Shown())
        For i As Integer = 0 To 4
            Assert.Equal({"2", "1.8", "10", "5", "5"}, Stored(i))
        Next
    End Sub

    <Fact>
    Public Sub ChoosingADivisionShowsItsOwnValues()
        For i As Integer = 0 To 4
            ' Volumes 10 to 14 make each division's stored values tell apart.
            manual(i).volMetresCubed = CStr(i + 10)
        Next
        Dim buttons As RadioButton() = {dialog.RadioButtonPedal, dialog.RadioButtonGreat, dialog.RadioButtonSwell, dialog.RadioButtonPositive, dialog.RadioButtonChoir}
        ' Great, index 1, is skipped because it is already checked.
        For Each i As Integer In {0, 2, 3, 4}
            buttons(i).Checked = True
            Assert.Equal(Stored(i), Shown())
        Next
        ' With Choir checked, 7 goes only to manual(4). Pedal then shows its own 5, and going back
        ' to Choir shows 7 again.
        dialog.TextBoxDrop.Text = "7"
        dialog.RadioButtonPedal.Checked = True
        Assert.Equal("5", dialog.TextBoxDrop.Text)
        dialog.RadioButtonChoir.Checked = True
        Assert.Equal("7", dialog.TextBoxDrop.Text)
        For i As Integer = 0 To 4
            Assert.Equal(CStr(i + 10), manual(i).volMetresCubed)
            Assert.Equal(If(i = 4, "7", "5"), manual(i).pressureDrop)
        Next
    End Sub

    <Fact>
    Public Sub TypedWindValuesAreStoredForTheCheckedDivisionWithFallbacksWhenEmpty()
        dialog.RadioButtonSwell.Checked = True
        Dim boxes As TextBox() = {dialog.TextBoxCubed, dialog.TextBoxSquared, dialog.TextBoxCoeff, dialog.TextBoxDrop}
        For Each box As TextBox In boxes
            box.Text = "3.5"
        Next
        ' The flow-rate box is untouched, so it keeps Great's default of 5.
        Assert.Equal({"3.5", "3.5", "3.5", "3.5", "5"}, Stored(2))
        For Each box As TextBox In boxes
            box.Text = ""
        Next
        ' Empty boxes fall back to 2, 1.8, 25 and 2; the last two differ from the defaults 10 and
        ' 5. Great's entry must stay unchanged.
        Assert.Equal({"2", "1.8", "25", "2", "5"}, Stored(2))
        Assert.Equal({"2", "1.8", "10", "5", "5"}, Stored(1))
    End Sub

    <Fact>
    Public Sub RandomiseGivesEveryDivisionValuesInRangeAndShowsTheCheckedOne()
        ' Positive is checked first, so the final assert shows the display refreshed from
        ' manual(3).
        dialog.RadioButtonPositive.Checked = True
        dialog.ButtonRandomise.PerformClick()
        For i As Integer = 0 To nbr_of_manuals - 1
            With manual(i)
                Assert.InRange(CDbl(.volMetresCubed), 5.0, 6.9)
                Assert.InRange(CDbl(.areaMetresSquared), 9.0, 11.1)
                Assert.InRange(CDbl(.dampingCoeff), 4.0, 12.0)
                Assert.InRange(CDbl(.pressureDrop), 1.0, 12.0)
                Assert.InRange(CDbl(.flowRateDiv), 4.0, 10.0)
            End With
        Next
        Assert.Equal(Stored(3), Shown())
    End Sub

    <Fact>
    Public Sub NoiseSwitchesAreHeldByTheMainWindowAndShownAgain()
        dialog.CheckBoxKeyAction.Checked = True
        dialog.CheckBoxStopAction.Checked = True
        dialog.CheckBoxBlowerNoise.Checked = True
        Assert.True(main.KeyActionNoiseWanted And main.StopActionNoiseWanted And main.blowerNoiseWanted)
        ' Closing a shown modeless form disposes it, so the next click makes a new instance. The
        ' switches survive only through FormMain's fields.
        dialog.Close()
        main.Menu_DivisionAdvancedOptions.PerformClick()
        Dim reopened As FormDivision = Syvalio.My.MyProject.Forms.FormDivision
        Assert.NotSame(dialog, reopened)
        Assert.True(reopened.CheckBoxKeyAction.Checked And reopened.CheckBoxStopAction.Checked And reopened.CheckBoxBlowerNoise.Checked)
        ' Dispose frees only the fields, so this second instance is freed here.
        reopened.Dispose()
    End Sub

    <Fact>
    Public Sub CloseThisWindowClosesTheDialog()
        dialog.Menu_CloseThisWindow.PerformClick()
        ' IsDisposed shows the menu closes the dialog rather than hiding it.
        Assert.True(dialog.IsDisposed)
    End Sub
End Class
