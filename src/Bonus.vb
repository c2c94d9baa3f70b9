''' <summary>
''' Its button calls tambahexp on the default Form1 instance, then disposes this form.
''' </summary>
Public Class Bonus

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.tambahexp()
        Dispose()
    End Sub
End Class
