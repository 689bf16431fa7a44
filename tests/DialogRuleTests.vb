' The rules that the dialog jobs rest on.
Public Class DialogRuleTests

    <Fact>
    Public Sub DelayInMillisecondsIsNotMultiplied()
        ' With Milliseconds as the unit, GetValue returns the number as entered, so 5 gives 5,
        ' whereas Seconds would give 5000.
        Dim dialog As New DelayEventDialog
        dialog.VDelay.Value = 5
        dialog.SMBox.SelectedItem = "Milliseconds"
        Assert.Equal(5D, dialog.GetValue)
    End Sub

    <Fact>
    Public Sub KeyboardSpecificKeyAndNoneAndAnEmptyOutputWhenShownAgain()
        Dim dialog As New KeyboardEventDialog
        ' The first show picks the second tab and checks that ModeBox follows it to Specific Key,
        ' so the tab and the mode stay in step.
        Drive(Sub() dialog.ShowDialog(),
            Sub(k As KeyboardEventDialog)
                k.TabControl1.SelectedIndex = 1
                Assert.Equal("Specific Key", k.ModeBox.Text)
                k.ComboBox1.Text = "Enter"
                k.OK_Button.PerformClick()
            End Sub)
        ' The key name Enter is stored as the code {ENTER}, in braces.
        Assert.Equal(New Object() {"{ENTER}"}, dialog.output.ToArray())
        ' Reusing the same instance shows that output is rebuilt on each show: None leaves one
        ' Nothing entry, not the earlier {ENTER}.
        Drive(Sub() dialog.ShowDialog(),
            Sub(k As KeyboardEventDialog)
                k.ComboBox1.Text = "None"
                k.OK_Button.PerformClick()
            End Sub)
        Assert.Equal(New Object() {Nothing}, dialog.output.ToArray())
    End Sub

    <Fact>
    Public Sub MergeCustomEnablesTheNumberAndKeepsIt()
        Dim dialog As New MergeDialog
        ' With a maximum of 7 standing for the script's end, index 1 sets the value to 7, and
        ' index 2 keeps that value while enabling the group.
        dialog.EventIndex.Maximum = 7
        dialog.ComboBox1.SelectedIndex = 1
        dialog.ComboBox1.SelectedIndex = 2
        Assert.True(dialog.GroupBox1.Enabled)
        Assert.Equal(7D, dialog.EventIndex.Value)
        ' Going back to index 0 disables the group and resets the value to 0.
        dialog.ComboBox1.SelectedIndex = 0
        Assert.False(dialog.GroupBox1.Enabled)
        Assert.Equal(0D, dialog.EventIndex.Value)
    End Sub

    <Fact>
    Public Sub RemoveUntickingSelectAllClearsEveryKind()
        Dim dialog As New RemoveDialog
        Dim kinds = {dialog.Delay, dialog.Position, dialog.MEvent, dialog.KDown, dialog.KUp, dialog.PStart}
        dialog.All.Checked = True
        Assert.All(kinds, Sub(k) Assert.True(k.Checked))
        ' Unticking All has to clear every kind, not only stop ticking them.
        dialog.All.Checked = False
        Assert.All(kinds, Sub(k) Assert.False(k.Checked))
    End Sub

    <Fact>
    Public Sub ReplaceLowercasesOnLeavingOnlyWhenNotCaseSensitive()
        Dim dialog As New WordReplaceDialog
        Drive(Sub() dialog.ShowDialog(),
            Sub(f As WordReplaceDialog)
                ' Lowercasing happens when originalText loses focus, so the test moves focus to
                ' newText before reading the text back.
                f.originalText.Focus()
                f.originalText.Text = "Hello"
                f.newText.Focus()
                Assert.Equal("hello", f.originalText.Text)
                ' Once CaseSensitive is on, the typed case survives leaving the box.
                f.CaseSensitive.Checked = True
                f.originalText.Focus()
                f.originalText.Text = "Hello"
                f.newText.Focus()
                Assert.Equal("Hello", f.originalText.Text)
            End Sub)
    End Sub

End Class
