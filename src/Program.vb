''' <summary>
''' Shows one dialog, chosen by the first command-line argument, and prints its chosen values to
''' standard output, one value per line. Each case shows the dialog's default instance modally and
''' writes only when it returns OK, so a cancelled dialog prints nothing. A missing or unknown name
''' prints the list of accepted names instead. The merge case reads a second argument before showing
''' its dialog, and that argument sets the highest index the dialog can return.
''' </summary>
Module Program

    ''' <summary>
    ''' Shows the dialog named by the first argument and, on OK, writes what the editor reads from it.
    ''' </summary>
    Sub Main(ByVal args As String())
        ' Starting from an empty name means that no arguments fall through to Case Else and print
        ' the usage line, instead of failing on args(0).
        Dim name As String = ""
        If args.Length > 0 Then name = args(0)

        Select Case name
            Case "add"
                ' Prints two lines: the chosen event type's text, then the HowM count, so a count
                ' of 1000 prints as 1000.
                If AddEventDialog.ShowDialog() = DialogResult.OK Then
                    Console.WriteLine(AddEventDialog.ComboBox1.Text)
                    Console.WriteLine(AddEventDialog.HowM.Value)
                End If
            Case "delay"
                If DelayEventDialog.ShowDialog() = DialogResult.OK Then
                    ' GetValue already gives milliseconds, so 5 with Seconds selected prints 5000.
                    Console.WriteLine(DelayEventDialog.GetValue)
                End If
            Case "select"
                If EventSelectionDialog.ShowDialog() = DialogResult.OK Then
                    ' The event name comes first, then the text of the dialog's own InputBox
                    ' control (not the InputBox function).
                    Console.WriteLine(EventSelectionDialog.ComboBox1.Text)
                    Console.WriteLine(EventSelectionDialog.InputBox.Text)
                End If
            Case "keyboard"
                If KeyboardEventDialog.ShowDialog() = DialogResult.OK Then
                    ' The mode line comes before the keys, so the first line tells whether the
                    ' keys mean down, up or both.
                    Console.WriteLine(KeyboardEventDialog.KeyMode.Text)
                    For Each key As String In KeyboardEventDialog.output
                        Console.WriteLine(key)
                    Next
                End If
            Case "merge"
                ' The second argument is the current script's event count, what "The end of the
                ' script" stands for.
                If args.Length > 1 Then MergeDialog.EventIndex.Maximum = CInt(args(1))
                If MergeDialog.ShowDialog() = DialogResult.OK Then
                    Console.WriteLine(MergeDialog.EventIndex.Value)
                End If
            Case "remove"
                If RemoveDialog.ShowDialog() = DialogResult.OK Then
                    With RemoveDialog
                        ' Each ticked box prints its own caption in this fixed order, whatever
                        ' order the boxes were ticked in, and no ticks print nothing.
                        For Each kind As CheckBox In New CheckBox() {.Delay, .Position, .MEvent, .KDown, .KUp, .PStart}
                            If kind.Checked Then Console.WriteLine(kind.Text)
                        Next
                    End With
                End If
            Case "replace"
                If WordReplaceDialog.ShowDialog() = DialogResult.OK Then
                    Console.WriteLine(WordReplaceDialog.originalText.Text)
                    Console.WriteLine(WordReplaceDialog.newText.Text)
                    Console.WriteLine(WordReplaceDialog.CaseSensitive.Checked)
                    Console.WriteLine(WordReplaceDialog.SearchLocation.Text)
                End If
            Case Else
                ' Any other name, including none, lists the accepted names.
                Console.WriteLine("add, delay, select, keyboard, merge N, remove, replace")
        End Select
    End Sub

End Module
