''' <summary>
''' A form whose scan and reset drop-downs each make the main alarm window rerun allChkCheckEnable
''' when their selection changes; its load and header-click handlers do nothing.
''' </summary>
Public Class AnlyType

    Private Sub AnlyType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub tplHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tplHeader.Click

    End Sub

    Private Sub cmbReset_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbReset.SelectedIndexChanged
        MainAlarm.allChkCheckEnable()
    End Sub

    Private Sub cmbScan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbScan.SelectedIndexChanged
        MainAlarm.allChkCheckEnable()
    End Sub
End Class
