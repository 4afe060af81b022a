''' <summary>
''' A nine-button hitting game. Each unlocked button scores one point when clicked, shows a hit
''' caption and then locks. Once all nine are hit, the grid reopens. Every click handler enables
''' Timer1, which counts down from 200 on Label5. At zero it asks for a name with a message chosen
''' by score band, keeps a new best in highScore and Label8, and resets the game. All handlers share
''' score, the locked flags, roundMode, tripleHits and the loop counter i. Two special layouts are
''' chosen by score value alone: at 18 only Button5 is open, and at 45 only Buttons 2, 7 and 9 are
''' open.
''' </summary>
Public Class ぬるぽ叩き
    ''' <summary>
    ''' Number of Timer1 ticks in the current game. Label5 shows 200 minus this, and the game ends
    ''' when it equals exactly 200. It goes back to 0 on Button10 and at game end. Like the other
    ''' fields here it has no declared type, so it is Object and its arithmetic is late-bound.
    ''' </summary>
    Dim ticks
    ''' <summary>
    ''' Points in the current game, one per scoring click. It only rises until a reset. Its exact
    ''' values decide what opens next: 18 starts the Button5 round, 45 starts the three-button
    ''' round, and other multiples of 9 reopen the whole grid.
    ''' </summary>
    Dim score
    ''' <summary>
    ''' Lock flags for Buttons 1 to 9, kept at indexes 1 to 9; index 0 is never used. A handler
    ''' scores only while its button's flag is 0, and a hit raises it to 1, so further clicks on a
    ''' hit button score nothing.
    ''' </summary>
    Dim locked(9)
    ''' <summary>
    ''' Loop counter shared by all the reset loops in every handler, instead of a local in each.
    ''' </summary>
    Dim i
    ''' <summary>
    ''' 0 for normal play, 1 while only Button5 is open after score 18, and 2 while only Buttons 2,
    ''' 7 and 9 are open after score 45. Only Button5 reads the value 1, and only Buttons 2, 7 and 9
    ''' read the value 2. The other handlers never need it, because their buttons stay locked
    ''' throughout those rounds.
    ''' </summary>
    Dim roundMode
    ''' <summary>
    ''' Round-2 click counts for Button2, Button7 and Button9, at indexes 1, 2 and 3; index 0 is
    ''' unused.
    ''' </summary>
    Dim tripleHits(3)
    Dim j
    Dim y
    ''' <summary>
    ''' Name typed into the end-of-game prompt. It reaches Label8 only when that game's score beats
    ''' highScore.
    ''' </summary>
    Dim playerName
    ''' <summary>
    ''' Best score since the form opened. Neither Button10 nor the end-of-game reset clears it, so
    ''' each finished game is compared against all earlier ones.
    ''' </summary>
    Dim highScore
    '1=だお 2=対ﾛケッ ｽの集｢｢ 
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Enabled = True
        If locked(1) = 0 Then
            score = score + 1
            Label3.Text = score
            Button1.Text = "ガッ"
            locked(1) = locked(1) + 1
            ' Every round, normal or special, adds exactly 9, so score Mod 9 = 0 means a grid was
            ' just cleared. At 18 only Button5 reopens, at 45 only Buttons 2, 7 and 9 reopen, and at
            ' any other multiple all nine reopen. A round worth anything other than 9 would shift
            ' these triggers.
            If (score Mod 9) = 0 Then
                ' Only the value of score picks the branch, so the order of clicks does not
                ' matter. Whichever hit lands on 18 or 45 opens the special layout.
                If score = 18 Then
                    ' Button5 was already hit in this grid. Reopening it alone with roundMode = 1
                    ' sends its next clicks to the round path in its own handler.
                    locked(5) = 0
                    roundMode = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf score = 45 Then
                    ' Each of the three reopened buttons needs three clicks in round 2, which
                    ' keeps that round worth 9 points.
                    locked(2) = 0
                    locked(7) = 0
                    locked(9) = 0
                    roundMode = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    ' Clears locked(1) to locked(9) and restores every caption, leaving roundMode
                    ' at 0. This is the path for 9, 36, 63, 72 and later multiples. For example,
                    ' the hit that takes score from 35 to 36 reopens all nine buttons here.
                    For i = 1 To 9
                        locked(i) = 0
                        Button1.Text = "（´∀｀）ぬるぽ"
                        Button2.Text = "（´∀｀）ぬるぽ"
                        Button3.Text = "（´∀｀）ぬるぽ"
                        Button4.Text = "（´∀｀）ぬるぽ"
                        Button5.Text = "（´∀｀）ぬるぽ"
                        Button6.Text = "（´∀｀）ぬるぽ"
                        Button7.Text = "（´∀｀）ぬるぽ"
                        Button8.Text = "（´∀｀）ぬるぽ"
                        Button9.Text = "（´∀｀）ぬるぽ"
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles Button2. It plays like Button1 except in round 2, where it needs three clicks before
    ''' it locks. Button7 and Button9 repeat this logic with tripleHits(2) and tripleHits(3).
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Enabled = True
        If locked(2) = 0 Then
            ' This round-2 test sits inside the lock test, so once Button2 has its third hit,
            ' later clicks in the round are ignored.
            If roundMode = 2 Then
                score = score + 1
                Label3.Text = score
                ' In this round Buttons 2, 7 and 9 score on every click but lock only on their
                ' third, so the counter never passes 3. Together the three add exactly 9, taking
                ' score from 45 to 54.
                tripleHits(1) = tripleHits(1) + 1
                If tripleHits(1) = 3 Then
                    locked(2) = locked(2) + 1
                    Button2.Text = "ガッ"
                    ' Only the button locked last sees score = 54, so the grid reopens after the
                    ' final one of the nine clicks, whatever the order of clicks.
                    If score = 54 Then
                        ' roundMode returns to 0 before the grid reopens, so all nine handlers go
                        ' back to normal scoring.
                        roundMode = 0
                        For i = 1 To 9
                            locked(i) = 0
                            Button1.Text = "（´∀｀）ぬるぽ"
                            Button2.Text = "（´∀｀）ぬるぽ"
                            Button3.Text = "（´∀｀）ぬるぽ"
                            Button4.Text = "（´∀｀）ぬるぽ"
                            Button5.Text = "（´∀｀）ぬるぽ"
                            Button6.Text = "（´∀｀）ぬるぽ"
                            Button7.Text = "（´∀｀）ぬるぽ"
                            Button8.Text = "（´∀｀）ぬるぽ"
                            Button9.Text = "（´∀｀）ぬるぽ"
                        Next
                    End If
                End If
                ' Exit Sub keeps round-2 clicks out of the normal path below. That path would lock
                ' Button2 on its first click and run the Mod 9 checks against scores from 46 to
                ' 53.
                Exit Sub
            End If
            ' Outside round 2 this is the same hit-and-check sequence as Button1.
            score = score + 1
            Label3.Text = score
            Button2.Text = "ガッ"
            locked(2) = locked(2) + 1
            If (score Mod 9) = 0 Then
                If score = 18 Then
                    locked(5) = 0
                    roundMode = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf score = 45 Then
                    ' If Button2's own hit takes score from 44 to 45, locked(2) has just become 1
                    ' and is cleared again here. Its hit caption is then replaced by the round-2
                    ' caption.
                    locked(2) = 0
                    locked(7) = 0
                    locked(9) = 0
                    roundMode = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        locked(i) = 0
                        Button1.Text = "（´∀｀）ぬるぽ"
                        Button2.Text = "（´∀｀）ぬるぽ"
                        Button3.Text = "（´∀｀）ぬるぽ"
                        Button4.Text = "（´∀｀）ぬるぽ"
                        Button5.Text = "（´∀｀）ぬるぽ"
                        Button6.Text = "（´∀｀）ぬるぽ"
                        Button7.Text = "（´∀｀）ぬるぽ"
                        Button8.Text = "（´∀｀）ぬるぽ"
                        Button9.Text = "（´∀｀）ぬるぽ"
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles Button3 with the same normal-hit and round-setup logic as Button1.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Timer1.Enabled = True
        If locked(3) = 0 Then
            score = score + 1
            Label3.Text = score
            Button3.Text = "ガッ"
            locked(3) = locked(3) + 1
            If (score Mod 9) = 0 Then
                If score = 18 Then
                    ' Button3 stays locked after 18 because only Button5 is reopened, so its next
                    ' score needs the full reset at 27.
                    locked(5) = 0
                    roundMode = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf score = 45 Then
                    locked(2) = 0
                    locked(7) = 0
                    locked(9) = 0
                    roundMode = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        locked(i) = 0
                        Button1.Text = "（´∀｀）ぬるぽ"
                        Button2.Text = "（´∀｀）ぬるぽ"
                        Button3.Text = "（´∀｀）ぬるぽ"
                        Button4.Text = "（´∀｀）ぬるぽ"
                        Button5.Text = "（´∀｀）ぬるぽ"
                        Button6.Text = "（´∀｀）ぬるぽ"
                        Button7.Text = "（´∀｀）ぬるぽ"
                        Button8.Text = "（´∀｀）ぬるぽ"
                        Button9.Text = "（´∀｀）ぬるぽ"
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles Button4 with the same logic as Button1.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Timer1.Enabled = True
        If locked(4) = 0 Then
            score = score + 1
            Label3.Text = score
            Button4.Text = "ガッ"
            locked(4) = locked(4) + 1
            If (score Mod 9) = 0 Then
                If score = 18 Then
                    locked(5) = 0
                    roundMode = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf score = 45 Then
                    locked(2) = 0
                    locked(7) = 0
                    locked(9) = 0
                    roundMode = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    ' Reached when Button4's hit completes a grid at any multiple of 9 other than
                    ' 18 or 45.
                    For i = 1 To 9
                        locked(i) = 0
                        Button1.Text = "（´∀｀）ぬるぽ"
                        Button2.Text = "（´∀｀）ぬるぽ"
                        Button3.Text = "（´∀｀）ぬるぽ"
                        Button4.Text = "（´∀｀）ぬるぽ"
                        Button5.Text = "（´∀｀）ぬるぽ"
                        Button6.Text = "（´∀｀）ぬるぽ"
                        Button7.Text = "（´∀｀）ぬるぽ"
                        Button8.Text = "（´∀｀）ぬるぽ"
                        Button9.Text = "（´∀｀）ぬるぽ"
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles Button5. In round 1 it scores on every click without locking; otherwise it behaves
    ''' like Button1.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Timer1.Enabled = True
        If locked(5) = 0 Then
            ' The round-1 path is reached only while locked(5) is 0, which holds for the whole
            ' round because nothing sets it to 1 until the round ends.
            If roundMode = 1 Then
                score = score + 1
                Label3.Text = score
                ' Round 1 starts at 18, so the ninth Button5 click brings score to 27 and ends the
                ' round. Clicks that give 19 to 26 score but leave Button5 open with its round-1
                ' caption.
                If score = 27 Or score = 54 Then
                    locked(5) = locked(5) + 1
                    ' roundMode must return to 0 here, or Button5 would keep scoring without ever
                    ' locking in the next grid.
                    roundMode = 0
                    ' Reopening all nine buttons at 27 returns to normal play, so the next grid
                    ' runs from 27 to 36.
                    For i = 1 To 9
                        locked(i) = 0
                        Button1.Text = "（´∀｀）ぬるぽ"
                        Button2.Text = "（´∀｀）ぬるぽ"
                        Button3.Text = "（´∀｀）ぬるぽ"
                        Button4.Text = "（´∀｀）ぬるぽ"
                        Button5.Text = "（´∀｀）ぬるぽ"
                        Button6.Text = "（´∀｀）ぬるぽ"
                        Button7.Text = "（´∀｀）ぬるぽ"
                        Button8.Text = "（´∀｀）ぬるぽ"
                        Button9.Text = "（´∀｀）ぬるぽ"
                    Next
                End If

            Else
                score = score + 1
                Label3.Text = score
                Button5.Text = "ガッ"
                locked(5) = locked(5) + 1
                If (score Mod 9) = 0 Then
                    If score = 18 Then
                        ' If Button5's own hit brings score to 18, it is unlocked again at once.
                        ' Its next click then takes the round-1 path above.
                        locked(5) = 0
                        roundMode = 1
                        Button5.Text = "（＾ω＾）だお"
                    ElseIf score = 45 Then
                        locked(2) = 0
                        locked(7) = 0
                        locked(9) = 0
                        roundMode = 2
                        Button2.Text = " 　／■＼　  （´∀｀）"
                        Button7.Text = " 　／■＼　  （´∀｀）"
                        Button9.Text = " 　／■＼　  （´∀｀）"
                    Else
                        For i = 1 To 9
                            locked(i) = 0
                            Button1.Text = "（´∀｀）ぬるぽ"
                            Button2.Text = "（´∀｀）ぬるぽ"
                            Button3.Text = "（´∀｀）ぬるぽ"
                            Button4.Text = "（´∀｀）ぬるぽ"
                            Button5.Text = "（´∀｀）ぬるぽ"
                            Button6.Text = "（´∀｀）ぬるぽ"
                            Button7.Text = "（´∀｀）ぬるぽ"
                            Button8.Text = "（´∀｀）ぬるぽ"
                            Button9.Text = "（´∀｀）ぬるぽ"
                        Next
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles Button6 with the same logic as Button1.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Timer1.Enabled = True
        If locked(6) = 0 Then
            score = score + 1
            Label3.Text = score
            Button6.Text = "ガッ"
            locked(6) = locked(6) + 1
            If (score Mod 9) = 0 Then
                If score = 18 Then
                    locked(5) = 0
                    roundMode = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf score = 45 Then
                    ' At 45 Button6 stays locked, because only Buttons 2, 7 and 9 reopen for round
                    ' 2.
                    locked(2) = 0
                    locked(7) = 0
                    locked(9) = 0
                    roundMode = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        locked(i) = 0
                        Button1.Text = "（´∀｀）ぬるぽ"
                        Button2.Text = "（´∀｀）ぬるぽ"
                        Button3.Text = "（´∀｀）ぬるぽ"
                        Button4.Text = "（´∀｀）ぬるぽ"
                        Button5.Text = "（´∀｀）ぬるぽ"
                        Button6.Text = "（´∀｀）ぬるぽ"
                        Button7.Text = "（´∀｀）ぬるぽ"
                        Button8.Text = "（´∀｀）ぬるぽ"
                        Button9.Text = "（´∀｀）ぬるぽ"
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles Button7, mirroring Button2 with tripleHits(2) as its round-2 counter.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Timer1.Enabled = True
        If locked(7) = 0 Then
            If roundMode = 2 Then
                score = score + 1
                Label3.Text = score
                tripleHits(2) = tripleHits(2) + 1
                ' Button7 locks on its third round-2 click. For example, clicks that give 46, 50
                ' and 51 lock it at 51, which is not 54, so the grid stays as it is.
                If tripleHits(2) = 3 Then
                    locked(7) = locked(7) + 1
                    Button7.Text = "ガッ"
                    If score = 54 Then
                        roundMode = 0
                        For i = 1 To 9
                            locked(i) = 0
                            Button1.Text = "（´∀｀）ぬるぽ"
                            Button2.Text = "（´∀｀）ぬるぽ"
                            Button3.Text = "（´∀｀）ぬるぽ"
                            Button4.Text = "（´∀｀）ぬるぽ"
                            Button5.Text = "（´∀｀）ぬるぽ"
                            Button6.Text = "（´∀｀）ぬるぽ"
                            Button7.Text = "（´∀｀）ぬるぽ"
                            Button8.Text = "（´∀｀）ぬるぽ"
                            Button9.Text = "（´∀｀）ぬるぽ"
                        Next
                    End If
                End If
                ' Leaving here keeps a round-2 click from also running the normal hit path below.
                Exit Sub
            End If
            score = score + 1
            Label3.Text = score
            Button7.Text = "ガッ"
            locked(7) = locked(7) + 1
            If (score Mod 9) = 0 Then
                If score = 18 Then
                    locked(5) = 0
                    roundMode = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf score = 45 Then
                    locked(2) = 0
                    locked(7) = 0
                    locked(9) = 0
                    roundMode = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        locked(i) = 0
                        Button1.Text = "（´∀｀）ぬるぽ"
                        Button2.Text = "（´∀｀）ぬるぽ"
                        Button3.Text = "（´∀｀）ぬるぽ"
                        Button4.Text = "（´∀｀）ぬるぽ"
                        Button5.Text = "（´∀｀）ぬるぽ"
                        Button6.Text = "（´∀｀）ぬるぽ"
                        Button7.Text = "（´∀｀）ぬるぽ"
                        Button8.Text = "（´∀｀）ぬるぽ"
                        Button9.Text = "（´∀｀）ぬるぽ"
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles Button8 with the same logic as Button1.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Timer1.Enabled = True
        If locked(8) = 0 Then
            score = score + 1
            Label3.Text = score
            Button8.Text = "ガッ"
            locked(8) = locked(8) + 1
            ' Every scoring hit is tested here, so the handler whose click completes the grid
            ' performs the reset.
            If (score Mod 9) = 0 Then
                If score = 18 Then
                    locked(5) = 0
                    roundMode = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf score = 45 Then
                    locked(2) = 0
                    locked(7) = 0
                    locked(9) = 0
                    roundMode = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        locked(i) = 0
                        Button1.Text = "（´∀｀）ぬるぽ"
                        Button2.Text = "（´∀｀）ぬるぽ"
                        Button3.Text = "（´∀｀）ぬるぽ"
                        Button4.Text = "（´∀｀）ぬるぽ"
                        Button5.Text = "（´∀｀）ぬるぽ"
                        Button6.Text = "（´∀｀）ぬるぽ"
                        Button7.Text = "（´∀｀）ぬるぽ"
                        Button8.Text = "（´∀｀）ぬるぽ"
                        Button9.Text = "（´∀｀）ぬるぽ"
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles Button9, mirroring Button2 with tripleHits(3) as its round-2 counter.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Timer1.Enabled = True
        If locked(9) = 0 Then
            If roundMode = 2 Then
                score = score + 1
                Label3.Text = score
                tripleHits(3) = tripleHits(3) + 1
                If tripleHits(3) = 3 Then
                    locked(9) = locked(9) + 1
                    Button9.Text = "ガッ"
                    ' Score reaches 54 only on the ninth round-2 click. If Button9 gets that
                    ' click, it is the last of the three buttons to lock, and it reopens the grid.
                    If score = 54 Then
                        roundMode = 0
                        For i = 1 To 9
                            locked(i) = 0
                            Button1.Text = "（´∀｀）ぬるぽ"
                            Button2.Text = "（´∀｀）ぬるぽ"
                            Button3.Text = "（´∀｀）ぬるぽ"
                            Button4.Text = "（´∀｀）ぬるぽ"
                            Button5.Text = "（´∀｀）ぬるぽ"
                            Button6.Text = "（´∀｀）ぬるぽ"
                            Button7.Text = "（´∀｀）ぬるぽ"
                            Button8.Text = "（´∀｀）ぬるぽ"
                            Button9.Text = "（´∀｀）ぬるぽ"
                        Next
                    End If
                End If
                Exit Sub
            End If
            ' Outside round 2 Button9 takes the same normal path as Button1.
            score = score + 1
            Label3.Text = score
            Button9.Text = "ガッ"
            locked(9) = locked(9) + 1
            If (score Mod 9) = 0 Then
                If score = 18 Then
                    locked(5) = 0
                    roundMode = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf score = 45 Then
                    locked(2) = 0
                    locked(7) = 0
                    locked(9) = 0
                    roundMode = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        locked(i) = 0
                        Button1.Text = "（´∀｀）ぬるぽ"
                        Button2.Text = "（´∀｀）ぬるぽ"
                        Button3.Text = "（´∀｀）ぬるぽ"
                        Button4.Text = "（´∀｀）ぬるぽ"
                        Button5.Text = "（´∀｀）ぬるぽ"
                        Button6.Text = "（´∀｀）ぬるぽ"
                        Button7.Text = "（´∀｀）ぬるぽ"
                        Button8.Text = "（´∀｀）ぬるぽ"
                        Button9.Text = "（´∀｀）ぬるぽ"
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets a game in progress: grid, score, countdown, round mode and the triple-hit counters.
    ''' The high score in highScore and Label8 is kept.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Clears every lock and caption, even mid-round, so Button10 can run at any point in a
        ' game.
        For i = 1 To 9
            locked(i) = 0
            Button1.Text = "（´∀｀）ぬるぽ"
            Button2.Text = "（´∀｀）ぬるぽ"
            Button3.Text = "（´∀｀）ぬるぽ"
            Button4.Text = "（´∀｀）ぬるぽ"
            Button5.Text = "（´∀｀）ぬるぽ"
            Button6.Text = "（´∀｀）ぬるぽ"
            Button7.Text = "（´∀｀）ぬるぽ"
            Button8.Text = "（´∀｀）ぬるぽ"
            Button9.Text = "（´∀｀）ぬるぽ"
        Next
        score = 0
        Label3.Text = score
        ' With Timer1 off and ticks at 0, the countdown stays at 200 until the next grid click
        ' enables the timer again.
        Timer1.Enabled = False
        ticks = 0
        Label5.Text = "200"
        i = 0
        ' Clearing roundMode and tripleHits matters when the reset comes during a special round.
        ' Otherwise the next game would start inside that round, or Buttons 2, 7 and 9 would lock
        ' after fewer than three clicks.
        roundMode = 0
        For i = 1 To 3
            tripleHits(i) = 0
        Next
    End Sub

    ''' <summary>
    ''' Advances the countdown once per tick and ends the game when ticks reaches 200. The first
    ''' tick shows 199 on Label5 and the two-hundredth shows 0.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ticks = ticks + 1
        Label5.Text = 200 - ticks
        ' The end is tested by equality, so the timer is stopped before the modal prompt opens. A
        ' tick that carried ticks past 200 would never end the game.
        If ticks = 200 Then
            Timer1.Enabled = False
            ' The six bands are below 70, 70 to 79, 80 to 89, 90 to 99, 100 to 109, and 110 or
            ' more. They do not overlap and together cover every score, so exactly one prompt
            ' opens per game end. A score of 85, for example, gets only the third prompt.
            If score < 70 Then
                playerName = InputBox("あなたのガッは" & score & "ガッですた。　　　　　　　　　　　　　 ランク的には負け犬のウンコです。　　　　　　　　　　　名前を残すなら適当に入力しといて下さい。")
                ' The test is strict, so a score that only equals highScore keeps the earlier name
                ' in Label8. Label8 shows the score, the hit word and the name typed.
                If (score > highScore) Then
                    Label8.Text = score & "ガッ" & "   Name:" & playerName
                    highScore = score
                End If
            End If
            If (score >= 70) And (score < 80) Then
                playerName = InputBox("あなたのガッは" & score & "ガッですた。　　　　　　　　　　　　   ランク的には勝ち犬のウンコです。　　　　　　　　　　　とりあえず名前でも入力してください。")
                If (score > highScore) Then
                    Label8.Text = score & "ガッ" & "   Name:" & playerName
                    highScore = score
                End If
            End If
            If (score >= 80) And (score < 90) Then
                playerName = InputBox(" あなたのガッは" & score & "ガッですた。　　　　　　　　　　　　  ランク的には凡人のウンコです。　　　　　　　　　　　　一応、名前を入力しておいて下さい。")
                If (score > highScore) Then
                    Label8.Text = score & "ガッ" & "   Name:" & playerName
                    highScore = score
                End If
            End If
            If (score >= 90) And (score < 100) Then
                playerName = InputBox(" あなたのガッは" & score & "ガッですた。　　　　　　　　　　　　  ランク的には達人のウンコです。　　　　　　　　　　　 なかなかやりますね。名前を残しては如何ですか？")
                If (score > highScore) Then
                    Label8.Text = score & "ガッ" & "   Name:" & playerName
                    highScore = score
                End If
            End If
            If (score >= 100) And (score < 110) Then
                playerName = InputBox(" あなたのガッは" & score & "ガッですた。　　　　　　　　　　　　  ランク的には神のウンコです。　　　　　　　　　　　　   素晴らしい！！ 是非とも名前を教えて下さい！！")
                If (score > highScore) Then
                    Label8.Text = score & "ガッ" & "   Name:" & playerName
                    highScore = score
                End If
            End If
            If (score >= 110) Then
                playerName = InputBox(" あなたのガッは" & score & "ガッですた。　　　　　　　　　　　　  なにこの……………なに？　　　　　　　　　　　　　　   貴方はえーっと…、何という種族なんですか？")
                If (score > highScore) Then
                    Label8.Text = score & "ガッ" & "   Name:" & playerName
                    highScore = score
                End If
            End If
            ' The grid reset comes after the modal prompt closes, so the final captions stay on
            ' screen while the name is typed.
            For i = 1 To 9
                locked(i) = 0
                Button1.Text = "（´∀｀）ぬるぽ"
                Button2.Text = "（´∀｀）ぬるぽ"
                Button3.Text = "（´∀｀）ぬるぽ"
                Button4.Text = "（´∀｀）ぬるぽ"
                Button5.Text = "（´∀｀）ぬるぽ"
                Button6.Text = "（´∀｀）ぬるぽ"
                Button7.Text = "（´∀｀）ぬるぽ"
                Button8.Text = "（´∀｀）ぬるぽ"
                Button9.Text = "（´∀｀）ぬるぽ"
            Next
            ' This is the same reset as Button10. highScore and Label8 survive, so the best score
            ' carries over to the next game.
            score = 0
            Label3.Text = score
            ' Timer1 stays disabled after this, so the next game's countdown starts only when a
            ' grid button is clicked.
            ticks = 0
            Label5.Text = "200"
            i = 0
            roundMode = 0
            ' The tripleHits counters are cleared only here and in Button10, which is enough because
            ' round 2 starts only at score = 45, once per game.
            For i = 1 To 3
                tripleHits(i) = 0
            Next
        End If
    End Sub
End Class
