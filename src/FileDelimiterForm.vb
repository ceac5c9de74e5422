Public Class FileDelimiterForm
    'description:  set selected delimiter to be used with input file and close form
    Private Sub UserDelimDropDown_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserDelimDropDown.SelectedIndexChanged
        ' Stores the item text, such as "Tab" or "Excel", not a delimiter character.
        MainMenu.FileInfo.Delimiter = CStr(UserDelimDropDown.SelectedItem)
        InputFileForm.DelimterDropDown.SelectedItem = UserDelimDropDown.SelectedItem
        Me.Close()
    End Sub

End Class
