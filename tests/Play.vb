''' <summary>
''' Runs the program as its Main does, through My.Application, on a thread of its own; a player's
''' steps run once the window shows, and the window closes after them if they leave it open.
''' </summary>
Module Play
    Private failure As Exception

    ReadOnly Property Window As Form1
        Get
            Return My.MyProject.Forms.Form1
        End Get
    End Property

    Sub Run(steps As Action)
        failure = Nothing
        Dim t As New Threading.Thread(
            Sub()
                AddHandler Application.ThreadException, Sub(s, e) Keep(e.Exception)
                Dim start As New Timer With {.Interval = 50}
                AddHandler start.Tick,
                    Sub()
                        start.Dispose()
                        Dim w = My.MyProject.Application.ApplicationContext.MainForm
                        Try
                            steps()
                        Catch ex As Exception
                            Keep(ex)
                        End Try
                        If Not w.IsDisposed Then w.Close()
                    End Sub
                start.Start()
                My.MyProject.Application.Run(New String() {})
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Assert.True(t.Join(60000), "the program did not end")
        If failure IsNot Nothing Then Throw New Exception("in the program", failure)
    End Sub

    Private Sub Keep(ex As Exception)
        If failure Is Nothing Then failure = ex
    End Sub

    ''' <summary>Lets the program's timers tick until done() holds, at most for two seconds.</summary>
    Sub Wait(done As Func(Of Boolean))
        Dim stopAt = Now.AddSeconds(2)
        While Not done() AndAlso Now < stopAt
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Assert.True(done())
    End Sub

    ''' <summary>
    ''' Answers the dialogs that the program waits on next, in turn, as a player would; the list
    ''' that it returns fills with their captions.
    ''' </summary>
    Function Answer(ParamArray replies As Action(Of Form)()) As List(Of String)
        Dim seen As New List(Of String), last As Form = Nothing
        Dim t As New Timer With {.Interval = 20}
        AddHandler t.Tick,
            Sub()
                Dim d = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                If d Is Nothing OrElse d Is last Then Return
                last = d
                seen.Add(d.Text)
                If seen.Count = replies.Length Then t.Dispose()
                Try
                    replies(seen.Count - 1)(d)
                Catch ex As Exception
                    Keep(ex)
                End Try
            End Sub
        t.Start()
        Return seen
    End Function

    Function Answer(ParamArray buttons As DialogResult()) As List(Of String)
        Return Answer(buttons.Select(Function(b) New Action(Of Form)(Sub(d) d.DialogResult = b)).ToArray())
    End Function

    Function Menu() As latarmenu
        Return Window.Controls.OfType(Of latarmenu).Single()
    End Function

    Function StartGame() As latarku
        Menu().Button1.PerformClick()
        Return Window.Controls.OfType(Of latarku).Single()
    End Function

    ''' <summary>Gives experience as Feed and Bonus do, through Form1, until the level is reached.</summary>
    Sub LevelTo(game As latarku, level As Integer)
        For feeds = 1 To 200
            If CInt(game.Label3.Text) >= level Then Return
            Window.tambahexp()
        Next
    End Sub
End Module
