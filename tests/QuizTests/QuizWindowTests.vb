' Drives Form1 as a student does: Show, type into its boxes, click its buttons. Mouse clicks
' and timer ticks are its private handlers, invoked by reflection; np is read, never set.
Public Class QuizWindowTests
    Implements IDisposable

    ' Boxes 1 to 6 of a program without a mistake; for each np, the box holding the mistake,
    ' what it shows there, and its fix typed with other case and spaces.
    Private Shared ReadOnly Correct As String() = {"", "result = 563;", "result > 116;", "result =", "(result - 116)", "* 1.1", ");"}
    ''' <summary>
    ''' Indexed by np, with index 0 as padding so np is used directly; the eight entries cover np 1
    ''' to 8. For example, np = 1 puts the mistake in box 6, which shows ")" instead of Correct(6)
    ''' ");", and " ) ; " is accepted as its fix.
    ''' </summary>
    Private Shared ReadOnly MistakeBox As Integer() = {0, 6, 1, 5, 5, 2, 4, 3, 5}
    Private Shared ReadOnly Shown As String() = {"", ")", "result = 563,", "* 0.1", "*1.1;", "result > 116,", "     result ", "result+=", "*10.0%"}
    Private Shared ReadOnly Fix As String() = {"", " ) ; ", "RESULT = 563 ;", "* 1.1", "*1.1", "Result > 116;", "( RESULT - 116 )", "Result =", "*(1 + 0.1)"}

    Private form As Form1
    Private ReadOnly closer As New Timer With {.Interval = 100}
    ''' <summary>
    ''' Counts the forms the timer has closed, so tests can tell how many message boxes a click
    ''' raised.
    ''' </summary>
    Private closed As Integer

    Public Sub New()
        ' MsgBox is modal: this timer ticks in its loop and closes every form that is not Form1.
        AddHandler closer.Tick, Sub()
                                    ' The list is a copy, because closing a form changes
                                    ' Application.OpenForms while it is being walked.
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If f IsNot form Then f.Close() : closed += 1
                                    Next
                                End Sub
        closer.Start()
        ' xUnit builds a new instance for each test, so every test starts with its own freshly
        ' shown Form1.
        Open()
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test, which stops the closer and frees whichever form is
    ''' current.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        form.Dispose()
    End Sub

    Private Sub Open()
        form = New Form1()
        form.Show()
    End Sub

    Private Function Enter() As Integer
        ' The student number is fixed, and the form picks np itself; Enter only reports which
        ' program it picked.
        form.txtStntNum.Text = "123457"
        form.Button1.PerformClick()
        Return Np()
    End Function

    Private Function Np() As Integer
        Return CInt(GetType(Form1).GetField("np", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form))
    End Function

    Private Sub Invoke(handler As String)
        ' Passes the form as sender with empty args, matching the (sender, e) signature of the
        ' event handlers.
        GetType(Form1).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {form, EventArgs.Empty})
    End Sub

    ' TextBox2 is the wrong box, or TextBox3 where the mistake is in TextBox2.
    Private Sub ClickWrongBox(np As Integer)
        ' For example, np = 5 has its mistake in box 2, so this clicks TextBox3; every other np
        ' clicks TextBox2.
        Invoke("TextBox" & If(MistakeBox(np) = 2, 3, 2) & "_MouseClick")
    End Sub

    Private Function Box(n As Integer) As TextBox
        ' Looks the box up by name among the form's direct child controls.
        Return CType(form.Controls("TextBox" & n), TextBox)
    End Function

    Private Sub AssertProgramShown(np As Integer)
        Assert.StartsWith("A TV set is purchased with a loan of $563", form.Label14.Text)
        For n = 1 To 6
            ' For np = 1, boxes 1 to 5 must show Correct(1..5) and box 6 must show ")".
            Assert.Equal(If(n = MistakeBox(np), Shown(np), Correct(n)), Box(n).Text)
            Assert.True(Box(n).Visible AndAlso Box(n).ReadOnly)
        Next
        Assert.Equal("5:00", form.Label17.Text)
        Assert.True(form.Timer1.Enabled)
        Assert.Equal("Confirm", form.Button2.Text)
    End Sub

    <Fact>
    Public Sub LoadShowsInstructionsAndStudentNumberEntry()
        Assert.StartsWith("This tool will randomly display a test program.", form.txtInstr.Text)
        Assert.True(form.txtStntNum.Visible)
        Assert.Equal("Enter HW System", form.Button1.Text)
        Assert.Equal("Quit Now", form.Button2.Text)
    End Sub

    <Fact>
    Public Sub EnterAndNextProgramShowAProgramWithAFreshHint()
        Dim np = Enter()
        AssertProgramShown(np)
        ClickWrongBox(np)
        form.Button2.PerformClick()
        Assert.Equal("Next Program", form.Button1.Text)
        form.Button1.PerformClick()
        np = Me.Np()
        AssertProgramShown(np)
        ClickWrongBox(np)
        ' One message box per wrong-box click across the two programs, so the second program's
        ' first click still gave a hint instead of ending it.
        Assert.Equal(2, closed)
        Assert.True(form.TextBox1.Visible)
        form.Button2.PerformClick()
        Assert.Equal("INCORRECT. 2 out of 5 attempts over. ", form.TextBox8.Text)
    End Sub

    <Fact>
    Public Sub ConfirmGradesEachProgramsFix()
        Dim graded As New HashSet(Of Integer)
        ' Because np is chosen by the form, the loop keeps opening programs until all eight have
        ' been graded, capped at 1000 tries.
        For tries = 1 To 1000
            If graded.Count = 8 Then Exit For
            Dim np = Enter()
            Box(MistakeBox(np)).Text = Fix(np)
            form.Button2.PerformClick()
            Assert.Equal("CORRECT. ", form.TextBox8.Text)
            Assert.False(form.Button1.Visible)
            Assert.Equal("Quit Now", form.Button2.Text)
            graded.Add(np)
            ' After a correct answer Button1 is hidden, so a new form is needed to reach another
            ' program.
            form.Dispose()
            Threading.Thread.Sleep(16)
            Open()
        Next
        Assert.Equal(8, graded.Count)
    End Sub

    <Fact>
    Public Sub FiveWrongAnswersShowTheFinalScore()
        Enter()
        For attempt = 1 To 5
            form.Button2.PerformClick()
            If attempt < 5 Then
                Assert.Equal("INCORRECT. " & attempt & " out of 5 attempts over. ", form.TextBox8.Text)
                Assert.True(form.Button1.Visible)
                form.Button1.PerformClick()
            End If
        Next
        Assert.False(form.Button1.Visible)
        ' Five wrong answers out of five give a score of 0/100.
        Assert.Equal({"Total Attempts:       5", "Number Correct:       0", "", "FINAL SCORE:      0/100", "SECURITY CODE:        4"},
                     form.ListBox1.Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Public Sub BoxClicksOpenTheMistakeOrHintThenEndTheProgram()
        Dim np = Enter()
        ClickWrongBox(np)
        ' The first wrong click raises one message box and reveals the hint in TextBox1.
        Assert.Equal(1, closed)
        Assert.True(form.TextBox1.Visible)
        Assert.False(form.TextBox8.Visible)
        ClickWrongBox(np)
        ' The second wrong click raises another box and ends the program as one used attempt.
        Assert.Equal(2, closed)
        Assert.Equal("1 out of 5 attempts over.", form.TextBox8.Text)
        Assert.False(form.Timer1.Enabled)
        Assert.False(form.TextBox1.Visible)
        Assert.Equal("Next Program", form.Button1.Text)
        Assert.Equal("Quit Now", form.Button2.Text)
        form.Button1.PerformClick()
        np = Me.Np()
        ' Clicking the box that holds the mistake unlocks it for editing and raises no message
        ' box, so closed stays at 2.
        Invoke("TextBox" & MistakeBox(np) & "_MouseClick")
        Assert.False(Box(MistakeBox(np)).ReadOnly)
        Assert.Equal(2, closed)
    End Sub

    Private Function Tick(label As String) As String
        ' Sets the clock text before the handler runs, since the handler reads the label to
        ' compute the next value.
        form.Label17.Text = label
        Invoke("Timer1_Tick")
        Return form.Label17.Text
    End Function

    <Fact>
    Public Sub CountdownTicksDownAndEndsTheProgramAtZero()
        Enter()
        Assert.Equal("4:59", Tick("5:00"))
        ' "4:10" becoming "4:09" shows the seconds count down within the same minute.
        Assert.Equal("4:09", Tick("4:10"))
        Tick("0:00")
        Assert.False(form.Timer1.Enabled)
        Assert.Equal("SORRY. Time is up.", form.TextBox8.Text)
        Assert.False(form.TextBox1.Visible)
        Assert.Equal("Next Program", form.Button1.Text)
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        ' The timed-out program counted as attempt 1, so the next unfixed Confirm reports attempt
        ' 2.
        Assert.Equal("INCORRECT. 2 out of 5 attempts over. ", form.TextBox8.Text)
    End Sub
End Class
