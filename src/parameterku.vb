''' <summary>
''' Drains the progress bar by one per Timer1 tick once start runs, while tambah adds 40 capped at
''' Maximum and stopa halts the timer. Once the bar reaches zero, each tick sets empty to 1, and
''' nothing in this class resets it.
''' </summary>
Public Class parameterku
    Public empty As Integer = 0

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' At zero, set the empty flag instead of decrementing.
        If ProgressBar1.Value > 0 Then
            kurang()
        Else
            empty = 1
        End If
    End Sub
    Public Sub kurang()
        ProgressBar1.Value -= 1
    End Sub
    Public Sub tambah()
        ProgressBar1.Value = Math.Min(ProgressBar1.Value + 40, ProgressBar1.Maximum)
    End Sub
    Private Sub ProgressBar1_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click

    End Sub
    Public Sub start()
        Timer1.Enabled = True
        Timer1.Start()
    End Sub
    Public Sub stopa()
        Timer1.Enabled = False
        Timer1.Stop()
    End Sub
End Class
