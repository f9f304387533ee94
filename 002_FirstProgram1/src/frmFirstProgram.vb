''' <summary>
''' A Windows form, started by its own shared Main, with one button that rewrites a label's text and
''' another that closes the window.
''' </summary>
Public Class frmFirstProgram
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()


        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Shared Sub Main()
        Application.Run(New frmFirstProgram)
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        Dim number As Double
        number = 1.2345678901234567E+19
        lblName.Width = 200
        lblName.Text = "My name is Robin Fields"
        ' Assigning the Double relies on implicit conversion to String and replaces the sentence
        ' set just above, so the label ends up showing the number.
        lblName.Text = number
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Disposing the active form ends the message loop that Main started.
        ActiveForm.Dispose()
    End Sub

    Private Sub frmFirstProgram_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
