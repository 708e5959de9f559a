''' <summary>
''' Keeps this form over Main by copying Main's size and position on each timer tick.
''' </summary>
Public Class Background_Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The form only catches up with Main on the next tick, so it can lag by up to one timer
        ' interval.
        Me.Size = Main.Size
        Me.Location = Main.Location
    End Sub
End Class
