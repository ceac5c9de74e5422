' Sets each form control's accessible description to help text from getHelpStr once the designer
' has built the controls, using the same control-to-help-key pairs recorded in nxtCtlDict.
Imports Microsoft.VisualBasic
Imports AlarmThresh.AnlyUtil
Imports System.Data.SqlServerCe
Imports System

Partial Public Class MainMenu
    Inherits WorkTemplate

    Public Sub New()
        MyBase.New()

        ' Maps each control name to the help key it uses; inputs share their label's key, e.g.
        ' ImportFile → "ImpFileLabel".
        Me.nxtCtlDict = New Dictionary(Of String, String) From {
            {"FileContentsLabel", "FileContentsLabel"},
            {"ImpFileLabel", "ImpFileLabel"},
            {"ImportFile", "ImpFileLabel"},
            {"chkSamples", "chkSamples"},
            {"dataErrs", "lblErrs"},
            {"lblErrs", "lblErrs"},
            {"parseDisplay", "FileContentsLabel"}
        }
        ' This call is required by the designer.
        Me.InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        Me.FileContentsLabel.AccessibleDescription = getHelpStr("FileContentsLabel")
        Me.ImpFileLabel.AccessibleDescription = getHelpStr("ImpFileLabel")
        ' ImportFile reads its label's help text, matching its dictionary entry.
        Me.ImportFile.AccessibleDescription = getHelpStr("ImpFileLabel")

        Me.chkSamples.AccessibleDescription = getHelpStr("chkSamples")

        ' dataErrs and parseDisplay likewise borrow the lblErrs and FileContentsLabel texts.
        Me.dataErrs.AccessibleDescription = getHelpStr("lblErrs")
        Me.lblErrs.AccessibleDescription = getHelpStr("lblErrs")
        Me.parseDisplay.AccessibleDescription = getHelpStr("FileContentsLabel")
    End Sub
End Class
