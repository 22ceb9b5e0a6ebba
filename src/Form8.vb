Imports System.Net
Imports System.Net.Mail
Imports System.net.Mime

Public Class Form8

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 is the prompt item, which the country check rejects.
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Cleared even when a check below fails, so a rejected attempt leaves RegMail empty and a
        ' successful one leaves exactly one entry.
        My.Settings.RegMail.Clear() 'clear  the RegMail list all items will be removed 
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("Please connect to the internet first")
        Else
            If TextBox1.Text = "" Then 'If textbox1 is empty the msgbox will appear
                MsgBox("Please enter your first name")

            ElseIf TextBox2.Text = "" Then 'If textbox2 is empty the msgbox will appear
                MsgBox("Please enter your last name")

            ElseIf TextBox3.Text = "" Then 'If textbox3 is empty the msgbox will appear
                MsgBox("Please enter a valide email address")

            ElseIf ComboBox1.SelectedIndex = 0 Then
                MsgBox("Please select a country")
            Else
                My.Settings.RegMail.Add(TextBox1.Text & TextBox2.Text & TextBox3.Text & TextBox4.Text & TextBox5.Text & TextBox6.Text & TextBox7.Text & ComboBox1.SelectedItem.ToString) 'Add all the text to the Regmail list

                Dim smclient As New SmtpClient()
                smclient.Credentials = New  _
                System.Net.NetworkCredential("registration@mailhost.example", "YOUR_SMTP_PASSWORD") ' login of the no-reply adress
                smclient.Port = 587 'the smtp port witch will be used 
                smclient.Host = My.Settings.SmtpHost ' the smtp host, an application setting in app.config
                smclient.EnableSsl = True

                Dim message = New MailMessage() ' create a new message
                message.From = New MailAddress("registration@mailhost.example") ' choise an email adress the message is send from
                message.To.Add("registration@mailhost.example") ' the registration mailbox receives the message
                ' RegMail holds one entry here, so the body ends up as that entry.
                For Each s As String In My.Settings.RegMail
                    message.Body = s ' all the text the user has input will be added to the message
                Next
                message.Subject = "Registration Duck Web Browser" 'the message subject will be Registration Duck Web Browser


                ' Send throws when delivery fails, so the thanks and both closes run only after a
                ' successful send.
                smclient.Send(message) ' send the message to the registration mailbox
                MsgBox("Thank you for registering    You will soon recive a message with a registration code")
                Me.Close() ' close  this window 
                Form6.Close()
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close() ' Register Later closes this window
    End Sub
End Class
