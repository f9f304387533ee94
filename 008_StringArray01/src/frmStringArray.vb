Partial Public Class frmStringArray
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmStringArray)
    End Sub

    ''' <summary>
    ''' Expects a whole number from 1 to 7 in txtIndex.
    ''' </summary>
    Private Sub btnShowDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowDay.Click

        ' one way to add data to an array
        Dim strDay(6) As String
        ' Index is zero-based, so entry 3 reads strDay(2), Wednesday.
        strDay(0) = "Monday"
        strDay(1) = "Tuesday"
        strDay(2) = "Wednesday"
        strDay(3) = "Thursday"
        strDay(4) = "Friday"
        strDay(5) = "Saturday"
        strDay(6) = "Sunday"


        Dim intIndex As Integer
        If Not Integer.TryParse(txtIndex.Text, intIndex) OrElse intIndex < 1 OrElse intIndex > 7 Then
            MessageBox.Show("Please enter a number from 1 to 7.")
            Return
        End If
        '// display one element in the array when button is clicked
        txtDay.Text = strDay(intIndex - 1)
        ' Both start hidden, so they appear only after a day is shown.
        Label2.Visible = True
        txtDay.Visible = True
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' Disposing the main form also ends Application.Run.
        Me.Dispose()

    End Sub

    Private Sub frmStringArray_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
