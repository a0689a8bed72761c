' Runs a picture memory game on one form. A level button fills twelve picture slots (p1–p12) with
' random images from 67 source controls (a1–a67), uncovers some slots by hiding their covers
' (m1–m12), and starts hyot. When hyot fires, every cover and all 67 answer buttons (n1–n67)
' appear, and the chosen slot's cover blinks until an answer button is clicked. The click handler
' checks that button's Tag against the expected Tag, plays a sound, and arms either the next level
' or ret1. Handlers pass state through three text boxes: TextBox1 holds the level, TextBox2 the
' chosen slot number and TextBox3 the expected Tag, and each sound alias is closed later by its
' own one-shot timer.
Partial Public Class AKB48memory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by all 67 answer buttons. It takes the chosen slot and expected Tag from TextBox2 and
    ''' TextBox3, which le1–le5 wrote, and compares that Tag with the clicked button's Tag. Tags
    ''' must hold numbers for the comparison to work.
    ''' </summary>
    Private Sub n1_Click(sender As Object, e As EventArgs) Handles n67.Click, n66.Click, n65.Click, n64.Click, n63.Click, n62.Click, n61.Click, n60.Click, n59.Click, n58.Click, n57.Click, n56.Click, n55.Click, n54.Click, n53.Click, n52.Click, n51.Click, n50.Click, n49.Click, n48.Click, n47.Click, n46.Click, n45.Click, n44.Click, n43.Click, n42.Click, n41.Click, n40.Click, n39.Click, n38.Click, n37.Click, n36.Click, n35.Click, n34.Click, n33.Click, n32.Click, n31.Click, n30.Click, n29.Click, n28.Click, n27.Click, n26.Click, n25.Click, n24.Click, n23.Click, n22.Click, n21.Click, n20.Click, n19.Click, n18.Click, n17.Click, n16.Click, n15.Click, n14.Click, n13.Click, n12.Click, n11.Click, n10.Click, n9.Click, n8.Click, n7.Click, n6.Click, n5.Click, n4.Click, n3.Click, n2.Click, n1.Click
        ' The blink timer stops first so it cannot toggle the cover again after the answer is
        ' revealed.
        ten.Enabled = False
        ' Val turns the slot text into a number, so "5" addresses m5 and p5; hyot_Tick hid p5, and
        ' it is shown again here.
        Controls("m" & Val(TextBox2.Text)).Visible = False
        Controls("p" & Val(TextBox2.Text)).Visible = True
        For n = 1 To 67 Step 1
            ' The clicked button is found by scanning for the focused one rather than through
            ' sender, so this relies on a button taking focus when it is clicked.
            If Controls("n" & n).Focused Then
                ' Tag is an Object compared with a number, so VB converts it under late binding.
                ' For example, a Tag of 23 matches TextBox3 text "23" because Val gives 23.
                If Controls("n" & n).Tag = Val(TextBox3.Text) Then

                    Dim mp3FilePath As String
                    ' The sound files are looked up in the executable's folder. The return codes
                    ' of mciSendString are discarded here and below.
                    mp3FilePath = Application.StartupPath & "\mayu2.mp3"

                    Dim openCmd As String
                    ' The path is quoted so spaces survive, and the fixed alias lets seikait_Tick
                    ' stop and close the same device later.
                    openCmd = String.Format("open ""{0}"" alias MySound01", mp3FilePath)
                    mciSendString(openCmd, "", 0, 0)

                    Dim playCmd As String = "play MySound01"
                    mciSendString(playCmd, "", 0, 0)
                    ' seikait closes MySound01 when it fires, freeing the alias for the next
                    ' correct answer.
                    seikait.Enabled = True


                    MsgBox(Controls("n" & n).Text & "○○○あたりです○○○")
                    ' TextBox1 holds the level set in level1_Click_1, and its text is converted
                    ' for the numeric Case labels. Each case hides the finished level's button and
                    ' enables the next one; level 5 starts the endt1 ending sequence instead.
                    Select Case TextBox1.Text
                        Case 1
                            level1.Visible = False
                            level2.Enabled = True
                        Case 2
                            level2.Visible = False
                            level3.Enabled = True
                        Case 3
                            level3.Visible = False
                            level4.Enabled = True
                        Case 4
                            level4.Visible = False
                            level5.Enabled = True
                        Case 5
                            level5.Visible = False
                            endt1.Enabled = True
                    End Select
                Else
                    ' The wrong-answer sound uses its own alias, MySound02, which hazuret_Tick_1
                    ' closes.
                    Dim mp3FilePath As String
                    mp3FilePath = Application.StartupPath & "\hazure.mp3"

                    Dim openCmd As String
                    openCmd = String.Format("open ""{0}"" alias MySound02", mp3FilePath)
                    mciSendString(openCmd, "", 0, 0)

                    Dim playCmd As String = "play MySound02"
                    mciSendString(playCmd, "", 0, 0)
                    hazuret.Enabled = True

                    MsgBox(Controls("n" & n).Text & "×××はずれです×××Level1に戻ります")
                    ' A wrong answer starts ret1 instead of unlocking a level.
                    ret1.Enabled = True
                End If
            End If
        Next
        ' This runs for either outcome, and also when no button was focused: the prompt and all
        ' answer buttons are hidden and all twelve covers are shown.
        erabu.Visible = False
        For n = 1 To 67 Step 1
            Controls("n" & n).Visible = False
        Next

        For n = 1 To 12 Step 1
            Controls("m" & n).Visible = True
        Next

    End Sub

    ''' <summary>
    ''' Marks the link as visited and hands the address to the shell to open.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://game-site.example/")

    End Sub

    ''' <summary>
    ''' Close only begins closing the form, so the next line still runs and starts a fresh copy of
    ''' the program from the same folder. This restarts the game and with it the Static counter in
    ''' endt1_Tick.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Me.Close()
        System.Diagnostics.Process.Start(Application.StartupPath & "\AKB48memory.exe")
    End Sub

    Private Sub yonde_Click(sender As Object, e As EventArgs) Handles yonde.Click
        ' Opens the text file in the executable's folder with whatever program is associated with
        ' it.
        System.Diagnostics.Process.Start(Application.StartupPath & "\読んでね.txt")
    End Sub

    ''' <summary>
    ''' Shared by the five level buttons. All levels fill the slots the same way, and only the le
    ''' call chosen at the end decides how many covers open. Int(67 * Rnd()) + 1 yields 1 to 67
    ''' because Rnd is below 1; for example, Rnd 0.5 gives Int(33.5) + 1 = 34. Slots are drawn
    ''' independently, so two slots can show the same source image.
    ''' </summary>
    Private Sub level1_Click_1(sender As Object, e As EventArgs) Handles level1.Click, level5.Click, level4.Click, level3.Click, level2.Click
        'Level1ランダム

        Randomize()
        Dim s1 As Integer = Int(67 * Rnd()) + 1
        p1.BackgroundImage = Controls("a" & s1).BackgroundImage
        ' The Tag travels with the image and later becomes the expected answer in TextBox3.
        p1.Tag = Controls("a" & s1).Tag

        'Level1ランダム

        Randomize()
        Dim s2 As Integer = Int(67 * Rnd()) + 1
        p2.BackgroundImage = Controls("a" & s2).BackgroundImage
        p2.Tag = Controls("a" & s2).Tag

        'Level1ランダム

        Randomize()
        Dim s3 As Integer = Int(67 * Rnd()) + 1
        p3.BackgroundImage = Controls("a" & s3).BackgroundImage
        p3.Tag = Controls("a" & s3).Tag

        'Level1ランダム

        Randomize()
        Dim s4 As Integer = Int(67 * Rnd()) + 1
        p4.BackgroundImage = Controls("a" & s4).BackgroundImage
        p4.Tag = Controls("a" & s4).Tag

        'Level1ランダム

        Randomize()
        Dim s5 As Integer = Int(67 * Rnd()) + 1
        p5.BackgroundImage = Controls("a" & s5).BackgroundImage
        p5.Tag = Controls("a" & s5).Tag

        'Level1ランダム

        Randomize()
        Dim s6 As Integer = Int(67 * Rnd()) + 1
        p6.BackgroundImage = Controls("a" & s6).BackgroundImage
        p6.Tag = Controls("a" & s6).Tag

        'Level1ランダム

        Randomize()
        Dim s7 As Integer = Int(67 * Rnd()) + 1
        p7.BackgroundImage = Controls("a" & s7).BackgroundImage
        p7.Tag = Controls("a" & s7).Tag

        'Level1ランダム

        Randomize()
        Dim s8 As Integer = Int(67 * Rnd()) + 1
        p8.BackgroundImage = Controls("a" & s8).BackgroundImage
        p8.Tag = Controls("a" & s8).Tag

        'Level1ランダム

        Randomize()
        Dim s9 As Integer = Int(67 * Rnd()) + 1
        p9.BackgroundImage = Controls("a" & s9).BackgroundImage
        p9.Tag = Controls("a" & s9).Tag

        'Level1ランダム

        Randomize()
        Dim s10 As Integer = Int(67 * Rnd()) + 1
        p10.BackgroundImage = Controls("a" & s10).BackgroundImage
        p10.Tag = Controls("a" & s10).Tag

        'Level1ランダム

        Randomize()
        Dim s11 As Integer = Int(67 * Rnd()) + 1
        p11.BackgroundImage = Controls("a" & s11).BackgroundImage
        p11.Tag = Controls("a" & s11).Tag

        'Level1ランダム

        Randomize()
        Dim s12 As Integer = Int(67 * Rnd()) + 1
        p12.BackgroundImage = Controls("a" & s12).BackgroundImage
        p12.Tag = Controls("a" & s12).Tag
        ' The memorising phase lasts until hyot fires and hyot_Tick re-covers the board.
        erabu.Text = "表示してるメンバーを覚えてください"
        erabu.Visible = True
        hyot.Enabled = True

        'オープニング
        Dim mp3FilePath As String
        ' The opening sound uses alias MySound03, which openst_Tick closes.
        mp3FilePath = Application.StartupPath & "\opens.mp3"

        Dim openCmd As String
        openCmd = String.Format("open ""{0}"" alias MySound03", mp3FilePath)
        mciSendString(openCmd, "", 0, 0)

        Dim playCmd As String = "play MySound03"
        mciSendString(playCmd, "", 0, 0)
        openst.Enabled = True


        ' The pressed level button is again found through focus. Its number goes to TextBox1 for
        ' the Select Case in n1_Click, and then the matching le routine opens the covers.
        For n = 1 To 5 Step 1
            If Controls("level" & n).Focused Then
                TextBox1.Text = n
                Select Case n
                    Case 1
                        le1()
                    Case 2
                        le2()
                    Case 3
                        le3()
                    Case 4
                        le4()
                    Case 5
                        le5()
                End Select
            End If
        Next
    End Sub
    ''' <summary>
    ''' Disables level1, picks the chosen slot b1, records its number and its picture's Tag, and
    ''' then uncovers three distinct slots, b1 among them.
    ''' </summary>
    Private Sub le1()
        Dim b1 As Integer
        Dim b2 As Integer
        Dim b3 As Integer
        level1.Enabled = False
        Randomize()
        b1 = Int(12 * Rnd()) + 1
        Controls("m" & b1).Visible = False
        TextBox2.Text = b1
        ' The expected Tag is read from the picture slot, which level1_Click_1 has already filled;
        ' calling this before the fill would store an old Tag.
        TextBox3.Text = Controls("p" & b1).Tag
        ' Each loop draws at least once, and again until the new slot differs from all earlier
        ' picks, so the hidden slots are distinct. With 12 slots the loops always end.
        Do
            Randomize()
            b2 = Int(12 * Rnd()) + 1
        Loop While (b2 = b1)
        Controls("m" & b2).Visible = False

        Do
            Randomize()
            b3 = Int(12 * Rnd()) + 1
        Loop While (b3 = b1) Or (b3 = b2)
        Controls("m" & b3).Visible = False
    End Sub
    ''' <summary>
    ''' Same scheme as le1 with five distinct uncovered slots. When the fifth is drawn, four of
    ''' twelve are taken, so each draw succeeds with chance 8/12.
    ''' </summary>
    Private Sub le2()
        Dim b1 As Integer
        Dim b2 As Integer
        Dim b3 As Integer
        Dim b4 As Integer
        Dim b5 As Integer
        level2.Enabled = False
        Randomize()
        b1 = Int(12 * Rnd()) + 1
        Controls("m" & b1).Visible = False
        TextBox2.Text = b1
        TextBox3.Text = Controls("p" & b1).Tag
        Do
            Randomize()
            b2 = Int(12 * Rnd()) + 1
        Loop While (b2 = b1)
        Controls("m" & b2).Visible = False

        Do
            Randomize()
            b3 = Int(12 * Rnd()) + 1
        Loop While (b3 = b1) Or (b3 = b2)
        Controls("m" & b3).Visible = False
        Do
            Randomize()
            b4 = Int(12 * Rnd()) + 1
        Loop While (b4 = b1) Or (b4 = b2) Or (b4 = b3)
        Controls("m" & b4).Visible = False
        Do
            Randomize()
            b5 = Int(12 * Rnd()) + 1
        Loop While (b5 = b1) Or (b5 = b2) Or (b5 = b3) Or (b5 = b4)
        Controls("m" & b5).Visible = False
    End Sub
    ''' <summary>
    ''' Same scheme with seven distinct uncovered slots, the first always being the chosen one.
    ''' </summary>
    Private Sub le3()
        Dim b1 As Integer
        Dim b2 As Integer
        Dim b3 As Integer
        Dim b4 As Integer
        Dim b5 As Integer
        Dim b6 As Integer
        Dim b7 As Integer
        level3.Enabled = False
        Randomize()
        b1 = Int(12 * Rnd()) + 1
        Controls("m" & b1).Visible = False
        TextBox2.Text = b1
        TextBox3.Text = Controls("p" & b1).Tag
        Do
            Randomize()
            b2 = Int(12 * Rnd()) + 1
        Loop While (b2 = b1)
        Controls("m" & b2).Visible = False

        Do
            Randomize()
            b3 = Int(12 * Rnd()) + 1
        Loop While (b3 = b1) Or (b3 = b2)
        Controls("m" & b3).Visible = False
        Do
            Randomize()
            b4 = Int(12 * Rnd()) + 1
        Loop While (b4 = b1) Or (b4 = b2) Or (b4 = b3)
        Controls("m" & b4).Visible = False
        Do
            Randomize()
            b5 = Int(12 * Rnd()) + 1
        Loop While (b5 = b1) Or (b5 = b2) Or (b5 = b3) Or (b5 = b4)
        Controls("m" & b5).Visible = False
        Do
            Randomize()
            b6 = Int(12 * Rnd()) + 1
        Loop While (b6 = b1) Or (b6 = b2) Or (b6 = b3) Or (b6 = b4) Or (b6 = b5)
        Controls("m" & b6).Visible = False
        Do
            Randomize()
            b7 = Int(12 * Rnd()) + 1
        Loop While (b7 = b1) Or (b7 = b2) Or (b7 = b3) Or (b7 = b4) Or (b7 = b5) Or (b7 = b6)
        Controls("m" & b7).Visible = False
    End Sub
    ''' <summary>
    ''' Same scheme with nine distinct slots. For the ninth, eight are taken, so a draw succeeds
    ''' with chance 4/12, about three draws on average.
    ''' </summary>
    Private Sub le4()
        Dim b1 As Integer
        Dim b2 As Integer
        Dim b3 As Integer
        Dim b4 As Integer
        Dim b5 As Integer
        Dim b6 As Integer
        Dim b7 As Integer
        Dim b8 As Integer
        Dim b9 As Integer
        level4.Enabled = False
        Randomize()
        b1 = Int(12 * Rnd()) + 1
        Controls("m" & b1).Visible = False
        TextBox2.Text = b1
        TextBox3.Text = Controls("p" & b1).Tag
        Do
            Randomize()
            b2 = Int(12 * Rnd()) + 1
        Loop While (b2 = b1)
        Controls("m" & b2).Visible = False

        Do
            Randomize()
            b3 = Int(12 * Rnd()) + 1
        Loop While (b3 = b1) Or (b3 = b2)
        Controls("m" & b3).Visible = False
        Do
            Randomize()
            b4 = Int(12 * Rnd()) + 1
        Loop While (b4 = b1) Or (b4 = b2) Or (b4 = b3)
        Controls("m" & b4).Visible = False
        Do
            Randomize()
            b5 = Int(12 * Rnd()) + 1
        Loop While (b5 = b1) Or (b5 = b2) Or (b5 = b3) Or (b5 = b4)
        Controls("m" & b5).Visible = False
        Do
            Randomize()
            b6 = Int(12 * Rnd()) + 1
        Loop While (b6 = b1) Or (b6 = b2) Or (b6 = b3) Or (b6 = b4) Or (b6 = b5)
        Controls("m" & b6).Visible = False
        Do
            Randomize()
            b7 = Int(12 * Rnd()) + 1
        Loop While (b7 = b1) Or (b7 = b2) Or (b7 = b3) Or (b7 = b4) Or (b7 = b5) Or (b7 = b6)
        Controls("m" & b7).Visible = False
        Do
            Randomize()
            b8 = Int(12 * Rnd()) + 1
        Loop While (b8 = b1) Or (b8 = b2) Or (b8 = b3) Or (b8 = b4) Or (b8 = b5) Or (b8 = b6) Or (b8 = b7)
        Controls("m" & b8).Visible = False
        Do
            Randomize()
            b9 = Int(12 * Rnd()) + 1
        Loop While (b9 = b1) Or (b9 = b2) Or (b9 = b3) Or (b9 = b4) Or (b9 = b5) Or (b9 = b6) Or (b9 = b7) Or (b9 = b8)
        Controls("m" & b9).Visible = False
    End Sub
    ''' <summary>
    ''' Uncovers all twelve slots, so no distinct-pick loops are needed; only the chosen slot b1 is
    ''' drawn and recorded. The initial value of b2 is overwritten by the loop.
    ''' </summary>
    Private Sub le5()
        Dim b1 As Integer
        Dim b2 As Integer = 1
        level5.Enabled = False
        Randomize()
        b1 = Int(12 * Rnd()) + 1
        TextBox2.Text = b1
        TextBox3.Text = Controls("p" & b1).Tag
        For b2 = 1 To 12 Step 1
            Controls("m" & b2).Visible = False
        Next

    End Sub
    ''' <summary>
    ''' Ends the memorising phase: covers every slot, shows the answer buttons, hides the chosen
    ''' picture, and starts the blink. It disables itself so it acts once per round.
    ''' </summary>
    Private Sub hyot_Tick(sender As Object, e As EventArgs) Handles hyot.Tick
        For n = 1 To 12 Step 1
            Controls("m" & n).Visible = True
        Next
        For n = 1 To 67 Step 1
            Controls("n" & n).Visible = True
        Next
        erabu.Text = "このメンバーを当ててください！"
        ' Hiding the chosen picture means only its blinking cover marks which slot is asked about.
        Controls("p" & Val(TextBox2.Text)).Visible = False
        ten.Enabled = True
        hyot.Enabled = False
    End Sub

    ''' <summary>
    ''' Each tick flips the chosen slot's cover, producing the blink until n1_Click disables this
    ''' timer.
    ''' </summary>
    Private Sub ten_Tick(sender As Object, e As EventArgs) Handles ten.Tick

        If Controls("m" & Val(TextBox2.Text)).Visible = True Then
            Controls("m" & Val(TextBox2.Text)).Visible = False
        Else
            Controls("m" & Val(TextBox2.Text)).Visible = True
        End If

    End Sub

    ''' <summary>
    ''' One-shot timer started on a wrong answer. Stopping and closing frees MySound02 so the next
    ''' open under that alias can succeed.
    ''' </summary>
    Private Sub hazuret_Tick_1(sender As Object, e As EventArgs) Handles hazuret.Tick
        mciSendString("stop MySound02", "", 0, 0)
        mciSendString("close MySound02", "", 0, 0)
        hazuret.Enabled = False

    End Sub

    ''' <summary>
    ''' One-shot timer for the correct-answer sound. It frees MySound01 in the same way as hazuret
    ''' does.
    ''' </summary>
    Private Sub seikait_Tick_1(sender As Object, e As EventArgs) Handles seikait.Tick
        mciSendString("stop MySound01", "", 0, 0)
        mciSendString("close MySound01", "", 0, 0)
        seikait.Enabled = False

    End Sub

    ''' <summary>
    ''' One-shot timer for the opening sound, armed in level1_Click_1. Closing MySound03 lets the
    ''' next level reopen it.
    ''' </summary>
    Private Sub openst_Tick(sender As Object, e As EventArgs) Handles openst.Tick
        mciSendString("stop MySound03", "", 0, 0)
        mciSendString("close MySound03", "", 0, 0)
        openst.Enabled = False
    End Sub

    ''' <summary>
    ''' Writes one character into cover m1, then m2 and onward, one slot per tick, playing a short
    ''' sound each time. Count is Static, so it keeps its value across ticks and is never reset
    ''' while the process runs.
    ''' </summary>
    Private Sub endt1_Tick(sender As Object, e As EventArgs) Handles endt1.Tick
        Static Count As Integer = 1
        Select Case Count
            Case 1
                Controls("m" & Count).Text = "A"
            Case 2
                Controls("m" & Count).Text = "K"
            Case 3
                Controls("m" & Count).Text = "B"
            Case 4
                Controls("m" & Count).Text = "48"
            Case 5
                Controls("m" & Count).Text = "完"
            Case 6
                Controls("m" & Count).Text = "全"
            Case 7
                Controls("m" & Count).Text = "制"
            Case 8
                Controls("m" & Count).Text = "覇"
            Case 9
                Controls("m" & Count).Text = "お"
            Case 10
                Controls("m" & Count).Text = "め"
            Case 11
                Controls("m" & Count).Text = "で"
            Case 12
                Controls("m" & Count).Text = "と"

        End Select
        Dim mp3FilePath As String
        mp3FilePath = Application.StartupPath & "\b.mp3"

        Dim openCmd As String
        openCmd = String.Format("open ""{0}"" alias MySound04", mp3FilePath)
        mciSendString(openCmd, "", 0, 0)

        Dim playCmd As String = "play MySound04"
        mciSendString(playCmd, "", 0, 0)
        ' endt2 closes MySound04 so the next tick can reopen the alias.
        endt2.Enabled = True

        Count += 1
        ' After the twelfth tick Count becomes 13, so both ending timers stop and endt4 is
        ' started.
        If Count > 12 Then
            endt1.Enabled = False
            endt2.Enabled = False
            endt4.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Stops and closes the per-tick ending sound opened by endt1_Tick, then disables itself until
    ''' endt1 arms it again.
    ''' </summary>
    Private Sub endt2_Tick(sender As Object, e As EventArgs) Handles endt2.Tick
        mciSendString("stop MySound04", "", 0, 0)
        mciSendString("close MySound04", "", 0, 0)
        endt2.Enabled = False

    End Sub
End Class
