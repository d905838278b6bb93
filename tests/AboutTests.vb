Imports System.IO
Imports System.Reflection

Public Class AboutTests
    ''' <summary>Raises a control's event as Windows Forms does, through its protected On... method.</summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        ' Looks up the protected On... method on Control by name and invokes it, so the control's
        ' handlers run as if Windows Forms had dispatched the event; a misspelled name makes
        ' GetMethod return Nothing and the call throw.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' The same no-button pointer at 5,5 is reused for every simulated move.
    ''' </summary>
    Private Shared ReadOnly Pointer As New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0)

    <Fact>
    Public Sub StartShowsCaptionVersionAuthorAndToolTips()
        Using form As New About()
            form.Show()
            Assert.Equal("L32OmniRigBridge", form.Text)
            Assert.Equal("L32OmniRigBridge ver.1.0.0" & vbCr & "By: John Smith SYDARIA", form.Label1.Text)
            Assert.Equal("Send Email to SYDARIA", form.ToolTip.GetToolTip(form.Label3))
            Assert.Equal("Check for latest Update Here", form.ToolTip.GetToolTip(form.Label5))
        End Using
    End Sub

    <Fact>
    Public Sub LinksTurnRedUnderThePointerAndBlueAgain()
        Using form As New About()
            form.Show()
            For Each link In {form.Label3, form.Label5, form.Label6}
                Raise(link, "OnMouseMove", Pointer)
                Assert.Equal(Color.Red, link.ForeColor)
            Next
            ' Leaving Label6 turns only that link back to blue, and Label3 stays red.
            Raise(form.Label6, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(Color.MediumBlue, form.Label6.ForeColor)
            Assert.Equal(Color.Red, form.Label3.ForeColor)
            ' A move over the form itself resets Label3 and Label5 to blue.
            Raise(form, "OnMouseMove", Pointer)
            Assert.Equal(Color.MediumBlue, form.Label3.ForeColor)
            Assert.Equal(Color.MediumBlue, form.Label5.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheWindow()
        ' Not wrapped in Using because the click is expected to close and dispose the form.
        Dim form As New About()
        form.Show()
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub LinksOpenTheProgramsPage()
        Dim log = Path.GetTempFileName()
        ' The temp file path is passed through SHELL32_LOG, and one line per link click is
        ' expected there in click order.
        Environment.SetEnvironmentVariable("SHELL32_LOG", log)
        Try
            Using form As New About()
                form.Show()
                Raise(form.Label6, "OnClick", EventArgs.Empty)
                Raise(form.Label3, "OnClick", EventArgs.Empty)
                Raise(form.Label5, "OnClick", EventArgs.Empty)
            End Using
            ' The middle line comes from Label3 and ends with a space, unlike the other two.
            Assert.Equal({"open https://www.sydaria.example/software/l32omnirigbridge/",
                          "open https://www.sydaria.example/software/l32omnirigbridge/ ",
                          "open https://www.sydaria.example/software/l32omnirigbridge/"}, File.ReadAllLines(log))
        Finally
            ' Cleanup sits in Finally so later tests never write to a stale log, even after a
            ' failed assertion.
            Environment.SetEnvironmentVariable("SHELL32_LOG", Nothing)
            File.Delete(log)
        End Try
    End Sub
End Class
