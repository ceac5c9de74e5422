' Loads the guiDescs table into the dataset when the form opens, and saves edits back through the
' table adapter manager when the navigator's save button is clicked.
Imports System.Data.SqlServerCe
Public Class EditDesc

    Private Sub GuiDescsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuiDescsBindingNavigatorSaveItem.Click
        ' Validating and ending the edit first commits the current row's pending change to the
        ' dataset, so UpdateAll includes it.
        Me.Validate()
        Me.GuiDescsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AlarmThreshDataSet2)

    End Sub

    Private Sub EditDesc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.GuiDescsTableAdapter.Fill(Me.AlarmThreshDataSet2.guiDescs)

    End Sub
End Class
