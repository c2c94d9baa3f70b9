''' <summary>
''' A form that nothing opens; Form1 is the main window. The designer pins both minimum and
''' maximum size to 800 by 600, so it cannot be resized.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
