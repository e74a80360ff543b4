' Sends one plain-text email from the account stored in SettingsMain to an address the user can
' edit. Loading copies the recipient from the customer form's email box. Sending first requires
' CheckEmailSettings to pass, then reads the sender address, password and SMTP host, builds the
' message and sends it over SMTP. Any failure while sending is passed to LogError with the form
' and method name.
Imports System.Net.Mail
Imports System.Net.Mime
Public Class frmToolsSendSingleEmail
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnSendEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendEmail.Click
        If CheckEmailSettings() = False Then Exit Sub 'emailsettings(host, username, password, savepassword, sendingusername)not filled out
        '-------------------Prepare the message------------------------------
        Dim strFromAddress As String
        Dim strPassword As String
        Dim strSMTPHost As String
        Try
            ' The sender address also serves as the SMTP user name in the credentials below.
            strFromAddress = GetStringSetting("SettingsMain", "EmailAddress")
            strPassword = GetStringSetting("SettingsMain", "EmailPassword")
            strSMTPHost = GetStringSetting("SettingsMain", "SMTPHost")

            ' Using disposes the message and the client after the send, or when it throws.
            Using myMessage As New System.Net.Mail.MailMessage, mySMTP As New SmtpClient(strSMTPHost)
                Dim myNetworkCreds = New System.Net.NetworkCredential(strFromAddress, strPassword)

                ' Setting UseDefaultCredentials replaces Credentials, so it must come first, or it
                ' would wipe the account set on the next line.
                mySMTP.UseDefaultCredentials = False
                mySMTP.Credentials = myNetworkCreds

                ' MailAddress throws on an empty or malformed address; the Catch below shows the error.
                myMessage.To.Add(New System.Net.Mail.MailAddress(txtEmailAddress.Text))
                myMessage.From = New System.Net.Mail.MailAddress(strFromAddress)

                myMessage.Subject = txtSubject.Text
                myMessage.Body = txtMessage.Text
                myMessage.IsBodyHtml = False

                mySMTP.Host = strSMTPHost
                mySMTP.Send(myMessage)
            End Using
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub frmToolsSendSingleEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ReadData()
    End Sub
    Private Sub ReadData()
        ' Reads the default instance of frmCustomersMod, so the address is whatever that form
        ' shows when this one opens.
        txtEmailAddress.Text = frmCustomersMod.txtEmail.Text
    End Sub
End Class
