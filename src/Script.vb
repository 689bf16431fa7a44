Namespace Global.MRP2

    Public Class Script

        ''' <summary>
        ''' The kinds of event a script holds, as the Event Selection list names them.
        ''' </summary>
        Public Enum Events
            MousePosition
            MouseEvent
            KeyDown
            KeyUp
            Delay
            StartProcess
        End Enum

        Public Class Convert

            ''' <summary>
            ''' The event kind of a name exactly as the Event Selection list shows it.
            ''' </summary>
            Public Shared Function StringToEvent(ByVal text As String) As Events
                Select Case text
                    Case "Mouse Position"
                        Return Events.MousePosition
                    Case "Mouse Event"
                        Return Events.MouseEvent
                    Case "Key Down"
                        Return Events.KeyDown
                    Case "Key Up"
                        Return Events.KeyUp
                    Case "Delay (Milliseconds)"
                        Return Events.Delay
                    Case "Start Process"
                        Return Events.StartProcess
                End Select
            End Function

        End Class

    End Class

End Namespace
