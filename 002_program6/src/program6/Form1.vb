Namespace program6
Public Class Form1
    ''' <summary>
    ''' Student number with all spaces removed; used only for the security code.
    ''' </summary>
    Dim sn As String = ""
    ''' <summary>
    ''' Program number for the current round; display_program and the grading both switch on it.
    ''' </summary>
    Dim np As Integer
    Dim nt As Integer = 0

    ''' <summary>
    ''' Programs ended so far, whether by Confirm, timeout or a second wrong click.
    ''' </summary>
    Dim attempts As Double
    Dim attemptsMax As Integer = 5
    ''' <summary>
    ''' Raised only by a correct Confirm.
    ''' </summary>
    Dim numCorrect As Double = 0

    Dim newLocX As Integer = 100
    Dim newLocY As Integer = 100

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The limit of 5 stated in this text is separate from attemptsMax, so both must be
        ' changed together.
        txtInstr.Text = "This tool will randomly display a test program. Each program contains ONE and only ONE mistake. You are required to identify the mistake and correct it." & vbCrLf & vbCrLf &
                         "Click on a textbox to enable it and apply a change in it. If you click the incorrect textbox, you will be allowed one more attempt to identify the correct textbox and apply the change in it." & vbCrLf & vbCrLf &
                         "Once you are sure you have entered the correct answer, click the ‘Confirm’ button. If the answer is incorrect, you will be given another test program to try. However, you will only be allowed a maximum of 5 separate attempts. If the answer is right, your score will be printed out and the program will quit."
    End Sub

    ''' <summary>
    ''' Runs both for the first entry and for each Next Program. It resets nt, the read-only state
    ''' and the 5:00 countdown per program, while attempts and numCorrect carry over.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim g As New Random
        'Pick up a random number from 1 to 8
        np = g.Next(1, 9)

        Label14.Text = "A TV set is purchased with a loan of $563 to be paid off with monthly payment of $116. After monthly " &
                       "payment, the interest rate is 10 percent (0.1) per month. Calculate the amount of last bill. "

        'show the program screen and hide other screens
        Label11.Visible = True

        TextBox1.Visible = True
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        TextBox5.Visible = True
        TextBox6.Visible = True
        ' Hides the previous program's result line.
        TextBox8.Visible = False

        ' Reset all six boxes to read-only so a box left editable in the previous program cannot
        ' be typed into before it is clicked.
        TextBox1.ReadOnly = True
        TextBox2.ReadOnly = True
        TextBox3.ReadOnly = True
        TextBox4.ReadOnly = True
        TextBox6.ReadOnly = True
        TextBox5.ReadOnly = True

        'trim user input for cheat-case
        sn = trim_input(txtStntNum.Text)

        'hide initial info screen
        txtInstr.Visible = False
        lblStntNum.Visible = False
        txtStntNum.Visible = False

        'show confirm button and initiate variables
        Button2.Visible = True
        Button2.Text = "Confirm"
        newLocX = Button2.Location.X
        newLocY = Button2.Location.Y
        Button1.Visible = False
        ' nt drives the one-hint rule per program, so it must start at zero each time.
        nt = 0

        'display the program
        display_program()

        'initiate countdown
        Timer1.Enabled = True
        Label17.Visible = True
        Label17.Text = "5:00"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim txt1 As String = ""

        'stop the countdown
        Timer1.Enabled = False

        ' Button2 serves as both Confirm and Quit Now, and its caption is the only state telling
        ' the two apart.
        If Button2.Text = "Quit Now" Then
            ' With no attempt used yet, the quiz ends without a score. This also keeps
            ' display_fnl_score from dividing by zero.
            If attempts > 0 Then
                'another safeguard to display final results
                display_fnl_score()
                MsgBox("Make sure you save your results using 'Prnt Scrn' on the keyboard. Then hit 'OK'.", MsgBoxStyle.OkOnly, "Warning!")
                End
            Else
                End
            End If
        Else
            'increment number of attempts
            attempts = attempts + 1
            TextBox1.ReadOnly = True
            TextBox2.ReadOnly = True
            TextBox3.ReadOnly = True
            TextBox4.ReadOnly = True
            TextBox6.ReadOnly = True
            TextBox8.Visible = True

            'change the 'Confirm' button to 'Next Program'
            If attempts < attemptsMax Then
                Button1.Visible = True
                Button1.Text = "Next Program"
            End If

            'change the button to 'Quit Now'
            Button2.Text = "Quit Now"

            ' The boxes are only hidden; the grading below still reads their Text.
            screen_disappear()

            ' Each case number must match the program with the same number in display_program. A
            ' case checks only the box holding that program's mistake, so edits to other boxes
            ' have no effect on the result.
            Select Case np
                Case 1
                    'if num = 1 then error is in line 6
                    txt1 = trim_input(TextBox6.Text.ToLower())

                    If txt1 = ");" Then
                        numCorrect += 1
                        TextBox8.Text = "CORRECT. "
                        ' Hiding Next Program leaves only Quit Now, which shows the score and
                        ' ends. A correct answer therefore finishes the quiz even with attempts
                        ' left.
                        Button1.Visible = False
                    Else
                        TextBox8.Text = "INCORRECT. " & attempts & " out of " & attemptsMax & " attempts over. "
                    End If
                Case 2
                    'if num = 2 then error is in line 1
                    txt1 = trim_input(TextBox1.Text.ToLower())

                    If txt1 = "result=563;" Then
                        numCorrect += 1
                        TextBox8.Text = "CORRECT. "
                        Button1.Visible = False
                    Else
                        TextBox8.Text = "INCORRECT. " & attempts & " out of " & attemptsMax & " attempts over. "
                    End If
                Case 3
                    'if num = 3 then error is in line 5
                    txt1 = trim_input(TextBox5.Text.ToLower())

                    ' Cases 3, 4, 8 and 9 accept the same list of spellings of multiplying by 1.1.
                    ' Any other form, such as "*1.10", is graded incorrect, so keep the four lists
                    ' identical.
                    If txt1 = "*1.1" Or txt1 = "*110.0/100" Or txt1 = "*(1+0.1)" Or
                        txt1 = "*(1+.1)" Or txt1 = "*(.1+1)" Or txt1 = "*(0.1+1)" Or
                        txt1 = "*110.0/100.0" Or txt1 = "*110/100.0" Then
                        numCorrect += 1
                        TextBox8.Text = "CORRECT. "
                        Button1.Visible = False
                    Else
                        TextBox8.Text = "INCORRECT. " & attempts & " out of " & attemptsMax & " attempts over. "
                    End If
                Case 4
                    'if num = 4 then error is in line 5
                    txt1 = trim_input(TextBox5.Text.ToLower())

                    If txt1 = "*1.1" Or txt1 = "*110.0/100" Or txt1 = "*(1+0.1)" Or
                        txt1 = "*(1+.1)" Or txt1 = "*(.1+1)" Or txt1 = "*(0.1+1)" Or
                        txt1 = "*110.0/100.0" Or txt1 = "*110/100.0" Then
                        numCorrect += 1
                        TextBox8.Text = "CORRECT. "
                        Button1.Visible = False
                    Else
                        TextBox8.Text = "INCORRECT. " & attempts & " out of " & attemptsMax & " attempts over. "
                    End If
                Case 5
                    'if num = 5 then error is in line 2
                    txt1 = trim_input(TextBox2.Text.ToLower())

                    If txt1 = "result>116;" Then
                        numCorrect += 1
                        TextBox8.Text = "CORRECT. "
                        Button1.Visible = False
                    Else
                        TextBox8.Text = "INCORRECT. " & attempts & " out of " & attemptsMax & " attempts over. "
                    End If
                Case 6
                    'if num = 6 then error is in line 4
                    txt1 = trim_input(TextBox4.Text.ToLower())

                    If txt1 = "(result-116)" Then
                        numCorrect += 1
                        TextBox8.Text = "CORRECT. "
                        Button1.Visible = False
                    Else
                        TextBox8.Text = "INCORRECT. " & attempts & " out of " & attemptsMax & " attempts over. "
                    End If
                Case 7
                    'if num = 7 then error is in line 3
                    txt1 = trim_input(TextBox3.Text.ToLower())

                    If txt1 = "result=" Then
                        numCorrect += 1
                        TextBox8.Text = "CORRECT. "
                        Button1.Visible = False
                    Else
                        TextBox8.Text = "INCORRECT. " & attempts & " out of " & attemptsMax & " attempts over. "
                    End If
                Case 8
                    'if num = 8 then error is in line 5
                    txt1 = trim_input(TextBox5.Text.ToLower())

                    If txt1 = "*1.1" Or txt1 = "*110.0/100" Or txt1 = "*(1+0.1)" Or
                        txt1 = "*(1+.1)" Or txt1 = "*(.1+1)" Or txt1 = "*(0.1+1)" Or
                        txt1 = "*110.0/100.0" Or txt1 = "*110/100.0" Then

                        numCorrect += 1
                        TextBox8.Text = "CORRECT. "
                        Button1.Visible = False
                    Else
                        TextBox8.Text = "INCORRECT. " & attempts & " out of " & attemptsMax & " attempts over. "
                    End If
                Case 9
                    'if num = 9 then error is in line 5

                    txt1 = trim_input(TextBox5.Text.ToLower())

                    If txt1 = "*1.1" Or txt1 = "*110.0/100" Or txt1 = "*(1+0.1)" Or
                        txt1 = "*(1+.1)" Or txt1 = "*(.1+1)" Or txt1 = "*(0.1+1)" Or
                        txt1 = "*110.0/100.0" Or txt1 = "*110/100.0" Then

                        numCorrect += 1
                        TextBox8.Text = "CORRECT. "
                        Button1.Visible = False
                    Else
                        TextBox8.Text = "INCORRECT. " & attempts & " out of " & attemptsMax & " attempts over. "
                    End If
            End Select

            'final score to be shown after the allowed number of attempts is over, once this
            'last answer is graded
            If attempts >= attemptsMax Then
                display_fnl_score()
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim c_tot As Integer = Label17.Text.Length
        ' The label is read back as "M:SS". Seconds are always the last two characters, which is
        ' why values under 10 are padded with a zero below.
        Dim c_sek As Integer = CInt(Label17.Text.Substring(c_tot - 2, 2))
        ' Only the first character is read as minutes, so the countdown must start at a
        ' single-digit minute; "5:00" does.
        Dim c_min As Integer = CInt(Label17.Text.Substring(0, 1))

        ' Adding 59 and taking Mod 60 steps back one second with wrap-around: 37 becomes 36 and 00
        ' becomes 59. Only a wrap to 59 borrows a minute.
        c_sek = (c_sek + 59) Mod 60

        If c_sek = 59 Then
            c_min = c_min - 1
        End If

        'Time has expired
        If c_min < 0 Then
            Timer1.Enabled = False

            ' A timeout counts as a used attempt like a wrong answer, and numCorrect is left
            ' unchanged.
            attempts += 1
            If attempts < attemptsMax Then
                Button1.Visible = True
                Button1.Text = "Next Program"
                TextBox8.Visible = True
                TextBox8.Text = "SORRY. Time is up."
            Else
                'show the final score
                display_fnl_score()
            End If

            'change the button to 'Quit Now'
            Button2.Text = "Quit Now"
            screen_disappear()

        Else
            'Time is being reduced
            If c_sek < 10 Then
                ' Padding keeps the seconds at two digits, e.g. 4:05 rather than 4:5, so the next
                ' tick's two-character read stays valid.
                Label17.Text = CStr(c_min) & ":" & "0" & CStr(c_sek)
            Else
                Label17.Text = CStr(c_min) & ":" & CStr(c_sek)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes every space character, not only those at the ends, so "result = 563;" and
    ''' "result=563 ;" both become "result=563;". Callers lower-case first, so grading ignores case
    ''' and spacing but not punctuation. An empty box returns an empty string, which matches no
    ''' answer.
    ''' </summary>
    Public Function trim_input(ByVal str As String) As String
        Dim strNew As String = ""
        Dim chrMid As String = ""
        str = str.Trim

        For Counter = 0 To str.Length - 1
            chrMid = str.Substring(Counter, 1)
            If chrMid <> " " Then
                strNew = strNew & chrMid
            End If
        Next

        Return strNew
    End Function

    Private Sub display_fnl_score()
        ' Label left-aligned in 17 characters, value right-aligned in 6. The columns line up only
        ' because ListBox1 uses the monospaced Courier New font.
        Dim strFmt As String = "{0,-17}{1,6}"

        Label16.Visible = True
        ListBox1.Visible = True
        ListBox1.Items.Clear()
        ListBox1.Items.Add(String.Format(strFmt, "Total Attempts: ", attempts))
        ListBox1.Items.Add(String.Format(strFmt, "Number Correct: ", numCorrect))
        ListBox1.Items.Add("")
        ' CInt rounds the percentage: 2 correct out of 3 attempts gives 66.67, shown as 67/100.
        ' Every caller either increments attempts first or checks attempts > 0, so the divisor is
        ' at least 1.
        ListBox1.Items.Add(String.Format(strFmt, "FINAL SCORE: ", CInt(numCorrect / attempts * 100) & "/100"))
        'final score security validator - last digit of 2 x student number, displayed as a string
        ListBox1.Items.Add(String.Format(strFmt, "SECURITY CODE: ", CStr(2 * Val(sn) Mod 10)))
    End Sub

    ''' <summary>
    ''' Hides only the program boxes and the "for (" label; the countdown label, result line and
    ''' buttons stay as they are.
    ''' </summary>
    Private Sub screen_disappear()
        TextBox1.Visible = False
        TextBox2.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox5.Visible = False
        TextBox6.Visible = False
        Label11.Visible = False
    End Sub


    ''' <summary>
    ''' Six fragments placed after the fixed "for (" label form one loop header with a single
    ''' planted mistake. Each case's corrected box must equal the grading string in Button2_Click
    ''' after lower-casing and space removal, e.g. "result = 563," fixed to "result = 563;" becomes
    ''' "result=563;".
    ''' </summary>
    Private Sub display_program()
        Select Case np
            Case Is = 1
                'if num = 1 then error is in line 6
                TextBox1.Text = "result = 563;"
                TextBox2.Text = "result > 116;"
                TextBox3.Text = "result ="
                TextBox4.Text = "(result - 116)"
                TextBox5.Text = "* 1.1"
                TextBox6.Text = ")"

            Case Is = 2
                'if num = 2 then error is in line 1
                TextBox1.Text = "result = 563,"
                TextBox2.Text = "result > 116;"
                TextBox3.Text = "result ="
                TextBox4.Text = "(result - 116)"
                TextBox5.Text = "* 1.1"
                TextBox6.Text = ");"
            Case Is = 3
                'if num = 3 then error is in line 5
                TextBox1.Text = "result = 563;"
                TextBox2.Text = "result > 116;"
                TextBox3.Text = "result ="
                TextBox4.Text = "(result - 116)"
                TextBox5.Text = "* 0.1"
                TextBox6.Text = ");"
            Case Is = 4
                'if num = 4 then error is in line 5
                TextBox1.Text = "result = 563;"
                TextBox2.Text = "result > 116;"
                TextBox3.Text = "result ="
                TextBox4.Text = "(result - 116)"
                TextBox5.Text = "*1.1;"
                TextBox6.Text = ");"
            Case Is = 5
                'if num = 5 then error is in line 2
                TextBox1.Text = "result = 563;"
                TextBox2.Text = "result > 116,"
                TextBox3.Text = "result ="
                TextBox4.Text = "(result - 116)"
                TextBox5.Text = "* 1.1"
                TextBox6.Text = ");"
            Case Is = 6
                'if num = 6 then error is in line 4
                TextBox1.Text = "result = 563;"
                TextBox2.Text = "result > 116;"
                TextBox3.Text = "result ="
                TextBox4.Text = "     result "
                TextBox5.Text = "* 1.1"
                TextBox6.Text = ");"
            Case Is = 7
                'if num = 7 then error is in line 3
                TextBox1.Text = "result = 563;"
                TextBox2.Text = "result > 116;"
                TextBox3.Text = "result+="
                TextBox4.Text = "(result - 116)"
                TextBox5.Text = "* 1.1"
                TextBox6.Text = ");"
            Case Is = 8
                'if num = 8 then error is in line 5
                TextBox1.Text = "result = 563;"
                TextBox2.Text = "result > 116;"
                TextBox3.Text = "result ="
                TextBox4.Text = "(result - 116)"
                TextBox5.Text = "*10.0%"
                TextBox6.Text = ");"
            Case Is = 9
                'if num = 9 then error is in line 5
                TextBox1.Text = "result = 563;"
                TextBox2.Text = "result > 116;"
                TextBox3.Text = "result ="
                TextBox4.Text = "(result - 116)"
                TextBox5.Text = "+ 110.0/100"
                TextBox6.Text = ");"
        End Select

    End Sub


    ''' <summary>
    ''' Leaving the box locks it again. Text typed so far stays in it and is what gets graded.
    ''' </summary>
    Private Sub TextBox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Leave
        TextBox1.ReadOnly = True
    End Sub

    Private Sub TextBox2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.Leave
        TextBox2.ReadOnly = True
    End Sub

    Private Sub TextBox3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.Leave
        TextBox3.ReadOnly = True
    End Sub

    Private Sub TextBox4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.Leave
        TextBox4.ReadOnly = True
    End Sub

    Private Sub TextBox5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.Leave
        TextBox5.ReadOnly = True
    End Sub

    Private Sub TextBox6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.Leave
        TextBox6.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Clicking makes the box editable even when it is the wrong one. nt counts every click, right
    ''' or wrong. A first wrong click with nt at 0 gives a hint, and any wrong click once nt is 1 or
    ''' more ends this program as a used attempt. A click on the right box followed by one wrong
    ''' click also ends it.
    ''' </summary>
    Private Sub TextBox1_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.MouseClick
        TextBox1.ReadOnly = False
        'if num = 2 then error is in line 1
        Select Case np
            Case 2
                'corrct textbox selected
                nt += 1
            Case Else
                'wrong textbox selected. Code will choose as many hints as the number of tries specified
                Select Case nt
                    Case Is = 0
                        'give hint - try this program again
                        MsgBox("This isn't where the error is. You still have 1 more chance.", MsgBoxStyle.OkOnly, "Hint")
                        nt += 1
                    Case Else
                        'kill program - 3rd strike
                        'stop the countdown
                        Timer1.Enabled = False
                        'increment number of attempts
                        attempts += 1
                        MsgBox("That was your last chance. Only 2 attempts allowed.", MsgBoxStyle.OkOnly, "Hint")

                        'displays that there are still additional attempts to go...
                        TextBox8.Visible = True
                        ' The program ends here without being graded, so numCorrect stays the
                        ' same. The countdown label keeps the time left.
                        TextBox8.Text = attempts & " out of " & attemptsMax & " attempts over. "

                        'change the 'Confirm' button to 'Next Program'
                        If attempts < attemptsMax Then
                            Button1.Visible = True
                            Button1.Text = "Next Program"
                        Else
                            'final score to be shown after the allowed number of attempts is over
                            display_fnl_score()
                        End If

                        'change the button to 'Quit Now'
                        Button2.Text = "Quit Now"

                        screen_disappear()
                End Select
        End Select
    End Sub

    Private Sub TextBox2_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.MouseClick
        TextBox2.ReadOnly = False
        'if num = 5 then error is in line 2
        Select Case np
            Case 5
                'corrct textbox selected
                nt += 1
            Case Else
                'wrong textbox selected. Code will choose as many hints as the number of tries specified
                Select Case nt
                    Case Is = 0
                        'give hint - try this program
                        MsgBox("This isn't where the error is. You still have 1 more chance.", MsgBoxStyle.OkOnly, "Hint")
                        nt += 1
                    Case Else
                        'kill program - 3rd strike
                        'stop the countdown
                        Timer1.Enabled = False
                        attempts += 1
                        MsgBox("That was your last chance. Only 2 attempts allowed..", MsgBoxStyle.OkOnly, "Hint")

                        'displays that there are still additional attempts to go...
                        TextBox8.Visible = True
                        TextBox8.Text = attempts & " out of " & attemptsMax & " attempts over."

                        'change the 'Confirm' button to 'Next Program'
                        If attempts < attemptsMax Then
                            Button1.Visible = True
                            Button1.Text = "Next Program"
                        Else
                            'final score to be shown after the allowed number of attempts is over
                            display_fnl_score()
                        End If

                        'change the button to 'Quit Now'
                        Button2.Text = "Quit Now"
                        screen_disappear()
                End Select
        End Select
    End Sub

    Private Sub TextBox3_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.MouseClick
        TextBox3.ReadOnly = False
        'if num = 7 then error is in line 3
        Select Case np
            Case Is = 7
                'corrct textbox selected
                nt += 1
            Case Else
                'wrong textbox selected. Code will choose as many hints as the number of tries specified
                Select Case nt
                    Case Is = 0
                        'give hint - try this program again
                        MsgBox("This isn't where the error is. You still have 1 more chance.", MsgBoxStyle.OkOnly, "Hint")
                        nt += 1
                    Case Else
                        'kill program - 3rd strike
                        'stop the countdown
                        Timer1.Enabled = False
                        attempts += 1
                        MsgBox("That was your last chance. Only 2 attempts allowed.", MsgBoxStyle.OkOnly, "Hint")

                        'displays that there are still additional attempts to go...
                        TextBox8.Visible = True
                        TextBox8.Text = attempts & " out of " & attemptsMax & " attempts over."

                        'change the 'Confirm' button to 'Next Program'
                        If attempts < attemptsMax Then
                            Button1.Visible = True
                            Button1.Text = "Next Program"
                        Else
                            'final score to be shown after the allowed number of attempts is over
                            display_fnl_score()
                        End If

                        'change the button to 'Quit Now'
                        Button2.Text = "Quit Now"
                        screen_disappear()
                End Select
        End Select
    End Sub

    Private Sub TextBox4_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.MouseClick
        TextBox4.ReadOnly = False
        'if num = 6 then error is in line 4
        Select Case np
            Case Is = 6
                'corrct textbox selected
                nt += 1
            Case Else
                'wrong textbox selected. Code will choose as many hints as the number of tries specified
                Select Case nt
                    Case Is = 0
                        'give hint - try this program again
                        MsgBox("This isn't where the error is. You still have 1 more chance.", MsgBoxStyle.OkOnly, "Hint")
                        nt += 1
                    Case Else
                        'kill program - 3rd strike
                        'stop the countdown
                        Timer1.Enabled = False
                        attempts += 1
                        MsgBox("That was your last chance. Only 2 attempts allowed.", MsgBoxStyle.OkOnly, "Hint")

                        'displays that there are still additional attempts to go...
                        TextBox8.Visible = True
                        TextBox8.Text = attempts & " out of " & attemptsMax & " attempts over."

                        'change the 'Confirm' button to 'Next Program'
                        If attempts < attemptsMax Then
                            Button1.Visible = True
                            Button1.Text = "Next Program"
                        Else
                            'final score to be shown after the allowed number of attempts is over
                            display_fnl_score()
                        End If

                        'change the button to 'Quit Now'
                        Button2.Text = "Quit Now"
                        screen_disappear()
                End Select
        End Select
    End Sub

    Private Sub TextBox5_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.MouseClick
        TextBox5.ReadOnly = False
        'if num = 3, 4, 8 or 9 then error is in line 5
        Select Case np
            Case 3, 4, 8, 9
                'corrct textbox selected
                nt += 1
            Case Else
                'wrong textbox selected. Code will choose as many hints as the number of tries specified
                Select Case nt
                    Case Is = 0
                        'give hint - try this program
                        MsgBox("This isn't where the error is. You still have 1 more chance.", MsgBoxStyle.OkOnly, "Hint")
                        nt += 1
                    Case Else
                        'kill program - 3rd strike
                        'stop the countdown
                        Timer1.Enabled = False
                        attempts += 1
                        MsgBox("That was your last chance. Only 2 attempts allowed.", MsgBoxStyle.OkOnly, "Hint")

                        'displays that there are still additional attempts to go...
                        TextBox8.Visible = True
                        TextBox8.Text = attempts & " out of " & attemptsMax & " attempts over."

                        'change the 'Confirm' button to 'Next Program'
                        If attempts < attemptsMax Then
                            Button1.Visible = True
                            Button1.Text = "Next Program"
                        Else
                            'final score to be shown after the allowed number of attempts is over
                            display_fnl_score()
                        End If

                        'change the button to 'Quit Now'
                        Button2.Text = "Quit Now"
                        screen_disappear()
                End Select
        End Select
    End Sub

    Private Sub TextBox6_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.MouseClick
        TextBox6.ReadOnly = False
        'if num = 1 then error is in line 6
        Select Case np
            Case 1
                'corrct textbox selected
                nt += 1
            Case Else
                'wrong textbox selected. Code will choose as many hints as the number of tries specified
                Select Case nt
                    Case Is = 0
                        'give hint - try this program again
                        MsgBox("This isn't where the error is. You still have 1 more chance.", MsgBoxStyle.OkOnly, "Hint")
                        nt += 1
                    Case Else
                        'kill program - 3rd strike
                        'stop the countdown
                        Timer1.Enabled = False
                        attempts += 1
                        MsgBox("That was your last chance. Only 2 attempts allowed.", MsgBoxStyle.OkOnly, "Hint")

                        'displays that there are still additional attempts to go...
                        TextBox8.Visible = True
                        TextBox8.Text = attempts & " out of " & attemptsMax & " attempts over."

                        'change the 'Confirm' button to 'Next Program'
                        If attempts < attemptsMax Then
                            Button1.Visible = True
                            Button1.Text = "Next Program"
                        Else
                            'final score to be shown after the allowed number of attempts is over
                            display_fnl_score()
                        End If

                        'change the button to 'Quit Now'
                        Button2.Text = "Quit Now"
                        screen_disappear()
                End Select
        End Select
    End Sub
End Class
End Namespace
