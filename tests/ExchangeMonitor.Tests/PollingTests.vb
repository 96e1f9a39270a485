''' <summary>
''' Drives one poll at a time through Tick against server folders written by Server, then checks
''' each panel's list of queue names and counts, its total label and colour, and its progress bar. A
''' panel is polled only when its Active box is ticked, and each poll first blanks every panel, then
''' fills the ticked ones in turn.
''' </summary>
Public Class PollingTests
    <Fact>
    Public Sub TickListsAndTotalsEachTickedServer()
        NewWmiData()
        ' The zero-count queue is expected to be left out of the list, so mail1 shows only two
        ' name and count pairs.
        Server("mail1", "empty,0", "inbound,12", "outbound,130")
        Server("mail2", "idle,0")
        Using form As New Form1
            form.Show()
            form.servername1.Text = "mail1"
            form.PAactive.Checked = True
            form.servername2.Text = "mail2"
            form.RCActive.Checked = True
            ' Panel three names a server but is left unticked, so it must stay blank, with a
            ' single-space label.
            form.servername3.Text = "mail1"
            Tick(form)
            Assert.Equal({"inbound", "12", "outbound", "130"}, Rows(form.PAListBox))
            Assert.Equal("142", form.PALabel.Text)
            ' The total 142 (12 + 130) is shown whole on the label, but the bar stops at 100.
            Assert.Equal(100, form.PAProgressBar.Value)
            Assert.Equal(Color.Black, form.PALabel.ForeColor)
            Assert.Empty(Rows(form.RCListBox))
            Assert.Equal("0", form.RCLabel.Text)
            ' A reachable server with nothing queued shows 0 in red, the same as an unreachable
            ' one.
            Assert.Equal(Color.Red, form.RCLabel.ForeColor)
            Assert.Empty(Rows(form.TNListBox))
            Assert.Equal(" ", form.TNLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnreachableServerShowsZeroAndTheNextIsPolled()
        NewWmiData()
        Server("mail2", "inbound,7")
        Using form As New Form1
            form.Show()
            form.servername1.Text = "gone"
            form.PAactive.Checked = True
            form.servername2.Text = "mail2"
            form.RCActive.Checked = True
            form.servername3.Text = "gone"
            form.TNActive.Checked = True
            Tick(form)
            Assert.Empty(Rows(form.PAListBox))
            Assert.Equal("0", form.PALabel.Text)
            Assert.Equal(Color.Red, form.PALabel.ForeColor)
            Assert.Equal({"inbound", "7"}, Rows(form.RCListBox))
            Assert.Equal("7", form.RCLabel.Text)
            ' A later unreachable server shows nothing of the server polled before it.
            Assert.Empty(Rows(form.TNListBox))
            Assert.Equal("0", form.TNLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachTickBlanksThePanelsFirst()
        NewWmiData()
        Server("mail1", "inbound,12")
        Server("mail2", "inbound,30")
        Using form As New Form1
            form.Show()
            form.servername1.Text = "mail1"
            form.PAactive.Checked = True
            form.servername2.Text = "mail2"
            form.RCActive.Checked = True
            Tick(form)
            ' Rewriting mail1's file and unticking panel two shows that nothing from the first
            ' poll survives the second.
            Server("mail1", "outbound,5")
            form.RCActive.Checked = False
            Tick(form)
            Assert.Equal({"outbound", "5"}, Rows(form.PAListBox))
            Assert.Equal("5", form.PALabel.Text)
            Assert.Equal(5, form.PAProgressBar.Value)
            Assert.Empty(Rows(form.RCListBox))
            Assert.Equal(" ", form.RCLabel.Text)
            Assert.Equal(0, form.RCProgressBar.Value)
        End Using
    End Sub
End Class
