Imports Xunit

' Each test starts the built program under Mono, as the calling program does, on the run's
' display, and works its window with xdotool.
Public Class RegFormTests

    Private Const FormTitle As String = "ZenneNo - Registration"
    ''' <summary>
    ''' The anchors make xdotool's regular-expression title match accept only a window with exactly
    ''' this title.
    ''' </summary>
    Private Const MessageTitle As String = "^ZenneNo Registration$"

    Private Shared Function Run(ByVal FileName As String, ByVal Arguments As String) As Process
        Dim Info As New ProcessStartInfo(FileName, Arguments)
        Info.UseShellExecute = False
        ' Output is redirected so XDo can read xdotool's answer and the mail test can read what
        ' the SMTP server printed.
        Info.RedirectStandardOutput = True
        Return Process.Start(Info)
    End Function

    Private Shared Function Start(ByVal Argument As String) As Process
        ' The program path is quoted so a base directory containing spaces still reaches Mono as
        ' one argument.
        Return Run("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe") & """ " & Argument)
    End Function

    Private Shared Function XDo(ByVal Arguments As String) As String
        ' The timeout bounds each xdotool call, so a --sync search that never finds its window
        ' ends with empty output instead of hanging the test.
        Using P As Process = Run("timeout", "30 xdotool " & Arguments)
            ' Reading to the end before waiting keeps a full output pipe from blocking the child
            ' while the test waits on it.
            Dim Output As String = P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            Return Output.Trim()
        End Using
    End Function

    ' Waits for a visible window whose title matches and gives it the keyboard.
    Private Shared Sub Focus(ByVal Title As String)
        Assert.NotEqual("", XDo("search --sync --onlyvisible --name """ & Title & """ windowfocus --sync getwindowname"))
    End Sub

    Private Shared Sub [Stop](ByVal P As Process)
        ' The process is killed only if still running; the wait then makes sure it has ended
        ' before the next test starts one.
        If Not P.HasExited Then P.Kill()
        P.WaitForExit()
    End Sub

    <Fact>
    Public Sub StartWithTheArgumentInAnyCaseOpensTheForm()
        ' The argument is in upper case, unlike the other tests' argument, to show that its case
        ' is ignored.
        Dim P As Process = Start("!!!RIGHT!!!")
        Try
            Focus(FormTitle)
            ' False means the program was still running after two seconds, kept alive by the open
            ' form.
            Assert.False(P.WaitForExit(2000))
        Finally
            [Stop](P)
        End Try
    End Sub

    <Theory, InlineData(""), InlineData("Right")>
    Public Sub StandaloneStartIsRefusedAndEnds(ByVal Argument As String)
        Dim P As Process = Start(Argument)
        Try
            Focus(MessageTitle)
            ' Without --sync the search returns at once, so empty output means the form is not
            ' shown.
            Assert.Equal("", XDo("search --onlyvisible --name """ & FormTitle & """"))
            XDo("key Return")
            Assert.True(P.WaitForExit(10000))
        Finally
            [Stop](P)
        End Try
    End Sub

    <Fact>
    Public Sub CancelEndsTheProgram()
        Dim P As Process = Start("!!!Right!!!")
        Try
            Focus(FormTitle)
            ' Eight Tabs move the keyboard focus onto the control that space presses, which this
            ' test expects to be Cancel.
            XDo("key Tab Tab Tab Tab Tab Tab Tab Tab space")
            Assert.True(P.WaitForExit(10000))
        Finally
            [Stop](P)
        End Try
    End Sub

    <Fact>
    Public Sub SendMailsEveryFieldAndEnds()
        ' The server runs unbuffered (-u) so the messages it prints are flushed to the pipe before
        ' it is killed.
        Dim Server As Process = Run("/usr/bin/python3", "-u -m aiosmtpd -n -l localhost:25")
        Dim P As Process = Start("!!!Right!!!")
        Try
            Focus(FormTitle)
            ' The tabs typed between values move to the next field, filling seven fields in tab
            ' order.
            XDo("type """ & String.Join(vbTab, "Ada Mary", "Lovelace", "Analytical Engine Co", "ada@example.org", "XYZ-123", "From a friend", "Notes on programs") & """")
            XDo("key Return")
            Assert.True(P.WaitForExit(20000))
        Finally
            [Stop](P)
            ' The server is stopped after the program, so the mail has been delivered, and killing
            ' it closes its output so ReadToEnd can finish.
            [Stop](Server)
        End Try
        ' Carriage returns are removed so the checks can match lines ending in a line feed alone.
        Dim Mail As String = Server.StandardOutput.ReadToEnd().Replace(vbCr, "")
        Assert.Contains("From: ada@example.org" & vbLf, Mail)
        Assert.Contains("To: registration@localhost" & vbLf, Mail)
        Assert.Contains("Subject: Product Registration - Free Concept Player" & vbLf, Mail)
        Assert.Contains(String.Join(vbLf, "First Name: Ada Mary", "Last Name: Lovelace", "Company/Organization Name: Analytical Engine Co", _
            "e-Mail Address: ada@example.org", "Registration Code (if provided): XYZ-123", "How did you first learn of this product? From a friend", _
            "What type of work will you use this product for? Notes on programs"), Mail)
    End Sub

    <Fact>
    Public Sub FailedSendShowsTheErrorAndKeepsTheForm()
        Dim P As Process = Start("!!!Right!!!")
        Try
            Focus(FormTitle)
            ' No mail server is started here, so submitting is expected to fail and show the error
            ' message.
            XDo("key Return")
            Focus(MessageTitle)
            XDo("key Return")
            Assert.False(P.WaitForExit(2000))
            Assert.NotEqual("", XDo("search --onlyvisible --name """ & FormTitle & """"))
        Finally
            [Stop](P)
        End Try
    End Sub
End Class
