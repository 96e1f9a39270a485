' Polls mail queue counts over WMI for up to six servers each time a timer fires, and shows each
' server's non-empty queues, message total and a progress bar in its own panel. Start and pause
' turn the timer on and off, and a loaded text file fills the server name boxes and ticks their
' checkboxes. When a server's total goes over its threshold, the tick puts the server name and
' total into hiddenval and hiddenval2 and then calls sendmail, which reads those two fields to
' build the alert message.
Option Strict Off
Option Explicit On

Imports System.Management
Imports System.Web.Mail
Imports System.IO

Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Path picked in the open dialog; only Button1_Click sets and reads it.
    ''' </summary>
    Private strfilename As String ' File name

    ''' <summary>
    ''' PictureBox3 stays hidden until start_Click shows it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox3.Visible = False
    End Sub

    ''' <summary>
    ''' Each tick first blanks all six panels, unchecked ones included, so a server switched off
    ''' shows no stale numbers. It then polls each checked server in a fixed order. Several servers
    ''' over threshold in one tick send one mail each.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Once this is set, a statement that raises an error is skipped and the next one runs, so
        ' a server that fails to connect or answer does not stop the later servers being polled.
        On Error Resume Next
        RCLabel.Text = " "
        RCProgressBar.Value = 0
        RCListBox.Items.Clear()

        TNLabel.Text = " "
        TNProgressBar.Value = 0
        TNListBox.Items.Clear()

        PALabel.Text = " "
        PAProgressBar.Value = 0
        PAListBox.Items.Clear()

        MDlabel.Text = " "
        MDProgressBar.Value = 0
        MDListBox.Items.Clear()


        extra1label1.Text = " "
        extra1ProgressBar1.Value = 0
        extra1ListBox1.Items.Clear()


        extra2label2.Text = " "
        extra2ProgressBar2.Value = 0
        extra2ListBox2.Items.Clear()

        ' Every server below shares these options: calls run under the caller's identity, and
        ' packet privacy encrypts the WMI traffic.
        Dim options As New ConnectionOptions

        With options
            .Impersonation = System.Management.ImpersonationLevel.Impersonate
            .Authentication = System.Management.AuthenticationLevel.PacketPrivacy
        End With        ' set the impersonation and authentication levels

        Dim ManagementScope As ManagementScope
        Dim exchangemailQueue As ManagementObject
        Dim searcher As ManagementObjectSearcher
        Dim exchangemailQueues As ManagementObjectCollection
        Dim servername As String


        'Exchange Routing Controllor Queue
        If PAactive.Checked = True Then
            servername = servername1.Text
            ' The scope is built from whatever is in the name box, so a changed name is picked up
            ' on the next tick.
            ManagementScope = New ManagementScope("\\" & servername & "\root\cimv2\applications\exchange", options)
            ManagementScope.Connect()

            ' The query returns only queues that hold at least one message, so empty queues never
            ' show in the list.
            searcher = New ManagementObjectSearcher(ManagementScope.Path.ToString(), "Select queuename , NumberOfMessages  From ExchangeQueue where NumberOfMessages > 0")

            ' Both cleared first: a failed query then lists nothing, not the previous server's
            ' queues.
            exchangemailQueues = Nothing
            exchangemailQueue = Nothing
            exchangemailQueues = searcher.Get()

            PAListBox.Items.Clear()
            ' Late-bound Object, which Option Strict Off allows. It starts as Integer 0 and
            ' becomes Decimal once a count is added.
            Dim totals As Object
            totals = 0
            For Each exchangemailQueue In exchangemailQueues

                ' Each queue adds two rows: its name, then its message count.
                PAListBox.Items.Add(exchangemailQueue.GetPropertyValue("queuename"))
                PAListBox.Items.Add(exchangemailQueue.GetPropertyValue("NumberOfMessages"))
                totals = totals + Convert.ToDecimal(exchangemailQueue.GetPropertyValue("NumberOfMessages"))


            Next
            'This code is to provide notificationof X number of emails
            If IsNumeric(PAthreshold.Text) AndAlso totals > PAthreshold.Text Then
                ' These must be set before sendmail, because it builds the body from these two
                ' controls.
                hiddenval.Text = servername1.Text
                hiddenval2.Text = totals
                sendmail()
            End If

            ' The label shows the real total before clamping. Queues of 30 and 80 show "110".
            PALabel.Text = totals
            ' Clamping keeps the progress bar value at 100 or less: 110 becomes 100.
            If totals > 100 Then
                totals = 100
            End If
            ' Red marks a total of zero, which happens when no queue holds messages or when the
            ' query returned nothing.
            If totals = 0 Then
                PALabel.ForeColor = Color.Red
            Else
                PALabel.ForeColor = Color.Black
            End If
            PAProgressBar.Value = totals
        End If
        'Exchange Remote Connector Queue
        If RCActive.Checked = True Then
            ' Same steps as the first server, using servername2, RCthreshold and the RC controls.
            servername = servername2.Text
            ManagementScope = New ManagementScope("\\" & servername & "\root\cimv2\applications\exchange", options)
            ManagementScope.Connect()

            searcher = New ManagementObjectSearcher(ManagementScope.Path.ToString(), "Select queuename , NumberOfMessages  From ExchangeQueue where NumberOfMessages > 0")

            exchangemailQueues = Nothing
            exchangemailQueue = Nothing
            exchangemailQueues = searcher.Get()

            RCListBox.Items.Clear()
            Dim totals2 As Object

            totals2 = 0
            For Each exchangemailQueue In exchangemailQueues
                RCListBox.Items.Add(exchangemailQueue.GetPropertyValue("queuename"))
                RCListBox.Items.Add(exchangemailQueue.GetPropertyValue("NumberOfMessages"))
                totals2 = totals2 + Convert.ToDecimal(exchangemailQueue.GetPropertyValue("NumberOfMessages"))
            Next

            'This code is to provide notificationof X number of emails
            If IsNumeric(RCthreshold.Text) AndAlso totals2 > RCthreshold.Text Then
                hiddenval.Text = servername2.Text
                hiddenval2.Text = totals2
                sendmail()
            End If

            RCLabel.Text = totals2
            If totals2 > 100 Then
                totals2 = 100
            End If
            If totals2 = 0 Then
                RCLabel.ForeColor = Color.Red
            Else
                RCLabel.ForeColor = Color.Black
            End If
            RCProgressBar.Value = totals2
        End If

        'Exchange Transport Nexthop  Queues
        If TNActive.Checked = True Then
            ' Same steps as the first server, using servername3, TNthreshold and the TN controls.
            servername = servername3.Text
            ManagementScope = New ManagementScope("\\" & servername & "\root\cimv2\applications\exchange", options)
            ManagementScope.Connect()

            searcher = New ManagementObjectSearcher(ManagementScope.Path.ToString(), "Select queuename , NumberOfMessages  From ExchangeQueue where NumberOfMessages > 0")

            exchangemailQueues = Nothing
            exchangemailQueue = Nothing
            exchangemailQueues = searcher.Get()

            TNListBox.Items.Clear()
            Dim totals3 As Object

            totals3 = 0
            For Each exchangemailQueue In exchangemailQueues
                TNListBox.Items.Add(exchangemailQueue.GetPropertyValue("queuename"))
                TNListBox.Items.Add(exchangemailQueue.GetPropertyValue("NumberOfMessages"))
                totals3 = totals3 + Convert.ToDecimal(exchangemailQueue.GetPropertyValue("NumberOfMessages"))
            Next
            'This code is to provide notificationof X number of emails
            If IsNumeric(TNthreshold.Text) AndAlso totals3 > TNthreshold.Text Then
                hiddenval.Text = servername3.Text
                hiddenval2.Text = totals3
                sendmail()
            End If

            TNLabel.Text = totals3
            If totals3 > 100 Then
                totals3 = 100
            End If
            If totals3 = 0 Then
                TNLabel.ForeColor = Color.Red
            Else
                TNLabel.ForeColor = Color.Black
            End If

            TNProgressBar.Value = totals3
        End If

        'Exchange down stream servers Queue
        If MDActive.Checked = True Then
            ' Same steps as the first server, using servername4, mdthreshold and the MD controls.
            servername = servername4.Text
            ManagementScope = New ManagementScope("\\" & servername & "\root\cimv2\applications\exchange", options)
            ManagementScope.Connect()

            searcher = New ManagementObjectSearcher(ManagementScope.Path.ToString(), "Select queuename , NumberOfMessages  From ExchangeQueue where NumberOfMessages > 0")

            exchangemailQueues = Nothing
            exchangemailQueue = Nothing
            exchangemailQueues = searcher.Get()

            MDListBox.Items.Clear()
            Dim totals4 As Object

            totals4 = 0
            For Each exchangemailQueue In exchangemailQueues
                MDListBox.Items.Add(exchangemailQueue.GetPropertyValue("queuename"))
                MDListBox.Items.Add(exchangemailQueue.GetPropertyValue("NumberOfMessages"))
                totals4 = totals4 + Convert.ToDecimal(exchangemailQueue.GetPropertyValue("NumberOfMessages"))
            Next

            'This code is to provide notificationof X number of emails
            If IsNumeric(mdthreshold.Text) AndAlso totals4 > mdthreshold.Text Then
                hiddenval.Text = servername4.Text
                hiddenval2.Text = totals4

                sendmail()
            End If

            MDlabel.Text = totals4
            If totals4 > 100 Then
                totals4 = 100
            End If
            If totals4 = 0 Then
                MDlabel.ForeColor = Color.Red
            Else
                MDlabel.ForeColor = Color.Black
            End If
            MDProgressBar.Value = totals4
        End If

        'Extra Server 1
        If extra1checkbox1.Checked = True Then
            ' Same steps as the first server, using servername5, extra1threshold1 and the extra1
            ' controls.
            servername = servername5.Text
            ManagementScope = New ManagementScope("\\" & servername & "\root\cimv2\applications\exchange", options)
            ManagementScope.Connect()

            searcher = New ManagementObjectSearcher(ManagementScope.Path.ToString(), "Select queuename , NumberOfMessages  From ExchangeQueue where NumberOfMessages > 0")

            exchangemailQueues = Nothing
            exchangemailQueue = Nothing
            exchangemailQueues = searcher.Get()

            extra1ListBox1.Items.Clear()
            Dim totals5 As Object

            totals5 = 0
            For Each exchangemailQueue In exchangemailQueues
                extra1ListBox1.Items.Add(exchangemailQueue.GetPropertyValue("queuename"))
                extra1ListBox1.Items.Add(exchangemailQueue.GetPropertyValue("NumberOfMessages"))
                totals5 = totals5 + Convert.ToDecimal(exchangemailQueue.GetPropertyValue("NumberOfMessages"))
            Next

            'This code is to provide notificationof X number of emails
            If IsNumeric(extra1threshold1.Text) AndAlso totals5 > extra1threshold1.Text Then
                hiddenval.Text = servername5.Text
                hiddenval2.Text = totals5

                sendmail()
            End If

            extra1label1.Text = totals5
            If totals5 > 100 Then
                totals5 = 100
            End If
            If totals5 = 0 Then
                extra1label1.ForeColor = Color.Red
            Else
                extra1label1.ForeColor = Color.Black
            End If
            extra1ProgressBar1.Value = totals5
        End If

        'Extra Server 2
        If extra2CheckBox2.Checked = True Then
            ' Same steps as the first server, using servername6, extra2threshold2 and the extra2
            ' controls.
            servername = servername6.Text
            ManagementScope = New ManagementScope("\\" & servername & "\root\cimv2\applications\exchange", options)
            ManagementScope.Connect()

            searcher = New ManagementObjectSearcher(ManagementScope.Path.ToString(), "Select queuename , NumberOfMessages  From ExchangeQueue where NumberOfMessages > 0")

            exchangemailQueues = Nothing
            exchangemailQueue = Nothing
            exchangemailQueues = searcher.Get()

            extra2ListBox2.Items.Clear()
            Dim totals6 As Object

            totals6 = 0
            For Each exchangemailQueue In exchangemailQueues
                extra2ListBox2.Items.Add(exchangemailQueue.GetPropertyValue("queuename"))
                extra2ListBox2.Items.Add(exchangemailQueue.GetPropertyValue("NumberOfMessages"))
                totals6 = totals6 + Convert.ToDecimal(exchangemailQueue.GetPropertyValue("NumberOfMessages"))
            Next

            'This code is to provide notificationof X number of emails
            If IsNumeric(extra2threshold2.Text) AndAlso totals6 > extra2threshold2.Text Then
                hiddenval.Text = servername6.Text
                hiddenval2.Text = totals6

                sendmail()
            End If

            extra2label2.Text = totals6
            If totals6 > 100 Then
                totals6 = 100
            End If
            If totals6 = 0 Then
                extra2label2.ForeColor = Color.Red
            Else
                extra2label2.ForeColor = Color.Black
            End If
            ' The clamped value feeds the bar, while the label above keeps the full total.
            extra2ProgressBar2.Value = totals6
        End If

    End Sub


    ''' <summary>
    ''' The interval is read only here, and TextBox1 is locked while the timer runs, so the interval
    ''' can change only after a pause. The first poll comes one full interval after the click, not
    ''' at once.
    ''' </summary>
    Private Sub start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start.Click
        ' Minutes to milliseconds: "5" gives 300000. A box that holds no number above 0 gives the
        ' one-minute floor.
        If IsNumeric(TextBox1.Text) AndAlso CDbl(TextBox1.Text) > 0 Then Timer1.Interval = CDbl(TextBox1.Text) * 60000 Else Timer1.Interval = 60000

        ' Fractional minutes can come in under the floor: "0.5" gives 30000, which this raises to
        ' 60000.
        If Timer1.Interval < 60000 Then
            Timer1.Interval = 60000
        End If

        Timer1.Enabled = True
        PictureBox3.Visible = True
        PictureBox2.Visible = True
        TextBox1.ReadOnly = True

    End Sub

    ''' <summary>
    ''' Reverses start_Click: stops polling, hides both pictures and unlocks the interval box for
    ''' the next start.
    ''' </summary>
    Private Sub pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pause.Click
        Timer1.Enabled = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        TextBox1.ReadOnly = False

    End Sub


    ''' <summary>
    ''' Sends one alert made from hiddenval (server name) and hiddenval2 (total), which the tick
    ''' sets just before the call. Errors are skipped, so a failed send leaves the tick running and
    ''' no message appears.
    ''' </summary>
    Private Sub sendmail()
        On Error Resume Next
        Dim objMessage As MailMessage
        objMessage = New MailMessage

        ' Recipients come straight from the admin box text.
        objMessage.To = admin.Text
        objMessage.From = "Exchange@alerts.example"
        objMessage.Subject = "Exchange Queue Alarm "
        ' The body reads as the server name, then " has ", the unclamped total and " mail stuck in
        ' the queues".
        objMessage.Body = hiddenval.Text & " has " & hiddenval2.Text & " mail stuck in the queues"
        ' SmtpServer is a shared setting on SmtpMail. It is set again before each send, so an
        ' edited box takes effect on the next alert.
        SmtpMail.SmtpServer = smtpserver.Text
        SmtpMail.Send(objMessage)


    End Sub

    ''' <summary>
    ''' Loads a plain text file whose first six lines are server names, in panel order one to six.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next

        OpenFileDialog1.ShowDialog()

        strfilename = OpenFileDialog1.FileName

        If OpenFileDialog1.FileName <> "" Then

            ' The reader is closed at the end of this branch, after all six lines are read.
            Dim objReader As New StreamReader(strfilename)

            ''This is not the best way to get the configuration file, however it will do for now.
            servername1.Text = objReader.ReadLine
            ' A non-empty line ticks that server's checkbox. An empty line leaves the checkbox as
            ' it was and does not clear it.
            If servername1.Text <> "" Then
                PAactive.Checked = True
            End If
            servername2.Text = objReader.ReadLine
            If servername2.Text <> "" Then
                RCActive.Checked = True
            End If
            servername3.Text = objReader.ReadLine
            If servername3.Text <> "" Then
                TNActive.Checked = True
            End If
            servername4.Text = objReader.ReadLine
            If servername4.Text <> "" Then
                MDActive.Checked = True
            End If
            ' Lines five and six fill the two extra server panels the same way.
            servername5.Text = objReader.ReadLine
            If servername5.Text <> "" Then
                extra1checkbox1.Checked = True
            End If
            servername6.Text = objReader.ReadLine
            If servername6.Text <> "" Then
                extra2CheckBox2.Checked = True
            End If
            ' Releases the file so it can be edited or loaded again.
            objReader.Close()
        End If

    End Sub
End Class
