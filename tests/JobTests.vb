' One test a dialog, through the program's start as a user would use it.
Public Class JobTests

    <Fact>
    Public Sub AddPrintsEventTypeAndHowMany()
        ' Choosing Mouse Position is the default, and setting HowM to 1000 would throw if its
        ' maximum were lower.
        Dim lines = RunMain({"add"},
            Sub(f As AddEventDialog)
                Assert.Equal("Mouse Position", f.ComboBox1.SelectedItem)
                f.HowM.Value = 1000
                f.OK_Button.PerformClick()
            End Sub)
        Assert.Equal({"Mouse Position", "1000"}, lines)
    End Sub

    <Fact>
    Public Sub DelayPrintsMilliseconds()
        Dim lines = RunMain({"delay"},
            Sub(f As DelayEventDialog)
                f.VDelay.Value = 5
                f.SMBox.SelectedItem = "Seconds"
                f.OK_Button.PerformClick()
            End Sub)
        ' Five seconds print as 5000 milliseconds.
        Assert.Equal({"5000"}, lines)
    End Sub

    <Fact>
    Public Sub SelectFillsInputFromKeyboardDialog()
        Dim mode As String = Nothing
        ' Choosing Key Up opens the keyboard dialog inside the first step. The second step fills
        ' that dialog, and only afterwards do the first step's checks and OK click run.
        Dim lines = RunMain({"select"},
            Sub(f As EventSelectionDialog)
                f.ComboBox1.SelectedItem = "Key Up"
                Assert.Equal("a", f.InputBox.Text)
                Assert.True(f.OK_Button.Enabled)
                f.OK_Button.PerformClick()
            End Sub,
            Sub(k As KeyboardEventDialog)
                mode = k.KeyMode.Text
                k.TextBox1.Text = "ab"
                k.OK_Button.PerformClick()
            End Sub)
        Assert.Equal("Key up", mode)
        ' Only the first typed key reaches the output: typing ab leaves a in InputBox.
        Assert.Equal({"Key Up", "a"}, lines)
    End Sub

    <Fact>
    Public Sub KeyboardPrintsKeyModeAndKeys()
        Dim lines = RunMain({"keyboard"},
            Sub(f As KeyboardEventDialog)
                f.KeyMode.SelectedItem = "Key down"
                f.ModeBox.SelectedItem = "Shortcut Keys"
                ' Choosing Shortcut Keys switches the dialog to the third tab.
                Assert.Equal(2, f.TabControl1.SelectedIndex)
                f.ComboBox2.Text = "F5"
                f.TextBox2.Text = "ab"
                f.OK_Button.PerformClick()
            End Sub)
        ' The shortcut key is printed first, in braces, and then each typed character on its own
        ' line.
        Assert.Equal({"Key down", "{F5}", "a", "b"}, lines)
    End Sub

    <Fact>
    Public Sub MergeEndIsTheScriptsEventCount()
        ' It opens on the beginning, so OK at once gives 0.
        Assert.Equal({"0"}, RunMain({"merge", "7"}, Sub(f As MergeDialog) f.OK_Button.PerformClick()))
        ' Index 1 stands for the end of the script, so the value becomes the count of 7 given on
        ' the command line.
        Dim lines = RunMain({"merge", "7"},
            Sub(f As MergeDialog)
                f.ComboBox1.SelectedIndex = 1
                f.OK_Button.PerformClick()
            End Sub)
        Assert.Equal({"7"}, lines)
    End Sub

    <Fact>
    Public Sub RemovePrintsTickedKinds()
        Dim lines = RunMain({"remove"},
            Sub(f As RemoveDialog)
                ' Unticking one kind after Select All also unticks All, while the other kinds stay
                ' ticked.
                f.All.Checked = True
                f.KUp.Checked = False
                Assert.False(f.All.Checked)
                f.OK_Button.PerformClick()
            End Sub)
        ' The lines follow the fixed check-box order in Main, not the order in which the boxes
        ' were ticked.
        Assert.Equal({"Delay (Miliiseconds)", "Mouse Position", "Mouse Event", "Key Down", "Start Process"}, lines)
    End Sub

    <Fact>
    Public Sub ReplacePrintsBothTextsCaseAndWhere()
        Dim lines = RunMain({"replace"},
            Sub(f As WordReplaceDialog)
                Assert.Contains("replace", f.Label3.Text)
                f.originalText.Text = "Hello"
                ' OK stays disabled until both texts are filled in.
                Assert.False(f.OK_Button.Enabled)
                f.newText.Text = "World"
                Assert.True(f.OK_Button.Enabled)
                f.CaseSensitive.Checked = True
                f.CaseSensitive.Checked = False
                f.OK_Button.PerformClick()
            End Sub)
        ' With CaseSensitive left unchecked, the original text prints lowercased, and the location
        ' shows its default, Whole Script.
        Assert.Equal({"hello", "World", "False", "Whole Script"}, lines)
    End Sub

    <Fact>
    Public Sub StartWithoutKnownNameListsTheDialogs()
        ' An unknown name such as open shows no dialog, so the test passes no steps.
        Assert.Equal({"add, delay, select, keyboard, merge N, remove, replace"}, RunMain({"open"}))
    End Sub

    <Fact>
    Public Sub CancelPrintsNothing()
        ' Cancelling prints nothing, because each case writes only on OK.
        Assert.Empty(RunMain({"delay"}, Sub(f As Form) f.CancelButton.PerformClick()))
    End Sub

End Class
