Public Class Form1
    Private Sub Button1h_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1h.Click
        ' Screen Y grows downward, so subtracting 30 moves the form up 30 pixels, e.g. Top 100
        ' becomes 70.
        Me.Top = Me.Top - 30
    End Sub

    Private Sub Buttonb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonb.Click
        ' Adding 30 moves the form down by the same step the upward button uses.
        Me.Top = Me.Top + 30
    End Sub

    Private Sub Buttond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttond.Click
        ' Screen X grows rightward, so adding 30 shifts the form right.
        Me.Left = Me.Left + 30
    End Sub

    Private Sub Buttong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttong.Click
        ' Subtracting 30 shifts the form left, undoing one rightward click.
        Me.Left = Me.Left - 30
    End Sub

End Class
