<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the game form in this process as a player's clicks do: the button takes focus and is
''' clicked, and a MsgBox that the click raises is closed.
''' </summary>
Friend Module Play

    Friend Function NewGame() As Global.AKB48memory.AKB48memory
        Dim game As New Global.AKB48memory.AKB48memory()
        game.Show()
        Return game
    End Function

    Friend Sub PumpUntil(done As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do Until done() OrElse Date.Now > limit
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Assert.True(done(), "timed out")
    End Sub

    Friend Sub Click(game As Form, name As String)
        Dim button As Button = CType(game.Controls(name), Button)
        Assert.True(button.Focus(), name & " takes no focus")
        Using closer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each other As Form In Application.OpenForms.Cast(Of Form).ToList()
                                            If other IsNot game Then other.Close()
                                        Next
                                    End Sub
            closer.Start()
            button.PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' Starts the level and lets the memorize phase end, as hyot's tick does; returns the number
    ''' of slots that the level hid.
    ''' </summary>
    Friend Function StartLevel(game As Global.AKB48memory.AKB48memory, level As Integer) As Integer
        Click(game, "level" & level)
        Dim hidden As Integer = HiddenSlots(game)
        game.hyot.Interval = 10
        PumpUntil(Function() game.ten.Enabled)
        Return hidden
    End Function

    ''' <summary>The name button whose Tag is the target's is the right answer.</summary>
    Friend Sub AnswerRight(game As Global.AKB48memory.AKB48memory)
        Click(game, game.Controls.OfType(Of Button).First(Function(b) b.Name Like "n*" AndAlso CStr(b.Tag) = game.TextBox3.Text).Name)
    End Sub

    Friend Function HiddenSlots(game As Form) As Integer
        Return Enumerable.Range(1, 12).Count(Function(i) Not game.Controls("m" & i).Visible)
    End Function
End Module
