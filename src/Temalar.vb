Public Class Temalar

    ' Each button gives the main window one theme. Varsayılan is the look it starts with.
    Private Sub Varsayılan_Click(sender As Object, e As EventArgs) Handles Varsayılan.Click
        My.Forms.AnaPencere.BackgroundImage = My.Resources.Resources.Screenshot_1
        My.Forms.AnaPencere.BackColor = Color.Teal
    End Sub

    Private Sub Yeşil_Click(sender As Object, e As EventArgs) Handles Yeşil.Click
        My.Forms.AnaPencere.BackgroundImage = Nothing
        My.Forms.AnaPencere.BackColor = Color.Green
    End Sub

    Private Sub Gri_Click(sender As Object, e As EventArgs) Handles Gri.Click
        My.Forms.AnaPencere.BackgroundImage = Nothing
        My.Forms.AnaPencere.BackColor = Color.DimGray
    End Sub
End Class
