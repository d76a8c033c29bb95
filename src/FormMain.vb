''' <summary>
''' The main window: holds the three noise switches and opens the Division Advanced options dialog.
''' </summary>
Public Class FormMain
    Public KeyActionNoiseWanted As Boolean
    Public StopActionNoiseWanted As Boolean
    Public blowerNoiseWanted As Boolean

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FormDivision's designer shows manual(1) as it is built, so every division needs its
        ' values first.
        For i As Integer = 0 To nbr_of_manuals - 1
            FormDivision.Set_defaultValues(i)
        Next
    End Sub
    Private Sub Menu_DivisionAdvancedOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_DivisionAdvancedOptions.Click
        FormDivision.Show()
    End Sub
End Class
