Option Compare Text

''' <summary>
''' Collects registration details on a form and emails them to the address in the application
''' settings.
''' </summary>
Public Class RegForm

    Public Sub New()
        InitializeComponent()
        ' SendButton has no Handles clause, so this AddHandler is its only wiring; adding Handles
        ' as well would send the message twice per click.
        AddHandler SendButton.Click, AddressOf SendButton_Click
    End Sub

    Private Sub CancelXButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelXButton.Click
        Close()
    End Sub

    Private Sub SendButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each line pairs a label's caption with its field and ends with CRLF, so the mail body
        ' follows the form's layout.
        Dim Body As String = Label3.Text & " " & FirstName.Text & vbCrLf & _
            Label2.Text & " " & LastName.Text & vbCrLf & _
            Label4.Text & " " & CompanyOrgName.Text & vbCrLf & _
            Label7.Text & " " & EMailAddress.Text & vbCrLf & _
            Label8.Text & " " & RegCode.Text & vbCrLf & _
            Label5.Text & " " & MarketingData.Text & vbCrLf & _
            Label6.Text & " " & UseData.Text & vbCrLf
        Try
            ' The typed email address becomes the sender, so a malformed one throws here and lands
            ' in the Catch.
            Using Message As New System.Net.Mail.MailMessage(EMailAddress.Text, My.Settings.RegistrationAddress, Title.Text, Body)
                Using Client As New System.Net.Mail.SmtpClient
                    Client.Send(Message)
                End Using
            End Using
            ' Closing only after a successful send keeps the entered data on screen when sending
            ' fails.
            Close()
        Catch ex As Exception
            ' Any failure is reported to the user and the form stays open.
            MessageBox.Show(ex.Message, "ZenneNo Registration")
        End Try
    End Sub

    Private Sub RegForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Title.Text = "Product Registration - Free Concept Player"
        ' Element 0 is the program's own path, so the argument sits at index 1; exiting here
        ' avoids reading an element that isn't there.
        If Environment.GetCommandLineArgs.Length < 2 Then
            MessageBox.Show("Unable to run as a standalone program!", "ZenneNo Registration")
            Close()
            Exit Sub
        End If
        ' Option Compare Text makes this comparison case-insensitive.
        If Environment.GetCommandLineArgs(1) <> "!!!Right!!!" Then
            MessageBox.Show("Unable to run as a standalone program!", "ZenneNo Registration")
            Close()
        End If
    End Sub
End Class
