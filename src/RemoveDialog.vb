''' <summary>
''' Manages a dialog with six event-kind checkboxes and a "Select All" box. The OK and Cancel
''' buttons return their result and close the dialog. Ticking "Select All" ticks all six boxes, and
''' unticking it clears all six. Unticking any one of the six calls AllSelect, which clears "Select
''' All" while ClearingSelectAll is set, so the other boxes stay ticked.
''' </summary>
Public Class RemoveDialog

    ''' <summary>
    ''' ClearingSelectAll is True only while AllSelect clears "Select All", so All_CheckedChanged
    ''' can tell that change from a user click.
    ''' </summary>
    Private ClearingSelectAll As Boolean = False

    ''' <summary>
    ''' DialogResult is set before Close so the code that showed the dialog can tell OK from Cancel.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub All_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All.CheckedChanged
        ' Ticking the six boxes also raises their handlers, but those handlers act only on
        ' unticking, so nothing comes back here.
        If All.Checked Then
            Delay.Checked = True
            MEvent.Checked = True
            Position.Checked = True
            KDown.Checked = True
            KUp.Checked = True
            PStart.Checked = True
        Else
            If ClearingSelectAll Then
                Exit Sub
            Else
                ' Each untick here calls AllSelect, which finds All already clear and does
                ' nothing.
                Delay.Checked = False
                MEvent.Checked = False
                Position.Checked = False
                KDown.Checked = False
                KUp.Checked = False
                PStart.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler and the five like it react only to unticking: ticking the last unticked box
    ''' does not tick "Select All" again.
    ''' </summary>
    Private Sub Delay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delay.CheckedChanged
        If Not Delay.Checked Then
            AllSelect()
        End If
    End Sub
    Private Sub AllSelect()
        ' When All is already clear, nothing is changed and no event is raised.
        If All.Checked Then
            ' Setting All.Checked raises All.CheckedChanged at once; without ClearingSelectAll that
            ' handler would clear every kind, not just the one unticked.
            ClearingSelectAll = True
            All.Checked = False
            ClearingSelectAll = False
        End If
    End Sub

    Private Sub Position_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Position.CheckedChanged
        If Not Position.Checked Then
            AllSelect()
        End If
    End Sub

    Private Sub MEvent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MEvent.CheckedChanged
        If Not MEvent.Checked Then
            AllSelect()
        End If
    End Sub

    Private Sub KDown_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KDown.CheckedChanged
        If Not KDown.Checked Then
            AllSelect()
        End If
    End Sub

    Private Sub KUp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KUp.CheckedChanged
        If Not KUp.Checked Then
            AllSelect()
        End If
    End Sub

    Private Sub PStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PStart.CheckedChanged
        If Not PStart.Checked Then
            AllSelect()
        End If
    End Sub
End Class
