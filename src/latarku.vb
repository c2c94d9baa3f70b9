''' <summary>
''' Game screen whose Timer1 turns the feed button on while Parameterku1's bar is at or below 60,
''' ends the round when Parameterku1.empty becomes 1, and now and then spawns a Bonus that Timer2
''' moves down. Feeding calls tambahexp and Parameterku1.tambah. A full Expku1 bar raises the level
''' in Label3, whose change handler resets divisor and both timer intervals and declares a win at
''' level 8. gantilatar swaps this control for a new latarmenu in the same parent and disposes it.
''' </summary>
Public Class latarku
    ''' <summary>
    ''' Experience divisor, set only in Label3_TextChanged from the level.
    ''' </summary>
    Public divisor As Int32
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call gantilatar()
    End Sub
    Public Sub tambahexp()
        ' Level 1 divides by 1 and adds 20 per feed, so five feeds level up. Level 3 sets divisor
        ' to 2, so each feed adds 10.
        Expku1.ProgressBar1.Value = Math.Min(100, CInt(Expku1.ProgressBar1.Value + 20 / divisor))
        If Expku1.ProgressBar1.Value = 100 Then
            ' Adding to the text gives a number that is stored back as text, which fires
            ' Label3_TextChanged. Any experience over 100 is lost because the bar resets to 0.
            Label3.Text = Label3.Text + 1
            Expku1.ProgressBar1.Value = 0
        End If
    End Sub
    Public Sub gantilatar()
        Dim GL As New latarmenu
        With GL
            .Left = 0
            .Top = 0
            ' The menu must be added to the parent before Dispose, because disposing removes this
            ' control from Parent.
            Parent.Controls.Add(GL)
        End With
        Me.Dispose()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        My.Forms.Form1.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Call tambahexp()
        Parameterku1.tambah()

    End Sub

    Public Sub New()
        InitializeComponent()
        ' Stays off until the first Timer1 tick checks the bar.
        Button3.Enabled = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Parameterku1.ProgressBar1.Value <= 60 Then
            Button3.Enabled = True
        End If
        If Parameterku1.ProgressBar1.Value > 60 Then
            Button3.Enabled = False
        End If
        If Parameterku1.empty = 1 Then
            Timer1.Enabled = False
            Timer1.Stop()
            ' Exactly one hatiku lets the player continue once by using it up. Zero, or more than
            ' one, ends the game.
            If Me.Controls.OfType(Of hatiku).Count = 1 Then
                Timer1.Enabled = False
                Timer2.Enabled = False
                Parameterku1.stopa()
                If MessageBox.Show("YOU WANNA CONTINUE?", "CONTINUE?", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                    Me.Controls.Remove(Me.Controls.OfType(Of hatiku).ElementAt(0))
                    Parameterku1.tambah()
                    Timer1.Enabled = True
                    Timer2.Enabled = True
                    Parameterku1.start()
                    ' Cleared so that the next tick does not end the round again.
                    Parameterku1.empty = 0
                Else
                    MessageBox.Show("YOU LOSE", "GAME OVER", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                    Call gantilatar()
                End If
            Else
                MessageBox.Show("YOU LOSE", "GAME OVER", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

                Call gantilatar()
            End If
        End If
        Dim n As New Random
        ' One chance in 1000 per tick. At level 1 the interval is 100 ms, so a bonus comes about
        ' once every 100 seconds on average.
        If n.Next(1000) = 1 Then
            Dim B As New Bonus
            With B
                .Left = n.Next(500)
                .Top = 0
                Me.Controls.Add(B)
                .BringToFront()
                Timer2.Enabled = True
                Timer2.Start()
            End With
        End If
    End Sub


    Private Sub Label3_TextChanged(sender As Object, e As EventArgs) Handles Label3.TextChanged
        ' Level 1 and odd levels set divisor to one less than the level (1, 3→2, 5→4, 7→6). Even
        ' levels keep the previous divisor, so level 4 still adds 10 per feed.
        If Label3.Text = 1 Then
            divisor = 1
        ElseIf Label3.Text Mod 2 = 1 Then
            divisor = Label3.Text - 1
        End If
        Ikanku1.gantiikan(Label3.Text)
        ' Ticks get faster as the level rises: level 2 gives 50 ms, and level 3 gives 33 ms after
        ' rounding.
        Timer1.Interval = 100 / Label3.Text
        Parameterku1.Timer1.Interval = 100 / Label3.Text
        If Label3.Text = 8 Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Parameterku1.stopa()
            If MessageBox.Show("YOU WIN, WANNA PLAY AGAIN", "CONGRATULATION", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.No Then
                My.Forms.Form1.closeme()
            Else
                Call gantilatar()
            End If
        End If
    End Sub

    Private Sub latarku_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Parameterku1.start()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Runs backwards because Dispose removes a Bonus from Controls, which would shift the
        ' indices still to be visited.
        For i = Me.Controls.OfType(Of Bonus).Count - 1 To 0 Step -1
            With Me.Controls.OfType(Of Bonus).ElementAt(i)
                .Top += 10
            End With
            If Me.Controls.OfType(Of Bonus).ElementAt(i).Top > 800 Then
                Me.Controls.OfType(Of Bonus).ElementAt(i).Dispose()
            End If
        Next
    End Sub
End Class
