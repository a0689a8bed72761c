' Runs the game's ending and restart steps, and releases the form's components when it is
' disposed. When endt4 fires, it hides the p, m and tna controls, shows muna and mes, picks one of
' seven songs at random and starts it with MCI "open" and "play" command strings. It then switches
' itself off, shows endp and starts endt3. Each endt3 tick then copies one background image and
' one caption into endp and mes. ret1 closes the form and launches the executable again from the
' startup folder.
Partial Public Class AKB48memory
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub endt3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles endt3.Tick
        ' Static keeps the count across ticks. It is never reset, so the slideshow keeps cycling
        ' for as long as endt3 runs.
        Static cnt As Integer = 0
        Dim r As Integer
        ' Mod 67 keeps r in 0..66, so r + 1 selects a1..a67 and c1..c67. For example, cnt = 68
        ' gives r = 1 and shows a2 with c2.
        r = cnt Mod 67
        ' The string indexer of Me.Controls looks up a child control of the form by its Name.
        endp.BackgroundImage = Me.Controls("a" & r + 1).BackgroundImage
        mes.Text = Me.Controls("c" & r + 1).Text
        cnt += 1
    End Sub

    Private Sub endt4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles endt4.Tick
        Dim n, s As String
        ' Hides the playing-field controls p1..p12 and m1..m12 before the ending is shown.
        For i As Integer = 1 To 12
            Me.Controls("p" & i).Visible = False
            Me.Controls("m" & i).Visible = False
        Next
        For i As Integer = 1 To 4
            Me.Controls("tna" & i).Visible = False
        Next
        muna.Visible = True
        mes.Visible = True
        Randomize()
        ' Rnd returns a value in [0, 1), so Int(7 * Rnd()) is an integer from 0 to 6. For example,
        ' 0.99 gives 6.93, which becomes 6.
        Select Case Int(7 * Rnd())
            Case 0
                n = Application.StartupPath & "\chance.mp3"
                ' The path is quoted so a startup folder with spaces still opens. Each song has
                ' its own alias, which the play command then uses.
                s = String.Format("open ""{0}"" alias MySound05", n)
                'mp3ファイルを開く
                Call mciSendString(s, "", 0, 0)
                s = "play MySound05"
                '再生開始
                Call mciSendString(s, "", 0, 0)
                muna.Text = "♫チャンスの順番♪"
            Case 1
                n = Application.StartupPath & "\heavy.mp3"
                s = String.Format("open ""{0}"" alias MySound06", n)
                'mp3ファイルを開く
                Call mciSendString(s, "", 0, 0)
                s = "play MySound06"
                '再生開始
                Call mciSendString(s, "", 0, 0)
                muna.Text = "♫ヘビーローテーション♪"
            Case 2
                n = Application.StartupPath & "\hirari.mp3"
                s = String.Format("open ""{0}"" alias MySound07", n)
                'mp3ファイルを開く
                Call mciSendString(s, "", 0, 0)
                s = "play MySound07"
                '再生開始
                Call mciSendString(s, "", 0, 0)
                muna.Text = "♫スカートひらり♪"
            Case 3
                n = Application.StartupPath & "\pony.mp3"
                s = String.Format("open ""{0}"" alias MySound08", n)
                'mp3ファイルを開く
                Call mciSendString(s, "", 0, 0)
                s = "play MySound08"
                '再生開始
                Call mciSendString(s, "", 0, 0)
                muna.Text = "♫ポニーテールとシュシュ♪"
            Case 4
                n = Application.StartupPath & "\season.mp3"
                s = String.Format("open ""{0}"" alias MySound09", n)
                'mp3ファイルを開く
                Call mciSendString(s, "", 0, 0)
                s = "play MySound09"
                '再生開始
                Call mciSendString(s, "", 0, 0)
                muna.Text = "♫次のSeason♪"
            Case 5
                n = Application.StartupPath & "\jyuryoku.mp3"
                s = String.Format("open ""{0}"" alias MySound10", n)
                'mp3ファイルを開く
                Call mciSendString(s, "", 0, 0)
                s = "play MySound10"
                '再生開始
                Call mciSendString(s, "", 0, 0)
                muna.Text = "♫重力シンパシー♪"
            Case 6
                n = Application.StartupPath & "\flying.mp3"
                s = String.Format("open ""{0}"" alias MySound11", n)
                'mp3ファイルを開く
                Call mciSendString(s, "", 0, 0)
                s = "play MySound11"
                '再生開始
                Call mciSendString(s, "", 0, 0)
                muna.Text = "♫フライングゲット♪"
        End Select
        ' Turning endt4 off makes this setup run only once before the endt3 slideshow takes over.
        endt4.Enabled = False
        endp.Visible = True
        endt3.Enabled = True
    End Sub

    Private Sub ret1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ret1.Tick
        Close()
        ' Starts a new copy of the same executable from the startup folder, which restarts the
        ' game.
        Process.Start(Application.StartupPath & "\AKB48memory.exe")
        ret1.Enabled = False
    End Sub

End Class
