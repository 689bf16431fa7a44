''' <summary>
''' Collects a list of keystroke tokens for the caller, which reads them from output after the
''' dialog closes with OK. On load, both key lists get the same named keys followed by F1 to F12,
''' and output is emptied. ModeBox and the tab control keep each other's index in step. On OK, the
''' mode decides what is appended: each typed character on its own, one brace-wrapped token from
''' assign, or such a token followed by typed characters.
''' </summary>
Public Class KeyboardEventDialog
    ''' <summary>
    ''' The bound is the top index, so this holds 21 entries (0 to 20), and Load fills each of them.
    ''' </summary>
    Dim keys(20) As String
    ''' <summary>
    ''' Entries are one-character strings or the results of assign, which can be Nothing when a name
    ''' has no match.
    ''' </summary>
    Public output As New ArrayList

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim i As Integer
        Dim one As String
        Dim temp As String

        ' These indices must match the tab page order, because changing tabs copies the tab index
        ' straight into ModeBox. With no selection (-1), no case runs and OK closes with nothing
        ' added.
        Select Case ModeBox.SelectedIndex
            Case 0 'letters

                temp = TextBox1.Text
                ' For "ab", two entries "a" and "b" are added. Empty text adds nothing.
                For i = 0 To temp.Length - 1
                    one = temp.Chars(i)
                    output.Add(one)
                Next
            Case 1 'specific key
                ' "None", or typed text that is not in the list, yields Nothing, and that Nothing
                ' is still added.
                output.Add(assign(ComboBox1.Text))
            Case 2 'shortcut
                ' The key token comes before the characters. For example, Ctrl with "c" gives
                ' "{Ctrl}" then "c".
                output.Add(assign(ComboBox2.Text))
                temp = TextBox2.Text
                For i = 0 To temp.Length - 1
                    one = temp.Chars(i)
                    output.Add(one)
                Next
        End Select

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub KEvent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim key As String
        Dim temp As String

        ' Clearing first keeps a repeated Load from duplicating the entries.
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()

        keys(0) = "None"
        keys(1) = "Ctrl"
        keys(2) = "Tab"
        keys(3) = "Page Up"
        keys(4) = "Page Down"
        keys(5) = "Print Screen"
        keys(6) = "Caps Lock"
        keys(7) = "Delete"
        keys(8) = "Shift"
        keys(9) = "Alt"
        keys(10) = "Enter"
        keys(11) = "Backspace"
        keys(12) = "Break"
        keys(13) = "Down Arrow"
        keys(14) = "Up Arrow"
        keys(15) = "Left Arrow"
        keys(16) = "Right Arrow"
        keys(17) = "Scroll Lock"
        keys(18) = "Insert"
        keys(19) = "Windows Key"
        keys(20) = "Escape"

        For Each key In keys
            ComboBox1.Items.Add(key)
            ComboBox2.Items.Add(key)
        Next

        ' The function keys come after the 21 named keys, so they occupy list indices 21 to 32.
        For i = 1 To 12
            temp = "F" + CStr(i)
            ComboBox1.Items.Add(temp)
            ComboBox2.Items.Add(temp)
        Next

        ' Resetting here keeps tokens from an earlier showing of the form out of this one.
        output.Clear()

    End Sub

    ''' <summary>
    ''' Maps a list name to its brace token by exact string match, returning the value through the
    ''' function name.
    ''' </summary>
    Function assign(ByVal what As String) As Object
        Select Case what
            Case "Shift"
                assign = "{Shift}"

            Case "Ctrl"
                assign = "{Ctrl}"

            Case "Tab"
                assign = "{Tab}"

            Case "Page Up"
                assign = "{PGUP}"

            Case "Page Down"
                assign = "{PGDN}"

            Case "Print Screen"
                assign = "{PRTSC}"

            Case "Caps Lock"
                assign = "{CAPSLOCK}"

            Case "Delete"
                assign = "{DELETE}"

            Case "Alt"
                assign = "{Alt}"

            Case "Enter"
                assign = "{ENTER}"

            Case "Backspace"
                assign = "{BACKSPACE}"

            Case "Break"
                assign = "{BREAK}"

            Case "Down Arrow"
                assign = "{DOWN}"

            Case "Up Arrow"
                assign = "{UP}"

            Case "Left Arrow"
                assign = "{LEFT}"

            Case "Right Arrow"
                assign = "{RIGHT}"

            Case "Scroll Lock"
                assign = "{SCROLLLOCK}"

            Case "Insert"
                assign = "{INSERT}"

            Case "Windows Key"
                assign = "{LWinKey}"

            Case "F1"
                assign = "{F1}"

            Case "F2"
                assign = "{F2}"

            Case "F3"
                assign = "{F3}"

            Case "F4"
                assign = "{F4}"

            Case "F5"
                assign = "{F5}"

            Case "F6"
                assign = "{F6}"

            Case "F7"
                assign = "{F7}"

            Case "F8"
                assign = "{F8}"

            Case "F9"
                assign = "{F9}"

            Case "F10"
                assign = "{F10}"

            Case "F11"
                assign = "{F11}"

            Case "F12"
                assign = "{F12}"

            Case "Escape"
                assign = "{Esc}"

            ' "None" ends up here, since it has no case of its own.
            Case Else
                assign = Nothing

        End Select
    End Function


    Private Sub ModeBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeBox.SelectedIndexChanged
        ' This matches on the displayed text, not the index, so any text other than these two
        ' names selects page 2.
        Select Case ModeBox.Text
            Case "Letters"
                TabControl1.SelectedIndex = 0
            Case "Specific Key"
                TabControl1.SelectedIndex = 1
            Case Else
                TabControl1.SelectedIndex = 2
        End Select
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' This sets ModeBox, whose handler sets the tab back to the same index. Because the value
        ' is unchanged, the cycle stops there.
        ModeBox.SelectedIndex = TabControl1.SelectedIndex
    End Sub
End Class
