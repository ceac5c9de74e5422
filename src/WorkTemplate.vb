''' <summary>
''' Form whose load handler blends the info box into the form background and hides the help-name
''' control, which AnlyUtil can toggle from an info-box key press or hide on double-click.
''' </summary>
Public Class WorkTemplate

    Private Sub tplHeader_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles tplHeader.Click

    End Sub

    Private Sub WorkTemplate_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.txtInfoBox.BackColor = Me.BackColor
        ' Starts hidden, so the help name appears only through AnlyUtil.ToggleHelpNameDisplay.
        Me.uxHelpControllName.Visible = False
    End Sub

    Private Sub lblFixedSample_Click(sender As Object, e As EventArgs) Handles lblFixedSample.Click

    End Sub
    Private Sub txtInfoBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        AnlyUtil.ToggleHelpNameDisplay(uxHelpControllName, e.KeyChar)
    End Sub

    Private Sub uxHelpControllName_DoubleClick(ByVal sender As System.Object, ByVal e As EventArgs) _
    Handles uxHelpControllName.DoubleClick
        AnlyUtil.HideHelpNameDisplay(Me.uxHelpControllName)
    End Sub

End Class
