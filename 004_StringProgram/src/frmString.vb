''' <summary>
''' Builds a Windows Forms demo that applies one of 25 string operations to the text in txtString1,
''' and for some operations txtString2, and shows the outcome in txtResult. Each radio-button
''' handler stores an operation code in WhichOne. Where that operation needs extra input, the
''' handler also relabels and shows txtArg1 and txtArg2, and sometimes clears or seeds them.
''' btnCalc_Click then branches on WhichOne, parses those arguments and calls either a Visual Basic
''' runtime function or a System.String method, after which most argument-taking cases hide the
''' argument controls again. The two Validated handlers separately show the length of each input
''' string.
''' </summary>
Public Class frmString
    ' ****************************************************************************************
    ' Name:          StringBuilder
    ' 
    ' Purpose:  to illustrate the different methods that may be used to
    '           manipulate and create Strings in the Framework
    ' Revisions:     1.0   11 NOV 2001
    '                2.0   12 AUG 2002
    ' *****************************************************************************************

    Dim WhichOne As Integer

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on its UI thread, which this attribute gives
    ''' the entry point.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Shows the form and runs its message loop, returning only when the form goes away.
        System.Windows.Forms.Application.Run(New frmString())
    End Sub

    ''' <summary>
    ''' The handlers all touch designer controls, which exist only once InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Validated fires after focus leaves the box and validation succeeds, so the length updates on
    ''' leaving the field, not while typing. For example, "hello" shows 5.
    ''' </summary>
    Private Sub txtString1_Validated(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtString1.Validated
        '
        ' Find out the length of what was entered
        '
        txtLength1.Text = Len(txtString1.Text)
    End Sub 'txtString1_Validated


    ''' <summary>
    ''' Same as for the first string, but for the second box and its length field.
    ''' </summary>
    Private Sub txtString2_Validated(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtString2.Validated
        '
        ' Find out the length of what was entered
        '
        txtLength2.Text = Len(txtString2.Text)
    End Sub 'txtString2_Validated

    Private Sub btnExit_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles btnExit.Click
        ' Disposing the form destroys its window, which ends the message loop started in Main.
        Dispose()
    End Sub 'btnExit_Click


    Private Sub GroupBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter


    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnCalc.Click

        ' CInt throws InvalidCastException on text that is not a number, such as "abc" or an empty
        ' box, and no case here catches it.
        Dim Arg1AsInteger As Integer
        Dim Arg2AsInteger As Integer
        Dim Str1 As String
        Dim Str2 As String
        ' Str1 and Str2 hold the same values as the two text boxes, so the cases that read the
        ' boxes directly and those that use these variables see identical input.
        Str1 = txtString1.Text
        Str2 = txtString2.Text

        ' Cases that took arguments hide their argument controls afterwards, so a second
        ' calculation with new arguments needs the operation's radio button clicked again to show
        ' them.
        Select Case WhichOne
            Case 1                                 ' Concatenate()
                txtResult.Text = txtString1.Text & txtString2.Text
            Case 2                                 '	InStr()
                Arg1AsInteger = CInt(txtArg1.Text)
                ' InStr is 1-based and returns the position of the first match at or after the
                ' start, or 0 if there is none: InStr(1, "banana", "an") = 2 and InStr(3,
                ' "banana", "an") = 4.
                txtResult.Text = InStr(Arg1AsInteger, txtString1.Text, txtString2.Text)
                lblArg1.Visible = False
                txtArg1.Visible = False
            Case 3                                 ' LCase()
                txtResult.Text = LCase(txtString1.Text)
            Case 4                                 '	Left()
                Arg1AsInteger = CInt(txtArg1.Text)
                ' Qualified because the form has its own Left property. Left("hello", 3) = "hel",
                ' and a count past the end returns the whole string.
                txtResult.Text = Microsoft.VisualBasic.Left(txtString1.Text, Arg1AsInteger)
                lblArg1.Text = "How many chars"
                lblArg1.Visible = False
                txtArg1.Visible = False
            Case 5                                 '  LTrim()
                ' The arrows mark the ends of the result so removed or kept spaces are visible: "
                ' ab  " gives "-->ab  <--". LTrim, RTrim and Trim remove spaces only.
                txtResult.Text = "-->" & _
                    LTrim(txtString1.Text) & "<--"
            Case 6                                 '   Mid()
                Arg1AsInteger = CInt(txtArg1.Text)
                ' An empty length box picks the two-argument Mid, which runs to the end. Mid is
                ' 1-based: Mid("hello", 2, 3) = "ell" and Mid("hello", 2) = "ello".
                If txtArg2.Text <> "" Then
                    Arg2AsInteger = CInt(txtArg2.Text)
                    txtResult.Text = Mid(txtString1.Text, Arg1AsInteger, Arg2AsInteger)
                Else
                    txtResult.Text = Mid(txtString1.Text, Arg1AsInteger)
                End If
                lblArg1.Visible = False
                txtArg1.Visible = False
                lblArg2.Visible = False
                txtArg2.Visible = False
            Case 7                                 ' Right()
                Arg1AsInteger = CInt(txtArg1.Text)
                ' Qualified because the form has its own Right property. Right("hello", 2) = "lo".
                txtResult.Text = Microsoft.VisualBasic.Right(txtString1.Text, Arg1AsInteger)
                lblArg1.Visible = False
                txtArg1.Visible = False
            Case 8                                 ' RTrim()
                txtResult.Text = "-->" & _
                    RTrim(txtString1.Text) & "<--"
            Case 9                                 ' Trim()
                txtResult.Text = "-->" & _
                    Trim(txtString1.Text) & "<--"
            Case 10                                ' UCase()
                txtResult.Text = UCase(txtString1.Text)

            Case 11                                ' Chars()
                Arg1AsInteger = CInt(txtArg1.Text)
                ' Indexing a String uses its default Chars property, which is zero-based: "hello"
                ' with 1 gives "e". An index outside the string throws IndexOutOfRangeException.
                txtResult.Text = CStr(Str1(Arg1AsInteger))
                lblArg1.Visible = False
                txtArg1.Visible = False
            Case 12                                '  Compare()
                ' String.Compare returns a negative number, zero or a positive number as Str1
                ' sorts before, equal to or after Str2, using the current culture: "apple" against
                ' "banana" is negative.
                txtResult.Text = CStr(String.Compare(Str1, Str2))

            Case 13                                '  Copy()
                ' String.Copy returns a new string with the same characters, so the display
                ' matches the input.
                txtResult.Text = String.Copy(Str1)

            Case 14                                '  IndexOf()
                ' The whole txtArg1 text is searched for, not just one character. The result is
                ' zero-based, with -1 when absent: "banana" and "an" give 1.
                txtResult.Text = CStr(Str1.IndexOf(txtArg1.Text))


                lblArg1.Visible = False
                txtArg1.Visible = False

            Case 15                                'Insert()
                Arg1AsInteger = CInt(txtArg1.Text)
                ' The text of txtString2 is inserted at a zero-based index: "hello", 2, "XY" gives
                ' "heXYllo". An index past the length throws ArgumentOutOfRangeException.
                txtResult.Text = Str1.Insert(Arg1AsInteger, _
                                txtString2.Text)
                lblArg1.Visible = False
                txtArg1.Visible = False

            Case 16                                ' LastIndexOf()
                ' Zero-based position of the last match, -1 when absent: "banana" and "an" give 3.
                txtResult.Text = CStr(Str1.LastIndexOf(txtArg1.Text))
                lblArg1.Visible = False
                txtArg1.Visible = False

            Case 17                                ' PadLeft()
                ' With no pad character, spaces are used: "abc" to width 6 gives "   abc", and
                ' with "*" it gives "***abc". A width not above the length returns the string
                ' unchanged.
                If txtArg2.Text = "" Then
                    txtResult.Text = Str1.PadLeft( _
                                CInt(txtArg1.Text))
                Else
                    ' CChar keeps only the first character of the entry, so "*#" pads with "*".
                    txtResult.Text = Str1.PadLeft( _
                                CInt(txtArg1.Text), CChar(txtArg2.Text))
                End If
                lblArg1.Visible = False
                txtArg1.Visible = False
                lblArg2.Visible = False
                txtArg2.Visible = False

            Case 18                                ' PadRight()
                If txtArg2.Text = "" Then
                    ' Only the space-padding branch appends "<--", which makes the trailing spaces
                    ' visible: "abc" to width 6 shows "abc   <--".
                    txtResult.Text = Str1.PadRight( _
                        CInt(txtArg1.Text)) & _
                        "<--"
                Else
                    txtResult.Text = Str1.PadRight( _
                        CInt(txtArg1.Text), CChar(txtArg2.Text))
                End If
                lblArg1.Visible = False
                txtArg1.Visible = False
                lblArg2.Visible = False
                txtArg2.Visible = False

            Case 19                                ' Replace()
                ' Every occurrence is replaced, and an empty replacement deletes them: "banana",
                ' "a", "" gives "bnn". An empty search text makes String.Replace throw
                ' ArgumentException.
                txtResult.Text = Str1.Replace(txtArg1.Text, txtArg2.Text)
                lblArg1.Visible = False
                txtArg1.Visible = False
                lblArg2.Visible = False
                txtArg2.Visible = False

            Case 20                                ' Substring()
                Arg1AsInteger = CInt(txtArg1.Text)
                ' Substring is zero-based, unlike Mid: "hello" from 1 gives "ello", and from 1
                ' with length 3 gives "ell".
                If txtArg2.Text = "" Then

                    txtResult.Text = Str1.Substring(Arg1AsInteger)
                Else
                    Arg2AsInteger = CInt(txtArg2.Text)
                    txtResult.Text = Str1.Substring(Arg1AsInteger, Arg2AsInteger)
                End If
                lblArg1.Visible = False
                txtArg1.Visible = False
                lblArg2.Visible = False
                txtArg2.Visible = False

            Case 21                                ' ToLower()
                ' ToLower and ToUpper follow the current culture's casing rules.
                txtResult.Text = Str1.ToLower

            Case 22                                ' ToUpper()
                txtResult.Text = Str1.ToUpper

            Case 23                                'TrimEnd()
                ' The trim set holds a single character, the first one typed. Trimming "xxabcxx"
                ' of "x" at the end gives "xxabc".
                Dim TrimChars As Char()
                ReDim TrimChars(0)
                TrimChars(0) = CChar(txtArg1.Text)
                txtResult.Text = Str1.TrimEnd(TrimChars)
                lblArg1.Visible = False
                txtArg1.Visible = False
            Case 24                                ' TrimStart()
                Dim TrimChars As Char()
                ReDim TrimChars(0)
                TrimChars(0) = CChar(txtArg1.Text)
                ' Removes the character only from the start: "xxabcxx" gives "abcxx".
                txtResult.Text = Str1.TrimStart(TrimChars)
                lblArg1.Visible = False
                txtArg1.Visible = False
            Case 25                                ' Trim()
                Dim TrimChars As Char()
                ReDim TrimChars(0)
                TrimChars(0) = CChar(txtArg1.Text)
                ' Removes the character from both ends: "xxabcxx" gives "abc".
                txtResult.Text = Str1.Trim(TrimChars)
                lblArg1.Visible = False
                txtArg1.Visible = False
        End Select
    End Sub 'btnCalc_Click

    Private Sub rdbLeft_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles rdbLeft.Click

        ' The count is read from txtArg1 when btnCalc is clicked.
        WhichOne = 4                               '  Left()
        lblArg1.Text = "How many chars"
        lblArg1.Visible = True
        txtArg1.Visible = True
    End Sub 'rdbLeft_Click


    Private Sub rdbConcat_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles rdbConcat.Click

        WhichOne = 1                               ' Concatenate()
    End Sub 'rdbConcat_Click

    Private Sub rdbInstr_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles rdbInstr.Click

        WhichOne = 2                               '  InStr()
        lblArg1.Text = "Starting position"
        lblArg1.Visible = True
        txtArg1.Visible = True
        ' Seeding "1" makes the default search start at the first character.
        txtArg1.Text = "1"
    End Sub

    Private Sub rdbLCase_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles rdbLCase.Click

        WhichOne = 3                               '  LCase()
    End Sub

    Private Sub rdbLTrim_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles rdbLTrim.Click

        WhichOne = 5                               ' LTrim()
    End Sub

    Private Sub rdbMid_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles rdbMid.Click

        WhichOne = 6                               '  Mid()
        lblArg1.Text = "Start position"
        lblArg1.Visible = True
        txtArg1.Visible = True
        lblArg2.Text = "Length (optional)"
        lblArg2.Visible = True
        txtArg2.Visible = True
        ' Clearing the length box sends btnCalc_Click down the two-argument Mid path unless a
        ' length is typed.
        txtArg2.Text = ""
    End Sub

    Private Sub rdbRight_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles rdbRight.Click

        WhichOne = 7                               '  Right()
        lblArg1.Text = "How many chars"
        lblArg1.Visible = True
        txtArg1.Visible = True
    End Sub

    Private Sub rdbRTrim_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles rdbRTrim.Click
        WhichOne = 8                               ' RTrim	() 
    End Sub

    Private Sub rdbTrim_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles rdbTrim.Click
        WhichOne = 9                               '  Trim	()
    End Sub

    Private Sub rdbUCase_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles rdbUCase.Click
        WhichOne = 10                              '  UCase()
    End Sub

    Private Sub rdbChars_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles rdbChars.Click
        WhichOne = 11                              '  Chars()
        ' The position is zero-based, because btnCalc_Click indexes the string directly.
        lblArg1.Text = "Which position"
        lblArg1.Visible = True
        txtArg1.Visible = True
    End Sub 'rdbChars_Click

    Private Sub rdbCompare_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbCompare.Click

        WhichOne = 12                              '  Compare()
    End Sub 'rdbCompare_Click


    Private Sub rdbCopy_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbCopy.Click
        WhichOne = 13                              '  Copy			() 
    End Sub


    Private Sub rdbIndexOf_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbIndexOf.Click

        WhichOne = 14                              '  IndexOf()
        lblArg1.Text = "What character"
        lblArg1.Visible = True
        txtArg1.Visible = True
    End Sub

    Private Sub rdbInsert_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbInsert.Click

        WhichOne = 15                              '  Insert()
        ' The text inserted comes from txtString2, and the position from txtArg1.
        lblArg1.Text = "Start position"
        lblArg1.Visible = True
        txtArg1.Visible = True
    End Sub

    Private Sub rdbLastIndex_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbLastIndex.Click

        WhichOne = 16                              '  LastIndexOf()
        ' The search text may be longer than one character.
        lblArg1.Text = "Search for"
        lblArg1.Visible = True
        txtArg1.Visible = True
    End Sub

    Private Sub rdbPadLeft_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbPadLeft.Click

        WhichOne = 17                              '  PadLeft()
        lblArg1.Text = "Total width"
        lblArg1.Visible = True
        txtArg1.Visible = True
        lblArg2.Text = "Pad char (optional)"
        lblArg2.Visible = True
        txtArg2.Visible = True
        ' Clearing the pad box makes btnCalc_Click pad with spaces unless a character is typed.
        txtArg2.Text = ""
    End Sub

    Private Sub rdbPadRight_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbPadRight.Click

        WhichOne = 18                              '  PadRight()
        lblArg1.Text = "Total width"
        lblArg1.Visible = True
        txtArg1.Visible = True
        lblArg2.Text = "Pad char (optional)"
        lblArg2.Visible = True
        txtArg2.Visible = True
        ' Clearing the pad box selects the space-padding branch, which adds the "<--" marker.
        txtArg2.Text = ""
    End Sub

    Private Sub rdbReplace_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbReplace.Click

        WhichOne = 19                              ' Replace()
        lblArg1.Text = "Find"
        lblArg1.Visible = True
        txtArg1.Visible = True
        ' Both boxes start empty, so leaving the replacement empty deletes every match.
        txtArg1.Text = ""
        lblArg2.Text = "Replace with"
        lblArg2.Visible = True
        txtArg2.Visible = True
        txtArg2.Text = ""
    End Sub

    Private Sub rdbSubstring_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbSubstring.Click

        WhichOne = 20                              '  Substring()
        lblArg1.Text = "Start"
        lblArg1.Visible = True
        txtArg1.Visible = True
        ' An empty length box makes btnCalc_Click take the substring to the end of the string.
        txtArg1.Text = ""
        lblArg2.Text = "Length"
        lblArg2.Visible = True
        txtArg2.Visible = True
        txtArg2.Text = ""
    End Sub

    Private Sub rdbToLower_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbToLower.Click
        WhichOne = 21                              '  ToLower()
    End Sub

    Private Sub rdbToUpper_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbToUpper.Click
        WhichOne = 22                              '  ToUpper()
    End Sub

    Private Sub rdbTrimEnd_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbTrimEnd.Click

        ' TrimEnd, TrimStart and the class Trim each read one character from txtArg1.
        WhichOne = 23                              'TrimEnd()
        lblArg1.Text = "Char to remove"
        lblArg1.Visible = True
        txtArg1.Visible = True
    End Sub

    ''' <summary>
    ''' This one runs on CheckedChanged instead of Click, so it fires whenever the button's checked
    ''' state changes, both on checking and on unchecking.
    ''' </summary>
    Private Sub rdbTrimStart_CheckedChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbTrimStart.CheckedChanged
        WhichOne = 24                              ' TrimStart()
        lblArg1.Text = "Char to remove"
        lblArg1.Visible = True
        txtArg1.Visible = True
    End Sub

    Private Sub rdbClassTrim_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbClassTrim.Click
        ' Code 25 uses String.Trim with a chosen character, unlike code 9, which uses the runtime
        ' Trim on spaces.
        WhichOne = 25                              ' Trim()
        lblArg1.Text = "Char to remove"
        lblArg1.Visible = True
        txtArg1.Visible = True

    End Sub

End Class
