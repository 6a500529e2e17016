''' <summary>
''' Drives Form1's controls in-process to check the result label as the unit and text change, and
''' launches the built program under mono with keystrokes from xdotool to check that it exits
''' cleanly.
''' </summary>
Public Class Form1Tests

    Private Shared Function Find(form As Form1, name As String) As Control
        ' Searches nested containers too; indexing the first match throws if no control has that
        ' name.
        Return form.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub ConvertsWhenTheUnitOrTheTextChanges()
        Using form As New Form1
            Find(form, "txtboxLen").Text = "254"
            CType(Find(form, "radbtninch"), RadioButton).Checked = True
            ' The expected values fit factors of 0.394, 0.033 and 0.011, so 254 × 0.394 = 100.076.
            Assert.Equal("等於100.076英吋", Find(form, "lblShow").Text)
            CType(Find(form, "radbtnfoot"), RadioButton).Checked = True
            Assert.Equal("等於8.382英呎", Find(form, "lblShow").Text)
            CType(Find(form, "radbtnyard"), RadioButton).Checked = True
            Assert.Equal("等於2.794碼", Find(form, "lblShow").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyTextNoUnitFractionsAndLongNumbers()
        Using form As New Form1
            Find(form, "txtboxLen").Text = "254"
            ' With no unit chosen yet, the label stays blank.
            Assert.Equal("", Find(form, "lblShow").Text)
            CType(Find(form, "radbtninch"), RadioButton).Checked = True
            Find(form, "txtboxLen").Text = ""
            ' Empty input is shown as zero rather than rejected.
            Assert.Equal("等於0英吋", Find(form, "lblShow").Text)
            Find(form, "txtboxLen").Text = "2.5"
            Assert.Equal("等於0.985英吋", Find(form, "lblShow").Text)
            Find(form, "txtboxLen").Text = "99999999999"
            Assert.Equal("等於39399999999.606英吋", Find(form, "lblShow").Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartsAndEndsWithTheEndButton()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication2.exe")
        Using app = Process.Start("mono", """" & exe & """"),
              key = Process.Start("xdotool", "search --sync --name Form1 windowfocus --sync key shift+Tab space")
            Try
                Assert.True(app.WaitForExit(30000))
                Assert.Equal(0, app.ExitCode)
            Finally
                ' Ends leftover processes so a timeout does not leave them running.
                If Not app.HasExited Then app.Kill()
                If Not key.HasExited Then key.Kill()
            End Try
        End Using
    End Sub
End Class
