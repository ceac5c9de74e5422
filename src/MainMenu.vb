' Designer-maintained half of the MainMenu form, which inherits WorkTemplate. It declares the
' form's controls, the typed dataset with its table adapters and binding sources, and the Dispose
' override. A shared parseTable is visible to every MainMenu instance, while nxtCtlDict belongs to
' each form.
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainMenu
    Inherits AlarmThresh.WorkTemplate

    '************************************************************************************
    Public Shared parseTable As DataTable

    ''' <summary>
    ''' Declared without New, so it is Nothing until some code assigns a dictionary.
    ''' </summary>
    Dim nxtCtlDict As Dictionary(Of String, String)
    '************************************************************************************

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing check keeps the finalizer path from touching managed objects, and
            ' components stays Nothing when the designer adds no disposable components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running in Finally means the base form still releases its resources even if
            ' disposing the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents InputFileExtension As System.Windows.Forms.TextBox

    Friend WithEvents ImpFileDirLabel As System.Windows.Forms.Label
    Friend WithEvents ImpFileNameLabel As System.Windows.Forms.Label
    Friend WithEvents ImpFileExtLabel As System.Windows.Forms.Label
    Friend WithEvents parseDisplay As System.Windows.Forms.DataGridView
    Friend WithEvents chkSamples As System.Windows.Forms.CheckBox
    Friend WithEvents chkTstFacility As System.Windows.Forms.CheckBox
    Friend WithEvents AlarmThreshDataSet2 As AlarmThresh.AlarmThreshDataSet2
    Friend WithEvents UserChoicesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The table adapter fills the UserChoices table of AlarmThreshDataSet2, and the binding
    ''' sources connect that table to the bound controls.
    ''' </summary>
    Friend WithEvents UserChoicesTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.UserChoicesTableAdapter
    ''' <summary>
    ''' TableAdapterManager coordinates saving changes across the dataset's table adapters.
    ''' </summary>
    Friend WithEvents TableAdapterManager As AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager
    Friend WithEvents lblErrs As System.Windows.Forms.Label
    Friend WithEvents dataErrs As System.Windows.Forms.DataGridView
    Friend WithEvents grpAnlyType As System.Windows.Forms.GroupBox
    Friend WithEvents grpInput As System.Windows.Forms.GroupBox
    Friend WithEvents GuiDescsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuiDescsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter
    Friend WithEvents GuiDescsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserChoicesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SrcLeafTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblProcStatus As System.Windows.Forms.Label
    Friend WithEvents prgProcess As System.Windows.Forms.ProgressBar
End Class
