''' <summary>
''' Main form that centres itself on screen when loaded and adds a new latarmenu control at its
''' top-left corner. Its tambahexp calls tambahexp on the first hosted latarku control once for each
''' latarku present, so nothing is called when there is none. Its closeme closes the form.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CenterToScreen()
        Dim x As latarmenu = New latarmenu
        With x
            .Left = 0
            .Top = 0
            Controls.Add(x)
        End With

    End Sub
    Public Sub closeme()
        Me.Close()
    End Sub
    Public Sub tambahexp()
        For I As Integer = 0 To Controls.OfType(Of latarku).Count - 1
            Controls.OfType(Of latarku).ElementAt(0).tambahexp()
        Next
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs)
    End Sub

End Class
