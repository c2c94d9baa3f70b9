Public Class ikanku
    Public index As Integer = 0
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
    End Sub
    Sub gantiikan(b As Integer)
        ' / divides as Double, so only b = 2, 4 or 6 selects image 0, 1 or 2; any other b keeps
        ' the previous index.
        If (b / 2) = 1 Then
            index = 0
        End If
        If (b / 2) = 2 Then
            index = 1
        End If
        If (b / 2) = 3 Then
            index = 2

        End If
        PictureBox1.BackgroundImage = ImageList1.Images(index)
        PictureBox1.Refresh()
    End Sub
End Class
