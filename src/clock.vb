Public Class clock

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Text = FormatDateTime(Today, DateFormat.LongDate)
        Label2.Text = TimeOfDay
    End Sub

End Class
