Public Class MainFormTests

    ' Starts the program as a calling program does and waits for its exit code.
    <Theory>
    <InlineData("", 0)>
    <InlineData("/check", 1)>
    Public Sub ExitCodeTellsTheResult(arguments As String, expected As Integer)
        Dim program = Process.Start(New ProcessStartInfo(GetType(MainForm).Assembly.Location, arguments) With {.UseShellExecute = False})
        Assert.True(program.WaitForExit(30000))
        Assert.Equal(expected, program.ExitCode)
    End Sub

    ' The form is closed before the progress bar is full, since the end calls Environment.Exit.
    <Fact>
    Public Sub StatusLabelFollowsTheProgressBar()
        Using form As New MainForm
            form.Show()
            Dim bar = CType(form.Controls("ProgBarStatus"), ProgressBar)
            Dim label = form.Controls("LblStatus")
            Assert.Equal("Read values...", label.Text)
            For Each stage In {(Percent:=30, Text:="Check values..."), (Percent:=75, Text:="Calculate result...")}
                Dim deadline = Date.Now.AddSeconds(20)
                While bar.Value < stage.Percent AndAlso Date.Now < deadline
                    Application.DoEvents()
                    Threading.Thread.Sleep(5)
                End While
                Assert.Equal(stage.Text, label.Text)
            Next
            form.Close()
        End Using
    End Sub
End Class
