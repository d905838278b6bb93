''' <summary>
''' Shows the About window: on load it sets the label tooltips, the window title and a version line,
''' and three labels act as links that pass a web address to ShellExecuteA with the "open" verb.
''' Hover colouring works in pairs: each link label turns red while the mouse moves over it, and
''' moving over the form itself sets all three back to MediumBlue. Most handlers send any exception
''' to HandleError, tagged with the handler's name.
''' </summary>
Public Class About
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ToolTip.SetToolTip(Label3, "Send Email to SYDARIA")
            ToolTip.SetToolTip(Label5, "Check for latest Update Here")
            Me.Text = "L32OmniRigBridge"
            ' Application.ProductVersion is read from the running assembly, so the version shown
            ' follows each build; vbCr puts the author line below it.
            Label1.Text = "L32OmniRigBridge ver." & Application.ProductVersion & vbCr & "By: John Smith SYDARIA"
        Catch ex As Exception
            HandleError("Error-  About.Form_Load", ex)
        End Try

    End Sub

    ''' <summary>
    ''' This fires only over the form's own surface, not over the child labels, so it resets a
    ''' label's red colour once the pointer has left it.
    ''' </summary>
    Private Sub About_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        Try
            Label5.ForeColor = Color.MediumBlue
            Label3.ForeColor = Color.MediumBlue
            Label6.ForeColor = Color.MediumBlue
        Catch ex As Exception
            HandleError("Error- About.Form_MouseMove", ex)
        End Try


    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Try
            ShellExecuteA(Handle, "open", "https://www.sydaria.example/software/l32omnirigbridge/ ", "", "", 1)

        Catch ex As Exception
            HandleError("Error- About.Label3_Click", ex)

        End Try
    End Sub
    Private Sub Label3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
        Try
            Label3.ForeColor = Color.Red
        Catch ex As Exception
            HandleError("Error- About.Label3_MouseMove", ex)

        End Try
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        Try
            ShellExecuteA(Handle, "open", "https://www.sydaria.example/software/l32omnirigbridge/", "", "", 1)

        Catch ex As Exception
            HandleError("Error- About.Label5_Click", ex)

        End Try
    End Sub

    Private Sub Label5_MouseMove(sender As Object, e As MouseEventArgs) Handles Label5.MouseMove
        Label5.ForeColor = Color.Red
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Label6_MouseMove(sender As Object, e As MouseEventArgs) Handles Label6.MouseMove
        Label6.ForeColor = Color.Red
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        Try
            ShellExecuteA(Handle, "open", "https://www.sydaria.example/software/l32omnirigbridge/", "", "", 1)

        Catch ex As Exception
            HandleError("Error- About.Label6_Click", ex)

        End Try
    End Sub

    ''' <summary>
    ''' Label6 also resets itself when the pointer leaves. Label3 and Label5 stay red until the
    ''' pointer moves over the form.
    ''' </summary>
    Private Sub Label6_MouseLeave(sender As Object, e As EventArgs) Handles Label6.MouseLeave
        Label6.ForeColor = Color.MediumBlue
    End Sub
End Class
