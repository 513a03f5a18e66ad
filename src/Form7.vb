Public Class Form7

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Computer Name: " & My.Computer.Name & vbNewLine & _
            "Operating System: " & My.Computer.Info.OSFullName & " " & My.Computer.Info.OSVersion & vbNewLine & _
            "Total Memory: " & My.Computer.Info.TotalPhysicalMemory \ 1048576 & " MB" & vbNewLine & _
            "Available Memory: " & My.Computer.Info.AvailablePhysicalMemory \ 1048576 & " MB" & vbNewLine & _
            "Screen: " & My.Computer.Screen.Bounds.Width & " x " & My.Computer.Screen.Bounds.Height
    End Sub

End Class
