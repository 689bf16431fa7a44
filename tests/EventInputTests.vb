' The Event Selection dialog's rules: Script.Convert.StringToEvent and GetEventInputItems.
Public Class EventInputTests

    <Theory>
    <InlineData("Mouse Position", Script.Events.MousePosition)>
    <InlineData("Mouse Event", Script.Events.MouseEvent)>
    <InlineData("Key Down", Script.Events.KeyDown)>
    <InlineData("Key Up", Script.Events.KeyUp)>
    <InlineData("Delay (Milliseconds)", Script.Events.Delay)>
    <InlineData("Start Process", Script.Events.StartProcess)>
    Public Sub EachListedNameMapsToItsEvent(ByVal name As String, ByVal expected As Script.Events)
        ' Each name has to match its list entry exactly, including case and the unit in
        ' parentheses.
        Assert.Equal(expected, Script.Convert.StringToEvent(name))
    End Sub

    ''' <summary>
    ''' Runs GetEventInputItems under Drive so that its modal prompt is handed to the step. Each
    ''' item becomes "Text: input", and a Nothing result stays Nothing, so a cancelled or empty
    ''' prompt is not mistaken for a list.
    ''' </summary>
    Private Function Items(ByVal type As Script.Events, ByVal [step] As Action(Of Form)) As String()
        Dim result As List(Of ListViewItem) = Nothing
        Drive(Sub() result = GetEventInputItems(type), [step])
        If result Is Nothing Then Return Nothing
        Return result.Select(Function(i) i.Text & ": " & i.SubItems(1).Text).ToArray()
    End Function

    <Theory>
    <InlineData("Key down", "Key Down: a|Key Down: b")>
    <InlineData("Keypress (key down and up)", "Key Down: a|Key Up: a|Key Down: b|Key Up: b")>
    Public Sub KeyModeDecidesTheKeyEvents(ByVal mode As String, ByVal expected As String)
        ' Asking for KeyUp still opens the keyboard dialog. The KeyMode chosen there decides the
        ' events, and Keypress gives a down and then an up for each key, in typed order.
        Assert.Equal(expected.Split("|"c), Items(Script.Events.KeyUp,
            Sub(k As KeyboardEventDialog)
                k.KeyMode.SelectedItem = mode
                k.ModeBox.SelectedIndex = 0
                ' With ModeBox index 0, the typed text "ab" gives the two keys a and b.
                k.TextBox1.Text = "ab"
                k.OK_Button.PerformClick()
            End Sub))
    End Sub

    <Fact>
    Public Sub KeysWithNoCodeGiveNothing()
        ' None yields a Nothing key, which GetEventInputItems skips, so no items remain and the
        ' result is Nothing.
        Assert.Null(Items(Script.Events.KeyDown,
            Sub(k As KeyboardEventDialog)
                k.ModeBox.SelectedIndex = 1
                k.ComboBox1.Text = "None"
                k.OK_Button.PerformClick()
            End Sub))
    End Sub

    <Fact>
    Public Sub DelayGivesMilliseconds()
        Assert.Equal({"Delay (Milliseconds): 2000"}, Items(Script.Events.Delay,
            Sub(d As DelayEventDialog)
                ' Two seconds become 2000 milliseconds.
                d.VDelay.Value = 2
                d.SMBox.SelectedItem = "Seconds"
                d.OK_Button.PerformClick()
            End Sub))
    End Sub

    <Fact>
    Public Sub StartProcessAsksForTheTypedText()
        Assert.Equal({"Start Process: /usr/bin/editor"}, Items(Script.Events.StartProcess,
            Sub(f As Form)
                ' This prompt is found through its only TextBox and accepted through AcceptButton,
                ' and the typed text becomes the event's input.
                f.Controls.OfType(Of TextBox)().Single().Text = "/usr/bin/editor"
                f.AcceptButton.PerformClick()
            End Sub))
    End Sub

    <Fact>
    Public Sub ChoosingKeyUpAfterKeyDownSelectsKeyUpWithoutSecondPrompt()
        Dim dialog As New EventSelectionDialog
        ' Drive's count of 2 shows that the selection dialog opened the keyboard dialog once and
        ' that no further prompt followed.
        Dim shown = Drive(Sub() dialog.ShowDialog(),
            Sub(f As EventSelectionDialog) f.ComboBox1.SelectedItem = "Key Down",
            Sub(k As KeyboardEventDialog)
                ' KeyMode opens on Key down to match the chosen type. Switching it to Key up makes
                ' the selection dialog change its own type to Key Up.
                Assert.Equal("Key down", k.KeyMode.Text)
                k.KeyMode.SelectedItem = "Key up"
                k.ModeBox.SelectedIndex = 0
                k.TextBox1.Text = "x"
                k.OK_Button.PerformClick()
            End Sub)
        Assert.Equal(2, shown)
        Assert.Equal("Key Up", dialog.ComboBox1.Text)
        Assert.Equal("x", dialog.InputBox.Text)
    End Sub

    <Fact>
    Public Sub CancelledPromptLeavesInputEmptyAndOkDisabled()
        Dim dialog As New EventSelectionDialog
        ' Choosing Mouse Position opens a prompt while the first step is still running. Drive
        ' hands that prompt to the second step, which cancels it, and only then do the first
        ' step's checks run.
        Drive(Sub() dialog.ShowDialog(),
            Sub(f As EventSelectionDialog)
                f.ComboBox1.SelectedItem = "Mouse Position"
                Assert.Equal("", f.InputBox.Text)
                Assert.False(f.OK_Button.Enabled)
            End Sub,
            Sub(f As Form) f.CancelButton.PerformClick())
    End Sub

End Class
