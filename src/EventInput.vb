Imports MRP2

Module EventInput

    ''' <summary>
    ''' Prompts for the input of one event of the given type and returns the events made from it:
    ''' each item's Text is the type's name in the Event Selection list, SubItems(1) the input.
    ''' Returns Nothing when the prompt is cancelled or gives no event.
    ''' </summary>
    Public Function GetEventInputItems(ByVal Type As Script.Events) As List(Of ListViewItem)
        Dim items As New List(Of ListViewItem)
        Dim name As String = Nothing

        Select Case Type
            Case Script.Events.KeyDown, Script.Events.KeyUp
                ' The caller has just set KeyMode on this default instance.
                If KeyboardEventDialog.ShowDialog() = DialogResult.OK Then
                    For Each key As String In KeyboardEventDialog.output
                        If key IsNot Nothing Then
                            Select Case KeyboardEventDialog.KeyMode.Text
                                Case "Key down"
                                    items.Add(New ListViewItem(New String() {"Key Down", key}))
                                Case "Key up"
                                    items.Add(New ListViewItem(New String() {"Key Up", key}))
                                Case "Keypress (key down and up)"
                                    items.Add(New ListViewItem(New String() {"Key Down", key}))
                                    items.Add(New ListViewItem(New String() {"Key Up", key}))
                            End Select
                        End If
                    Next
                End If
            Case Script.Events.Delay
                If DelayEventDialog.ShowDialog() = DialogResult.OK Then
                    items.Add(New ListViewItem(New String() {"Delay (Milliseconds)", CStr(DelayEventDialog.GetValue)}))
                End If
            Case Script.Events.MousePosition
                name = "Mouse Position"
            Case Script.Events.MouseEvent
                name = "Mouse Event"
            Case Script.Events.StartProcess
                name = "Start Process"
        End Select

        If name IsNot Nothing Then
            Dim text As String = InputBox("Please type the input of the event:", name)
            If text.Length > 0 Then
                items.Add(New ListViewItem(New String() {name, text}))
            End If
        End If

        If items.Count = 0 Then
            Return Nothing
        End If
        Return items
    End Function

End Module
