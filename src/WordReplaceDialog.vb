''' <summary>
''' Collects an original text and a new text, enabling OK only while both boxes hold text. When
''' CaseSensitive is unchecked, the original text is lowercased on leaving its box or on toggling
''' the checkbox. OK and Cancel each close the dialog, setting its result for the caller.
''' </summary>
Public Class WordReplaceDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub ValidateForm()
        ' Both lengths must be above zero, so one empty box disables OK.
        If originalText.TextLength > 0 And newText.TextLength > 0 Then
            OK_Button.Enabled = True
        Else
            OK_Button.Enabled = False
        End If
    End Sub

    Private Sub originalText_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles originalText.LostFocus
        ' Assigning Text raises TextChanged, which runs ValidateForm again.
        If originalText.TextLength > 0 And CaseSensitive.Checked = False Then originalText.Text = LCase(originalText.Text)
    End Sub
    Private Sub originalText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles originalText.TextChanged
        ValidateForm()
    End Sub
    Private Sub newText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles newText.TextChanged
        ValidateForm()
    End Sub
    Private Sub CaseSensitive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseSensitive.CheckedChanged
        ' Unchecking lowercases text already typed, and checking again does not restore its
        ' casing.
        If originalText.TextLength > 0 And CaseSensitive.Checked = False Then originalText.Text = LCase(originalText.Text)
    End Sub

End Class
