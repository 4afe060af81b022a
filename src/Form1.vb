''' <summary>
''' Game form. All state lives in untyped fields, so the arithmetic and comparisons below are
''' late-bound on Object.
''' </summary>
Public Class ぬるぽ叩き
    ''' <summary>
    ''' Ticks since the countdown started; the game ends when this reaches 200.
    ''' </summary>
    Dim t
    ''' <summary>
    ''' Current score. It only grows during a game and is set back to 0 on reset or at the end.
    ''' </summary>
    Dim x
    ''' <summary>
    ''' Lock flags for Button1 to Button9 at indices 1 to 9, where 0 means the button can still
    ''' score. Index 0 is not used.
    ''' </summary>
    Dim b(9)
    Dim i
    ''' <summary>
    ''' Round mode: 0 for normal play, 1 for the Button5 round, 2 for the round on Buttons 2, 7 and
    ''' 9.
    ''' </summary>
    Dim v
    ''' <summary>
    ''' Click counts for Button2, Button7 and Button9 in round 2, at indices 1 to 3.
    ''' </summary>
    Dim o(3)
    Dim j
    Dim y
    ''' <summary>
    ''' Name from the last end-of-game prompt.
    ''' </summary>
    Dim k
    ''' <summary>
    ''' Best score so far, kept across resets.
    ''' </summary>
    Dim h
    '1=だお 2=対ﾛケッ ｽの集｢｢ 
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any click starts the countdown, even a click on a locked button. The timer stays off
        ' until the first click of a game.
        Timer1.Enabled = True
        If b(1) = 0 Then
            x = x + 1
            Label3.Text = x
            Button1.Text = "ガッ"
            b(1) = b(1) + 1
            ' Every round, normal or special, adds exactly 9, so x Mod 9 = 0 means a grid was just
            ' cleared. At 18 only Button5 reopens, at 45 only Buttons 2, 7 and 9 reopen, and at
            ' any other multiple all nine reopen. A round worth anything other than 9 would shift
            ' these triggers.
            If (x Mod 9) = 0 Then
                If x = 2 * 9 Then
                    ' Button5 was already hit in this grid. Reopening it alone with v = 1 sends
                    ' its next clicks to the round path in its own handler.
                    b(5) = 0
                    v = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf x = 5 * 9 Then
                    ' Only these three reopen; the other six stay locked through the round.
                    b(2) = 0
                    b(7) = 0
                    b(9) = 0
                    v = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        b(i) = 0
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
    ''' The handlers for Buttons 2, 7 and 9 add the triple-hit path, Button5 has its own round, and
    ''' all nine repeat the normal block. A change to the 18, 45 or 54 thresholds has to be made in
    ''' each handler.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Enabled = True
        If b(2) = 0 Then
            If v = 2 Then
                x = x + 1
                Label3.Text = x
                ' In this round Buttons 2, 7 and 9 score on every click but lock only on their
                ' third, so the counter never passes 3. Together the three add exactly 9, taking x
                ' from 45 to 54.
                o(1) = o(1) + 1
                If o(1) = 3 Then
                    b(2) = b(2) + 1
                    Button2.Text = "ガッ"
                    ' Only the button locked last sees x = 54, so the grid reopens after the final
                    ' one of the nine clicks, whatever the order of clicks.
                    If x = 6 * 9 Then
                        ' v returns to 0 before the grid reopens, so all nine handlers go back to
                        ' normal scoring.
                        v = 0
                        For i = 1 To 9
                            b(i) = 0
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
                ' Leaving here keeps the normal scoring below from adding a second point for the
                ' same click.
                Exit Sub
            End If
            x = x + 1
            Label3.Text = x
            Button2.Text = "ガッ"
            b(2) = b(2) + 1
            If (x Mod 9) = 0 Then
                If x = 2 * 9 Then
                    b(5) = 0
                    v = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf x = 5 * 9 Then
                    b(2) = 0
                    b(7) = 0
                    b(9) = 0
                    v = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        b(i) = 0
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

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Timer1.Enabled = True
        If b(3) = 0 Then
            x = x + 1
            Label3.Text = x
            Button3.Text = "ガッ"
            b(3) = b(3) + 1
            If (x Mod 9) = 0 Then
                If x = 2 * 9 Then
                    b(5) = 0
                    v = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf x = 5 * 9 Then
                    b(2) = 0
                    b(7) = 0
                    b(9) = 0
                    v = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        b(i) = 0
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

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Timer1.Enabled = True
        If b(4) = 0 Then
            x = x + 1
            Label3.Text = x
            Button4.Text = "ガッ"
            b(4) = b(4) + 1
            If (x Mod 9) = 0 Then
                If x = 2 * 9 Then
                    b(5) = 0
                    v = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf x = 5 * 9 Then
                    b(2) = 0
                    b(7) = 0
                    b(9) = 0
                    v = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        b(i) = 0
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

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Timer1.Enabled = True
        If b(5) = 0 Then
            If v = 1 Then
                x = x + 1
                Label3.Text = x
                ' Button5 is never locked during this round, so every click on it scores. Starting
                ' from 18, it takes nine clicks to reach 27, which ends the round and reopens the
                ' grid. The other eight buttons stay locked until then.
                If x = (3 * 9) Or x = (6 * 9) Then
                    b(5) = b(5) + 1
                    ' v must return to 0 here, or Button5 would keep scoring without ever locking
                    ' in the next grid.
                    v = 0
                    For i = 1 To 9
                        b(i) = 0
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
                x = x + 1
                Label3.Text = x
                Button5.Text = "ガッ"
                b(5) = b(5) + 1
                If (x Mod 9) = 0 Then
                    If x = 2 * 9 Then
                        b(5) = 0
                        v = 1
                        Button5.Text = "（＾ω＾）だお"
                    ElseIf x = 5 * 9 Then
                        b(2) = 0
                        b(7) = 0
                        b(9) = 0
                        v = 2
                        Button2.Text = " 　／■＼　  （´∀｀）"
                        Button7.Text = " 　／■＼　  （´∀｀）"
                        Button9.Text = " 　／■＼　  （´∀｀）"
                    Else
                        For i = 1 To 9
                            b(i) = 0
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

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Timer1.Enabled = True
        If b(6) = 0 Then
            x = x + 1
            Label3.Text = x
            Button6.Text = "ガッ"
            b(6) = b(6) + 1
            If (x Mod 9) = 0 Then
                If x = 2 * 9 Then
                    b(5) = 0
                    v = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf x = 5 * 9 Then
                    b(2) = 0
                    b(7) = 0
                    b(9) = 0
                    v = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        b(i) = 0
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

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Timer1.Enabled = True
        If b(7) = 0 Then
            If v = 2 Then
                x = x + 1
                Label3.Text = x
                o(2) = o(2) + 1
                If o(2) = 3 Then
                    b(7) = b(7) + 1
                    Button7.Text = "ガッ"
                    If x = 6 * 9 Then
                        v = 0
                        For i = 1 To 9
                            b(i) = 0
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
            x = x + 1
            Label3.Text = x
            Button7.Text = "ガッ"
            b(7) = b(7) + 1
            If (x Mod 9) = 0 Then
                If x = 2 * 9 Then
                    b(5) = 0
                    v = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf x = 5 * 9 Then
                    b(2) = 0
                    b(7) = 0
                    b(9) = 0
                    v = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        b(i) = 0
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

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Timer1.Enabled = True
        If b(8) = 0 Then
            x = x + 1
            Label3.Text = x
            Button8.Text = "ガッ"
            b(8) = b(8) + 1
            If (x Mod 9) = 0 Then
                If x = 2 * 9 Then
                    b(5) = 0
                    v = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf x = 5 * 9 Then
                    b(2) = 0
                    b(7) = 0
                    b(9) = 0
                    v = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        b(i) = 0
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

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Timer1.Enabled = True
        If b(9) = 0 Then
            If v = 2 Then
                x = x + 1
                Label3.Text = x
                o(3) = o(3) + 1
                If o(3) = 3 Then
                    b(9) = b(9) + 1
                    Button9.Text = "ガッ"
                    If x = 6 * 9 Then
                        v = 0
                        For i = 1 To 9
                            b(i) = 0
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
            x = x + 1
            Label3.Text = x
            Button9.Text = "ガッ"
            b(9) = b(9) + 1
            If (x Mod 9) = 0 Then
                If x = 2 * 9 Then
                    b(5) = 0
                    v = 1
                    Button5.Text = "（＾ω＾）だお"
                ElseIf x = 5 * 9 Then
                    b(2) = 0
                    b(7) = 0
                    b(9) = 0
                    v = 2
                    Button2.Text = " 　／■＼　  （´∀｀）"
                    Button7.Text = " 　／■＼　  （´∀｀）"
                    Button9.Text = " 　／■＼　  （´∀｀）"
                Else
                    For i = 1 To 9
                        b(i) = 0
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
    ''' The high score in h and Label8 is kept.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        For i = 1 To 9
            b(i) = 0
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
        x = 0
        Label3.Text = x
        Timer1.Enabled = False
        t = 0
        Label5.Text = "200"
        i = 0
        ' Clearing v and o matters when the reset comes during a special round. Otherwise the next
        ' game would start inside that round, or Buttons 2, 7 and 9 would lock after fewer than
        ' three clicks.
        v = 0
        For i = 1 To 3
            o(i) = 0
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Interval is not set, so the Timer default of 100 ms makes the 200 ticks about 20
        ' seconds. Label5 shows the ticks left.
        t = t + 1
        Label5.Text = 200 - t
        ' The end is tested by equality, so the timer is stopped before the modal prompt opens. A
        ' tick that carried t past 200 would never end the game.
        If t = 200 Then
            Timer1.Enabled = False
            ' Ranks are bands of ten from 70 up: below 70, 70 to 79, 80 to 89, 90 to 99, 100 to
            ' 109, and 110 or more. Exactly one band matches any score; for example, 85 gets the
            ' third message.
            If x < (7 * 10) Then
                k = InputBox("あなたのガッは" & x & "ガッですた。　　　　　　　　　　　　　 ランク的には負け犬のウンコです。　　　　　　　　　　　名前を残すなら適当に入力しといて下さい。")
                ' Only a strictly higher score replaces the record, so a tie keeps the earlier
                ' name. Cancelling the prompt gives an empty name, and the score is still
                ' recorded.
                If (x > h) Then
                    Label8.Text = x & "ガッ" & "   Name:" & k
                    h = x
                End If
            End If
            If (x >= (7 * 10)) And (x < (8 * 10)) Then
                k = InputBox("あなたのガッは" & x & "ガッですた。　　　　　　　　　　　　   ランク的には勝ち犬のウンコです。　　　　　　　　　　　とりあえず名前でも入力してください。")
                If (x > h) Then
                    Label8.Text = x & "ガッ" & "   Name:" & k
                    h = x
                End If
            End If
            If (x >= (8 * 10)) And (x < (9 * 10)) Then
                k = InputBox(" あなたのガッは" & x & "ガッですた。　　　　　　　　　　　　  ランク的には凡人のウンコです。　　　　　　　　　　　　一応、名前を入力しておいて下さい。")
                If (x > h) Then
                    Label8.Text = x & "ガッ" & "   Name:" & k
                    h = x
                End If
            End If
            If (x >= (9 * 10)) And (x < (10 * 10)) Then
                k = InputBox(" あなたのガッは" & x & "ガッですた。　　　　　　　　　　　　  ランク的には達人のウンコです。　　　　　　　　　　　 なかなかやりますね。名前を残しては如何ですか？")
                If (x > h) Then
                    Label8.Text = x & "ガッ" & "   Name:" & k
                    h = x
                End If
            End If
            If (x >= (10 * 10)) And (x < (11 * 10)) Then
                k = InputBox(" あなたのガッは" & x & "ガッですた。　　　　　　　　　　　　  ランク的には神のウンコです。　　　　　　　　　　　　   素晴らしい！！ 是非とも名前を教えて下さい！！")
                If (x > h) Then
                    Label8.Text = x & "ガッ" & "   Name:" & k
                    h = x
                End If
            End If
            If (x >= (11 * 10)) Then
                k = InputBox(" あなたのガッは" & x & "ガッですた。　　　　　　　　　　　　  なにこの……………なに？　　　　　　　　　　　　　　   貴方はえーっと…、何という種族なんですか？")
                If (x > h) Then
                    Label8.Text = x & "ガッ" & "   Name:" & k
                    h = x
                End If
            End If
            For i = 1 To 9
                b(i) = 0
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
            ' This is the same reset as Button10. h and Label8 survive, so the best score carries
            ' over to the next game.
            x = 0
            Label3.Text = x
            t = 0
            Label5.Text = "200"
            i = 0
            v = 0
            ' The o counters are cleared only here and in Button10, which is enough because round
            ' 2 starts only at x = 45, once per game.
            For i = 1 To 3
                o(i) = 0
            Next
        End If
    End Sub
End Class
