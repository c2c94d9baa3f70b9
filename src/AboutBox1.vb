''' <summary>
''' About dialog that centres itself on its parent form and comes to the front when loaded; its OK
''' button closes it.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterToParent()
        BringToFront()
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
