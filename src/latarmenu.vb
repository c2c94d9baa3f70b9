''' <summary>
''' Button1 adds a new latarku at the parent's top-left corner and only then disposes this menu,
''' because disposing removes it from the parent that it reads; Button2 calls Form1.closeme and
''' Button3 shows AboutBox1 modally.
''' </summary>
Public Class latarmenu

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Dim lat As New latarku
        With lat
            .Left = 0
            .Top = 0
            Me.Parent.Controls.Add(lat)
        End With
        Me.Dispose()
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Form1.closeme()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        AboutBox1.ShowDialog()
    End Sub
End Class
