<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's own windows through their default instances, as the program joins them.
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' Returns the program's My.Forms collection, whose properties each hand out one default
    ''' instance per form, and hand out a new one once the old one has been disposed; the tests
    ''' reach every window through it, as the program does.
    ''' </summary>
    Private Shared ReadOnly Property Forms() As Global.chestionare.My.MyProject.MyForms
        Get
            Return Global.chestionare.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' The questionnaire number must lie within the NumericUpDown's range; clicking Button1 copies
    ''' it into nr_chest, shows Form1 and hides the start window, so the returned Form1 is the very
    ''' instance that the click showed.
    ''' </summary>
    Private Shared Function Start(ByVal questionnaire As Integer) As Global.chestionare.Form1
        Forms.Main_form.Show()
        Forms.Main_form.NumericUpDown1.Value = questionnaire
        Forms.Main_form.Button1.PerformClick()
        Return Forms.Form1
    End Function

    ' Marks the variants that equal the current row's flags, or their complement for a wrong answer.
    Private Shared Sub Answer(ByVal f As Global.chestionare.Form1, ByVal right As Boolean)
        ' Row 0 of Table1 is taken as the current question; with flags a=1, b=1, c=0, a right
        ' answer clicks Button1 and Button2, and a wrong one clicks only Button3.
        Dim row As System.Data.DataRow = f.ds.Tables("Table1").Rows(0)
        If (row("a") = 1) = right Then f.Button1.PerformClick()
        If (row("b") = 1) = right Then f.Button2.PerformClick()
        If (row("c") = 1) = right Then f.Button3.PerformClick()
        ' Submits the marks.
        f.Button6.PerformClick()
    End Sub

    ''' <summary>
    ''' Calls a protected On* method by reflection, so a timer tick or a picture click happens at
    ''' once, without a message loop or mouse.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Object, ByVal method As String)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The open forms are copied into an array first, because disposing a form removes it from
    ''' OpenForms while the loop runs; disposing them makes My.Forms build fresh windows for the
    ''' next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub StartsOnTheStartWindowAndOpensTheChosenQuestionnaire()
        Dim app As New Global.chestionare.My.MyApplication()
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' OnCreateMainForm and MainForm are not public, so reflection is the way to check which
        ' window the application starts on.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim mainForm = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app)
        Assert.Same(Forms.Main_form, mainForm)

        Dim f = Start(2)
        Assert.True(f.Visible)
        Assert.False(Forms.Main_form.Visible)
        ' Label13 holds the question's position, Label10 the number still to answer, starting at
        ' 26.
        Assert.Equal("1", f.Label13.Text)
        Assert.Equal("Cum vă apropiați de o școală semnalizată cu indicator?", f.Label14.Text)
        Assert.Equal("Reduceți viteza și circulați cu atenție;", f.Label20.Text)
        Assert.Equal("Claxonați ca să-i avertizați pe copii;", f.Label21.Text)
        Assert.Equal("Măriți viteza ca să treceți repede.", f.Label22.Text)
        Assert.Equal("26", f.Label10.Text)
    End Sub

    <Fact>
    Public Sub MarkingHighlightsAVariantAndClearTakesEveryMarkOff()
        Dim f = Start(1)
        ' Submit stays disabled until some variant is marked, and Button5 disables it again.
        Assert.False(f.Button6.Enabled)
        f.Button1.PerformClick()
        f.Button3.PerformClick()
        Assert.True(f.Button6.Enabled)
        Assert.Equal(Color.Gold, f.Label20.BackColor)
        Assert.Equal(Color.Transparent, f.Label21.BackColor)
        Assert.Equal(Color.Gold, f.Label22.BackColor)

        f.Button5.PerformClick()
        Assert.False(f.Button6.Enabled)
        Assert.Equal(Color.Transparent, f.Label20.BackColor)
        Assert.Equal(Color.Transparent, f.Label22.BackColor)
    End Sub

    <Fact>
    Public Sub SubmitCountsOnlyAnAnswerThatMatchesAllThreeFlags()
        Dim f = Start(2)
        Answer(f, True)
        Assert.Equal("1", f.Label8.Text)
        Assert.Equal("0", f.Label6.Text)
        Assert.Equal("25", f.Label10.Text)
        Assert.Equal("2", f.Label13.Text)

        ' Question 2 has two right variants: marking one of them is wrong.
        Dim row As System.Data.DataRow = f.ds.Tables("Table1").Rows(0)
        ' The flags are 1, 1, 0, so marking only Button1 misses b; Label6 counts it as wrong and
        ' Label10 drops from 25 to 24.
        Assert.Equal(New Object() {1, 1, 0}, New Object() {CInt(row("a")), CInt(row("b")), CInt(row("c"))})
        f.Button1.PerformClick()
        f.Button6.PerformClick()
        Assert.Equal("1", f.Label8.Text)
        Assert.Equal("1", f.Label6.Text)
        Assert.Equal("24", f.Label10.Text)
        Assert.Equal("3", f.Label13.Text)
        Assert.False(f.Button6.Enabled)
    End Sub

    <Fact>
    Public Sub AnswerLaterSkipsWithoutCountingAndTheQuestionComesRoundAgain()
        Dim f = Start(1)
        Dim first As String = f.Label14.Text
        ' Button4 moves on to question 2 without changing Label10 or Label8.
        f.Button4.PerformClick()
        Assert.Equal("2", f.Label13.Text)
        Assert.NotEqual(first, f.Label14.Text)
        Assert.Equal("26", f.Label10.Text)
        Assert.Equal("0", f.Label8.Text)

        ' Once the other 25 are answered, the skipped question comes back as number 1 with one
        ' left, and the window stays open.
        For i As Integer = 1 To 25
            Answer(f, True)
        Next
        Assert.Equal("1", f.Label13.Text)
        Assert.Equal(first, f.Label14.Text)
        Assert.Equal("1", f.Label10.Text)
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub TheFifthWrongAnswerEndsTheTestRespins()
        Dim f = Start(1)
        ' Four wrong answers leave the test open; the fifth shows Form2.
        For i As Integer = 1 To 4
            Answer(f, False)
        Next
        Assert.True(f.Visible)
        Answer(f, False)
        Assert.False(f.Visible)
        Assert.True(Forms.Form2.Visible)
        Assert.Contains("RESPINS", Forms.Form2.Label1.Text)
    End Sub

    <Fact>
    Public Sub TwentyTwoRightAfterFourWrongIsAdmis()
        Dim f = Start(2)
        ' Four wrong plus 22 right covers all 26 questions; after 21 right one is still left, so
        ' the window closes only on the last answer.
        For i As Integer = 1 To 4
            Answer(f, False)
        Next
        For i As Integer = 1 To 21
            Answer(f, True)
        Next
        Assert.True(f.Visible)
        Answer(f, True)
        Assert.False(f.Visible)
        Assert.Contains("ADMIS", Forms.Form2.Label1.Text)
    End Sub

    <Fact>
    Public Sub TheClockCountsDownAndEndsTheTestAtZero()
        Dim f = Start(1)
        ' Starting from 30:00, or 1800 seconds, one tick shows 29:59 and 1791 ticks show 00:09.
        Raise(f.Timer1, "OnTick")
        Assert.Equal("29:59", f.Label2.Text & ":" & f.Label4.Text)
        For i As Integer = 2 To 1791
            Raise(f.Timer1, "OnTick")
        Next
        Assert.Equal("00:09", f.Label2.Text & ":" & f.Label4.Text)
        For i As Integer = 1 To 9
            Raise(f.Timer1, "OnTick")
        Next
        Assert.Equal("00:00", f.Label2.Text & ":" & f.Label4.Text)
        Assert.True(f.Visible)
        ' Reaching 00:00 after 1800 ticks leaves the test open; only the next tick stops the timer
        ' and shows Form2.
        Raise(f.Timer1, "OnTick")
        Assert.False(f.Visible)
        Assert.False(f.Timer1.Enabled)
        Assert.Contains("RESPINS", Forms.Form2.Label1.Text)
    End Sub

    <Fact>
    Public Sub ClosingTheResultReturnsToTheStartWindowAndASecondTestStartsAfresh()
        Dim f = Start(1)
        For i As Integer = 1 To 5
            Answer(f, False)
        Next
        ' Clicking the result picture disposes Form1 and shows the start window again, so the next
        ' Start gets a new Form1 whose counts begin at zero.
        Raise(Forms.Form2.PictureBox1, "OnClick")
        Assert.True(f.IsDisposed)
        Assert.True(Forms.Main_form.Visible)

        Dim again = Start(2)
        Assert.NotSame(f, again)
        Assert.Equal("0", again.Label6.Text)
        Assert.Equal("26", again.Label10.Text)
        Assert.Equal("Cum vă apropiați de o școală semnalizată cu indicator?", again.Label14.Text)
    End Sub

    <Fact>
    Public Sub APictureShowsAndNarrowsTheText()
        Dim f = Start(2)
        Assert.Null(f.PictureBox1.BackgroundImage)
        Assert.Equal(f.Label7.MaximumSize, f.Label14.MaximumSize)
        ' After two skips the third question of questionnaire 2 has a picture; Label14 then takes
        ' Label9's MaximumSize and goes back to Label7's when there is none.
        f.Button4.PerformClick()
        f.Button4.PerformClick()
        Assert.NotNull(f.PictureBox1.BackgroundImage)
        Assert.Equal(f.Label9.MaximumSize, f.Label14.MaximumSize)
        f.Button4.PerformClick()
        Assert.Null(f.PictureBox1.BackgroundImage)
        Assert.Equal(f.Label7.MaximumSize, f.Label14.MaximumSize)
    End Sub

    <Fact>
    Public Sub ResizingKeepsPanel9Centred()
        Dim f = Start(1)
        f.WindowState = FormWindowState.Normal
        ' The expected position is measured in the client area, which the window borders make
        ' narrower than Size.
        f.Size = New Size(f.Panel9.Width + 200, 800)
        Assert.Equal(New Point(92, 12), f.Panel9.Location)
    End Sub

    <Fact>
    Public Sub ArrayRemoveItemShiftsDownAndRaisesVisualBasicErrors()
        Dim f As New Global.chestionare.Form1()
        Dim items() As Integer = {10, 20, 30, 40}
        ' Removing index 1 moves the later items down one place; the array keeps its length, so
        ' the last item appears twice.
        f.ArrayRemoveItem(items, 1)
        Assert.Equal(New Integer() {10, 30, 40, 40}, items)
        ' An index outside the array raises Visual Basic error 9, and a value that is not an array
        ' raises error 13.
        Assert.Equal(9, ErrorNumber(Sub() f.ArrayRemoveItem(items, 4)))
        Assert.Equal(9, ErrorNumber(Sub() f.ArrayRemoveItem(items, -1)))
        Assert.Equal(13, ErrorNumber(Sub() f.ArrayRemoveItem(5, 0)))
    End Sub

    Private Shared Function ErrorNumber(ByVal action As Action) As Integer
        Try
            action()
        Catch
            ' Catching the exception fills Err, so its Number is read here; 0 means that nothing
            ' was thrown.
            Return Err.Number
        End Try
        Return 0
    End Function
End Class
