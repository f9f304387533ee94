<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test drives one form the way a user would: it opens the form, types into controls found by
''' name, clicks buttons or radio buttons, then reads the text, visibility or checked state of other
''' controls. ClickShowsMessage scans the process-wide Application.OpenForms, and the assembly
''' attribute keeps tests from running in parallel.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Shows and activates the form, then pumps messages up to 100 times with 20 ms sleeps, so it
    ''' waits about 2 seconds at most for the form to become active. It returns the form even if
    ''' activation never happened, and focus-driven tests depend on it being active.
    ''' </summary>
    Private Shared Function Open(form As Form) As Form
        form.Show()
        form.Activate()
        For i As Integer = 1 To 100
            If Form.ActiveForm Is form Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
        Return form
    End Function

    Private Shared Function Find(form As Form, name As String) As Control
        ' Searches nested children too. Indexing the result throws IndexOutOfRangeException when
        ' no control has that name, so a misspelled name fails the test instead of yielding
        ' Nothing. With duplicate names, the first match wins.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Click(form As Form, name As String)
        Dim control As Control = Find(form, name)
        ' Only radio buttons and buttons can be clicked here; any other control type makes
        ' DirectCast throw InvalidCastException.
        If TypeOf control Is RadioButton Then
            DirectCast(control, RadioButton).PerformClick()
        Else
            DirectCast(control, Button).PerformClick()
        End If
    End Sub

    ' Clicks the button and closes the modal box it opens; true when one opened.
    Private Shared Function ClickShowsMessage(form As Form, name As String) As Boolean
        ' Captured by the tick lambda, which is the only place that sets it.
        Dim opened As Boolean = False
        ' A Windows Forms timer ticks on the UI thread's message loop, so the 200 ms tick can only
        ' run while the click's handler pumps messages. If the click opens nothing, Click returns
        ' before any tick, and disposing the timer stops it.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    ' The first open form that is not the test's own form is taken as the box. The
                    ' timer is stopped before closing it so that no later tick closes anything
                    ' else.
                    For Each open As Form In Application.OpenForms
                        If open IsNot form Then
                            timer.Stop()
                            ' Modal is true only for a form shown with ShowDialog; a modeless form
                            ' is still closed but counts as false.
                            opened = open.Modal
                            open.Close()
                            Return
                        End If
                    Next
                End Sub
            timer.Start()
            ' A modal handler blocks here in its nested loop until the tick closes the box.
            Click(form, name)
        End Using
        Return opened
    End Function

    <Fact>
    Public Sub FirstProgram1ChangeShowsNumberAndExitDisposesActiveForm()
        Dim form As Form = Open(New FirstProgram1.frmFirstProgram())
        Click(form, "btnChange")
        ' The expected text is a Double in exponent form, rounded to 15 significant digits.
        Assert.Equal("1.23456789012346E+19", Find(form, "lblName").Text)
        Click(form, "btnExit")
        ' No Using here, because btnExit itself is expected to close and dispose the form.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub WindowsApplication1StartFillsTimesOfDay()
        Using form As Form = Open(New WindowsApplication1.Form1())
            Click(form, "btnStart")
            Dim start As String = Find(form, "txtStart").Text
            Dim done As String = Find(form, "txtEnd").Text
            ' Each time must be exactly two digits for hours, minutes and seconds.
            Assert.Matches("^\d\d:\d\d:\d\d$", start)
            Assert.Matches("^\d\d:\d\d:\d\d$", done)
            ' Because both strings are fixed-width digits, ordinal order matches time order, e.g.
            ' "09:59:59" sorts before "10:00:00".
            Assert.True(String.CompareOrdinal(done, start) >= 0)
        End Using
    End Sub

    <Fact>
    Public Sub StringProgramLeavingAStringShowsItsLength()
        Using form As Form = Open(New StringProgram.frmString())
            Find(form, "txtString1").Text = "hello"
            Find(form, "txtString2").Text = "abc"
            Find(form, "txtString1").Focus()
            ' Moving focus away from txtString1 fires its leave handling, which fills txtLength1
            ' with "hello".Length = 5. Returning focus below does the same for "abc" = 3.
            Find(form, "txtString2").Focus()
            Assert.Equal("5", Find(form, "txtLength1").Text)
            Find(form, "txtString1").Focus()
            Assert.Equal("3", Find(form, "txtLength2").Text)
        End Using
    End Sub

    ''' <summary>
    ''' Each row gives the radio, both strings, both arguments, the expected result, and which
    ''' argument boxes the radio must reveal. For example, rdbMid on "abcdef" with 2 and 3 gives
    ''' "bcd", counting from 1, while rdbSubstring with the same numbers gives "cde", counting from
    ''' 0. The trim rows expect --&gt; and &lt;-- around the result so the kept spaces are visible.
    ''' </summary>
    <Theory>
    <InlineData("rdbConcat", "ab", "cd", "", "", "abcd", False, False)>
    <InlineData("rdbInstr", "hello", "l", "1", "", "3", True, False)>
    <InlineData("rdbLCase", "HeLLo", "", "", "", "hello", False, False)>
    <InlineData("rdbLeft", "abcdef", "", "2", "", "ab", True, False)>
    <InlineData("rdbLTrim", "  ab  ", "", "", "", "-->ab  <--", False, False)>
    <InlineData("rdbMid", "abcdef", "", "2", "3", "bcd", True, True)>
    <InlineData("rdbRight", "abcdef", "", "2", "", "ef", True, False)>
    <InlineData("rdbRTrim", "  ab  ", "", "", "", "-->  ab<--", False, False)>
    <InlineData("rdbTrim", "  ab  ", "", "", "", "-->ab<--", False, False)>
    <InlineData("rdbUCase", "abc", "", "", "", "ABC", False, False)>
    <InlineData("rdbChars", "abc", "", "1", "", "b", True, False)>
    <InlineData("rdbCompare", "a", "b", "", "", "-1", False, False)>
    <InlineData("rdbCopy", "abc", "", "", "", "abc", False, False)>
    <InlineData("rdbIndexOf", "hello", "", "l", "", "2", True, False)>
    <InlineData("rdbInsert", "abc", "XY", "1", "", "aXYbc", True, False)>
    <InlineData("rdbLastIndex", "hello", "", "l", "", "3", True, False)>
    <InlineData("rdbPadLeft", "ab", "", "4", "*", "**ab", True, True)>
    <InlineData("rdbPadRight", "ab", "", "4", "", "ab  <--", True, True)>
    <InlineData("rdbReplace", "hello", "", "l", "L", "heLLo", True, True)>
    <InlineData("rdbSubstring", "abcdef", "", "2", "3", "cde", True, True)>
    <InlineData("rdbToLower", "ABC", "", "", "", "abc", False, False)>
    <InlineData("rdbToUpper", "abc", "", "", "", "ABC", False, False)>
    <InlineData("rdbTrimEnd", "xxabcxx", "", "x", "", "xxabc", True, False)>
    <InlineData("rdbTrimStart", "xxabcxx", "", "x", "", "abcxx", True, False)>
    <InlineData("rdbClassTrim", "xxabcxx", "", "x", "", "abc", True, False)>
    Public Sub StringProgramEachOperation(radio As String, string1 As String, string2 As String, arg1 As String, arg2 As String, result As String, arg1Shown As Boolean, arg2Shown As Boolean)
        Using form As Form = Open(New StringProgram.frmString())
            Find(form, "txtString1").Text = string1
            Find(form, "txtString2").Text = string2
            Click(form, radio)
            Assert.Equal(arg1Shown, Find(form, "txtArg1").Visible)
            Assert.Equal(arg2Shown, Find(form, "txtArg2").Visible)
            ' Arguments are typed only into boxes the radio revealed.
            If arg1Shown Then Find(form, "txtArg1").Text = arg1
            If arg2Shown Then Find(form, "txtArg2").Text = arg2
            Click(form, "btnCalc")
            Assert.Equal(result, Find(form, "txtResult").Text)
            ' After calculating, both argument boxes must be hidden again.
            Assert.False(Find(form, "txtArg1").Visible OrElse Find(form, "txtArg2").Visible)
        End Using
    End Sub

    ''' <summary>
    ''' The operands are compared as text: "10" &lt; "9" is true because '1' sorts before '9', and
    ''' "abc" = "ABC" is false.
    ''' </summary>
    <Theory>
    <InlineData("RadioButton1", "abc", "ABC", "abc = ABC", False)>
    <InlineData("RadioButton2", "a", "b", "a <> b", True)>
    <InlineData("RadioButton3", "10", "9", "10 > 9", False)>
    <InlineData("RadioButton4", "10", "9", "10 < 9", True)>
    <InlineData("RadioButton5", "b", "b", "b >= b", True)>
    <InlineData("RadioButton6", "b", "a", "b <= a", False)>
    Public Sub RelationalOperatorsCompareAsText(radio As String, op1 As String, op2 As String, expression As String, result As Boolean)
        Using form As Form = Open(New RelationalOperators.Form1())
            Find(form, "txtOperand1").Text = op1
            Find(form, "txtOperand2").Text = op2
            Click(form, radio)
            Click(form, "btnTest")
            Assert.Equal(expression, Find(form, "txtExpression").Text)
            Assert.Equal(result, DirectCast(Find(form, "ckbTrue"), CheckBox).Checked)
            Assert.Equal(Not result, DirectCast(Find(form, "ckbFalse"), CheckBox).Checked)
        End Using
    End Sub

    ''' <summary>
    ''' Tests the same operands twice with different radios, so a stale operator would give "a = a"
    ''' and a checked ckbTrue.
    ''' </summary>
    <Fact>
    Public Sub RelationalOperatorsSwitchingOperatorUsesTheNewOne()
        Using form As Form = Open(New RelationalOperators.Form1())
            Find(form, "txtOperand1").Text = "a"
            Find(form, "txtOperand2").Text = "a"
            Click(form, "RadioButton1")
            Click(form, "btnTest")
            Click(form, "RadioButton2")
            Click(form, "btnTest")
            Assert.Equal("a <> a", Find(form, "txtExpression").Text)
            Assert.False(DirectCast(Find(form, "ckbTrue"), CheckBox).Checked)
            Assert.True(DirectCast(Find(form, "ckbFalse"), CheckBox).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub StringArray01ShowsDayAndExitDisposes()
        Dim form As Form = Open(New StringArray01.frmStringArray())
        ' The day index counts from 1: 3 gives Wednesday, 7 gives Sunday.
        Find(form, "txtIndex").Text = "3"
        Click(form, "btnShowDay")
        Assert.Equal("Wednesday", Find(form, "txtDay").Text)
        Assert.True(Find(form, "txtDay").Visible AndAlso Find(form, "Label2").Visible)
        Find(form, "txtIndex").Text = "7"
        Click(form, "btnShowDay")
        Assert.Equal("Sunday", Find(form, "txtDay").Text)
        Click(form, "btnExit")
        Assert.True(form.IsDisposed)
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("0")>
    <InlineData("8")>
    Public Sub StringArray01RejectsInputOutsideOneToSeven(input As String)
        Using form As Form = Open(New StringArray01.frmStringArray())
            ' Monday is shown first so that the final assertion proves rejected input leaves the
            ' previous day in place. Each of "", "0" and "8" must open a modal box.
            Find(form, "txtIndex").Text = "1"
            Click(form, "btnShowDay")
            Find(form, "txtIndex").Text = input
            Assert.True(ClickShowsMessage(form, "btnShowDay"))
            Assert.Equal("Monday", Find(form, "txtDay").Text)
        End Using
    End Sub
End Class
