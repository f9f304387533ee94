Option Strict On

Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Const n As Integer = 10000000
        Dim x As Single

        ' TimeString gives whole seconds only, so a run shorter than one second shows identical
        ' start and end times.
        txtStart.Text = TimeString
        x = 1
        For i As Long = 1 To n
            ' Option Strict requires this explicit narrowing from Double to Single.
            x = CType(Math.Sqrt(i), Single)
        Next
        txtEnd.Text = TimeString
    End Sub
End Class
