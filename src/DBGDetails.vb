''' <summary>
''' Form that fills two tables of one dataset when it loads, and can save edits back through the
''' table adapter manager.
''' </summary>
Public Class DBGDetails

    Private Sub ThreshFacsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' Committing the current row edit first lets UpdateAll see it; otherwise that edit would
        ' not be saved.
        Me.ThreshFacsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AlarmThreshDataSet2)

    End Sub

    Private Sub DBGDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CalcThreshFacsTableAdapter.Fill(Me.AlarmThreshDataSet2.calcThreshFacs)
        Me.ThreshFacsTableAdapter.Fill(Me.AlarmThreshDataSet2.threshFacs)

        Me.TopLevel = True

    End Sub

End Class
