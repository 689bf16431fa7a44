''' <summary>
''' Dialog whose OK and Cancel buttons set DialogResult and close it, while the combo box sets
''' EventIndex to 0 or its maximum, or unlocks GroupBox1 for manual entry.
''' </summary>
Public Class MergeDialog
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Select Case ComboBox1.SelectedIndex
            Case 0
                EventIndex.Value = 0
                GroupBox1.Enabled = False
            Case 1
                EventIndex.Value = EventIndex.Maximum
                GroupBox1.Enabled = False
            ' Only this choice enables the group box and leaves EventIndex at its last value; any
            ' other index, including -1 when nothing is selected, changes nothing.
            Case 2
                GroupBox1.Enabled = True
        End Select
    End Sub
End Class
