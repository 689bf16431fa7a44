' A dialog for choosing a script event and its input. Picking an event in ComboBox1 sets the
' keyboard dialog's key mode and, when GetEventInputItems returns items, fills InputBox from the
' first item. OK is enabled only while InputBox holds text, checked on load and on each edit.
Imports MRP2

Public Class EventSelectionDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Set while the handler changes ComboBox1 itself, so the SelectedIndexChanged event this
    ''' raises skips the prompt.
    ''' </summary>
    Private DisablePrompt As Boolean = False

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If Not DisablePrompt Then
            Dim Type As Script.Events = Script.Convert.StringToEvent(CStr(ComboBox1.SelectedItem))

            ' Every event other than KeyDown maps to "Key up".
            If Type = Script.Events.KeyDown Then
                KeyboardEventDialog.KeyMode.SelectedItem = "Key down"
            Else
                KeyboardEventDialog.KeyMode.SelectedItem = "Key up"
            End If

            Dim temp As List(Of ListViewItem) = GetEventInputItems(Type)
            If Not temp Is Nothing Then
                ' The first item's second column supplies the input text, and its first column
                ' reselects the combo entry.
                InputBox.Text = temp(0).SubItems(1).Text
                DisablePrompt = True
                ComboBox1.SelectedItem = temp(0).Text
                DisablePrompt = False
            End If
        End If
    End Sub

    Private Sub InputBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox.TextChanged
        If InputBox.TextLength > 0 Then
            OK_Button.Enabled = True
        Else
            OK_Button.Enabled = False
        End If
    End Sub

    Private Sub EventSelection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load only enables OK; otherwise OK keeps its designer state.
        If InputBox.TextLength > 0 Then
            OK_Button.Enabled = True
        End If
    End Sub

End Class
