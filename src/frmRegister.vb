''' <summary>
''' Gates the app behind a registration code. On load, a saved code that matches the expected one
''' goes straight to frmTopKeywords; otherwise the embedded browser opens the registration page. A
''' matching submitted code is saved to user settings so later loads pass, then a confirmation
''' shows, a short pause runs and the main form opens. StraightDelay keeps the window responsive
''' during those pauses.
''' </summary>
Public Class frmRegister
    Dim global_sRegistrationUrl As String = ""
    Dim global_sRegistrationCode As String = ""

    Private Sub frmRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        global_sRegistrationUrl = ("http://software-vendor.example/Top10Keywords/Register/register.php")
        global_sRegistrationCode = "TopKeywords-1267-1452-122114"

        If My.Settings.RegistrationCode = global_sRegistrationCode Then
            txtRegistrationCode.Text = "VALID Registration Code"
            ' Repaint now, so the message shows before the delay loop runs.
            txtRegistrationCode.Refresh()
            StraightDelay(1)
            frmTopKeywords.Show()
            Me.Close()
        Else
            Me.WebBrowser1.Navigate(global_sRegistrationUrl)

        End If


    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        If txtRegistrationCode.Text = global_sRegistrationCode Then
            My.Settings.RegistrationCode = txtRegistrationCode.Text
            ' Saving the code makes the Load check succeed on later runs.
            My.Settings.Save()
            txtRegistrationCode.Text = "VALID Registration Code"
            txtRegistrationCode.Refresh()
            StraightDelay(2)
            frmTopKeywords.Show()
            Me.Close()
        Else
            ' The typed text is replaced by this message, so the user must retype the code.
            txtRegistrationCode.Text = "INVALID Registration Code"
            txtRegistrationCode.Refresh()

        End If

    End Sub

    Public Sub StraightDelay(ByVal dblSecs As Double)
        Dim dtWaitTil As Date
        Application.DoEvents()
        Try
            dtWaitTil = Now.AddSeconds(0.0000115740740740741).AddSeconds(dblSecs)
            ' This loop waits while still processing events. For example, with dblSecs = 2 it
            ' spins for about two seconds, and clicks and repaints are still handled during that
            ' time.
            Do Until Now > dtWaitTil
                Application.DoEvents() ' Allow program to do other events.
            Loop
            Exit Sub
        Catch ex As Exception
        Finally
            Application.DoEvents()
        End Try
    End Sub


End Class
