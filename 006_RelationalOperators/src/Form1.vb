''' <summary>
''' A Windows form for trying out relational operators on two text operands. Each radio button's
''' handler stores an operator code (1 to 6) in WhichOne. The Test button reads that shared code,
''' writes the matching expression into txtExpression and checks ckbTrue or ckbFalse with the
''' result. The comparison works on the text of the boxes, not on numbers, so results follow string
''' ordering.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Operator code set by the radio buttons: 1 is =, 2 is &lt;&gt;, 3 is &gt;, 4 is &lt;, 5 is
    ''' &gt;= and 6 is &lt;=. It starts at 0, and until a button fires btnTest matches no case, so
    ''' both result boxes stay cleared and the expression is not updated.
    ''' </summary>
    Dim WhichOne As Integer
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Any setup that touches the controls has to come after InitializeComponent, because the
    ''' controls are created there.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Both boxes are cleared first so that, when a case matches, exactly one of them ends up
    ''' checked.
    ''' </summary>
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click

        ckbTrue.Checked = False
        ckbFalse.Checked = False

        Select Case WhichOne
            Case 1 '=

                txtExpression.Text = txtOperand1.Text & " = " & _
                                     txtOperand2.Text
                ' Both operands are strings, so every case compares the text itself and never
                ' converts it to a number.
                If txtOperand1.Text = txtOperand2.Text Then
                    ckbTrue.Checked = True
                Else
                    ckbFalse.Checked = True
                End If

            Case 2 '<>
                txtExpression.Text = txtOperand1.Text & " <> " & _
                                     txtOperand2.Text
                If txtOperand1.Text <> txtOperand2.Text Then
                    ckbTrue.Checked = True
                Else
                    ckbFalse.Checked = True
                End If

            Case 3 '>
                txtExpression.Text = txtOperand1.Text & " > " & _
                                     txtOperand2.Text
                ' Because the comparison is character by character, "10" > "9" is False: '1' sorts
                ' before '9', so ckbFalse is checked.
                If txtOperand1.Text > txtOperand2.Text Then
                    ckbTrue.Checked = True
                Else
                    ckbFalse.Checked = True
                End If

            Case 4 '<
                txtExpression.Text = txtOperand1.Text & " < " & _
                                     txtOperand2.Text
                If txtOperand1.Text < txtOperand2.Text Then
                    ckbTrue.Checked = True
                Else
                    ckbFalse.Checked = True
                End If
            Case 5 '>=
                txtExpression.Text = txtOperand1.Text & " >= " & _
                                     txtOperand2.Text
                If txtOperand1.Text >= txtOperand2.Text Then
                    ckbTrue.Checked = True
                Else
                    ckbFalse.Checked = True
                End If
            Case 6 '<=
                txtExpression.Text = txtOperand1.Text & " <= " & _
                                     txtOperand2.Text
                If txtOperand1.Text <= txtOperand2.Text Then
                    ckbTrue.Checked = True
                Else
                    ckbFalse.Checked = True
                End If

        End Select

    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a button is cleared, so these assignments run on uncheck too.
    ''' WhichOne keeps whichever handler ran last.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        WhichOne = 1
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        WhichOne = 2
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        WhichOne = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        WhichOne = 4
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        WhichOne = 5
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        WhichOne = 6
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Disposing the form closes its window and releases its controls.
        Me.Dispose()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
