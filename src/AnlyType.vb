Public Class AnlyType

    Private Sub Gather_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub tplHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tplHeader.Click

    End Sub

    ''' <summary>
    ''' The Handles clause ties this to cmbReset; the method name does not pick the control.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbReset.SelectedIndexChanged
        MainAlarm.allChkCheckEnable()
    End Sub

    Private Sub cmbScan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbScan.SelectedIndexChanged
        MainAlarm.allChkCheckEnable()
    End Sub
End Class
