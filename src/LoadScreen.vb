''' <summary>
''' Shown by Menu while CPlayer loads (only while My.Settings.LoadScreen is still cleared). CPlayer's
''' Load ends by setting My.Settings.LoadScreen to "Loaded"; the first tick after that closes this
''' window.
''' </summary>
Public Class LoadScreen

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            If My.Settings.LoadScreen = "Loaded" Then
                Timer1.Enabled = False
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
