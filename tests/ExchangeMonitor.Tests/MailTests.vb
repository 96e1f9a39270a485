Imports netDumbster.smtp

Public Class MailTests
    <Fact>
    Public Sub TotalsOverTheThresholdMailTheAdmin()
        NewWmiData()
        Server("big", "inbound,142")
        Server("mid", "inbound,10", "outbound,20")
        Server("edge", "inbound,100")
        Using smtp As SimpleSmtpServer = SimpleSmtpServer.Start(25), form As New Form1
            form.Show()
            ' The trial build ships these locked and empty; only this test fills them.
            form.smtpserver.Text = "localhost"
            form.admin.Text = "admin@example.com"
            form.servername1.Text = "big"
            form.PAactive.Checked = True
            form.servername2.Text = "mid"
            form.RCthreshold.Text = "20"
            form.RCActive.Checked = True
            form.servername3.Text = "edge"
            form.TNActive.Checked = True
            ' A threshold that is not a number sends nothing.
            form.servername4.Text = "mid"
            form.mdthreshold.Text = ""
            form.MDActive.Checked = True
            Tick(form)
            ' The sends are over when the tick returns; the server may still be storing them.
            Threading.Thread.Sleep(500)
            Assert.Equal(2, smtp.ReceivedEmailCount)
            Dim bodies As String() = smtp.ReceivedEmail.Select(Function(mail) mail.MessageParts(0).BodyData.Trim()).OrderBy(Function(body) body).ToArray()
            Assert.Equal({"big has 142 mail stuck in the queues", "mid has 30 mail stuck in the queues"}, bodies)
            For Each mail As SmtpMessage In smtp.ReceivedEmail
                Assert.Equal("admin@example.com", mail.ToAddresses(0).Address)
                Assert.Equal("Exchange@alerts.example", mail.FromAddress.Address)
                Assert.Equal("Exchange Queue Alarm", mail.Subject.Trim())
            Next
        End Using
    End Sub
End Class
