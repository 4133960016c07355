' Form1 as the program makes it: created and shown; its private handlers and fields are reached
' by reflection, as the game's code is not changed for its tests.
Module Game

    Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Sub Tick(form As Form1, handler As String)
        GetType(Form1).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {form, EventArgs.Empty})
    End Sub

    Function Field(form As Form1, name As String) As Object
        Return GetType(Form1).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
    End Function

    Sub SetField(form As Form1, name As String, value As Object)
        GetType(Form1).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(form, value)
    End Sub

    Sub ClickRestart(form As Form1)
        CType(form.Controls("RestartButton"), Button).PerformClick()
    End Sub

    ' Runs the form in the program's message loop and, once it is shown and prepared, holds the
    ' right arrow down on its window as X hands a player's key to it (xdotool), after the xdotool
    ' steps that prepare gives back, then lets it go. Gives back whether KeyDown left RightMover
    ' running and KeyUp left both movers stopped.
    Function HoldRight(form As Form1, prepare As Func(Of String)) As Boolean()
        Dim seen = {False, False}
        AddHandler form.Shown, Sub() Process.Start("xdotool", "search --name ""^Race Game$"" windowfocus --sync " & prepare() & " keydown Right")
        AddHandler form.KeyDown, Sub()
                                     seen(0) = form.RightMover.Enabled
                                     Process.Start("xdotool", "keyup Right")
                                 End Sub
        AddHandler form.KeyUp, Sub()
                                   seen(1) = Not form.RightMover.Enabled AndAlso Not form.LeftMover.Enabled
                                   form.Close()
                               End Sub
        Using giveUp As New Timer With {.Interval = 3000, .Enabled = True}
            AddHandler giveUp.Tick, Sub() form.Close()
            Application.Run(form)
        End Using
        Return seen
    End Function
End Module
