''' <summary>
''' Dialog that collects a delay and reports OK or Cancel through DialogResult; callers read
''' GetValue once it closes.
''' </summary>
Public Class DelayEventDialog

    ''' <summary>
    ''' Gives the delay in milliseconds: with Seconds selected, 3 becomes 3000; any other unit
    ''' returns VDelay.Value unchanged.
    ''' </summary>
    Public ReadOnly Property GetValue

        Get

            If SMBox.SelectedItem = "Seconds" Then

                Return VDelay.Value * 1000

            Else

                Return VDelay.Value

            End If

        End Get
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
