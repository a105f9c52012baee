Public Class MainForm

    Private mTestOk As Boolean

    ' Load this form
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lCommand As String

        ' Get the parameters given by the calling application
        lCommand = Command()

        ' Command() returns an empty string when no arguments are given, and VB treats Nothing as
        ' equal to "", so the test passes only when there are no arguments.
        If lCommand = Nothing Then
            mTestOk = True
        Else
            mTestOk = False
        End If

        ' Start the test process
        LblStatus.Text = "Read values..."
        TimerProgress.Start()
    End Sub

    ' The progress bar timer
    Private Sub TimerProgress_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerProgress.Tick
        ' Increment the progess bar
        ProgBarStatus.Increment(1)

        ' Check if the maximum is reached
        If ProgBarStatus.Value = ProgBarStatus.Maximum Then
            ' Stop the progress bar timer
            TimerProgress.Stop()

            ' Display the OK status
            LblStatus.TextAlign = ContentAlignment.MiddleCenter
            ' With a fixed size the label stays 268 wide, so the centered text alignment takes
            ' effect.
            LblStatus.AutoSize = False
            If mTestOk = True Then
                LblStatus.ForeColor = Color.Green
                LblStatus.Text = "Test o.k."
            Else
                LblStatus.ForeColor = Color.Red
                LblStatus.Text = "Test n.o.k."
            End If

            ' Start the closing timer of the application
            TimerCloseAppl.Start()

        ElseIf ProgBarStatus.Value = ProgBarStatus.Maximum * 0.3 Then
            ' Shown only when Value exactly equals 30% of Maximum, e.g. 30 of the default 100. The
            ' 75% step below works the same way.
            LblStatus.Text = "Check values..."

        ElseIf ProgBarStatus.Value = ProgBarStatus.Maximum * 0.75 Then
            LblStatus.Text = "Calculate result..."

        End If
    End Sub

    ' The closing application timer
    Private Sub TimerCloseAppl_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerCloseAppl.Tick
        ' Stop the closing application timer
        TimerCloseAppl.Stop()

        ' Close the application
        If mTestOk Then
            ' The calling program reads this exit code as the result.
            Environment.Exit(0)
        Else
            Environment.Exit(1)
        End If
    End Sub
End Class
