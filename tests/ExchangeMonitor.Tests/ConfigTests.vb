''' <summary>
''' Checks that Load Config copies each line of the chosen file into the matching server name box
''' and ticks that panel's Active box only when the line is not blank, and that an empty file name
''' changes nothing.
''' </summary>
Public Class ConfigTests
    ''' <summary>
    ''' Clicks Load Config with the dialog's file name preset, and cancels the modal dialog from a
    ''' timer; Button1_Click reads FileName whatever the dialog returns.
    ''' </summary>
    Private Shared Sub LoadConfig(ByVal form As Form1, ByVal fileName As String)
        form.OpenFileDialog1.FileName = fileName
        ' PerformClick below does not return until the modal dialog closes, so the dialog is
        ' closed from this timer, whose ticks still run in the dialog's message loop; stopping it
        ' first keeps it to one close.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    Application.OpenForms.Cast(Of Form).First(Function(open) open IsNot form).Close()
                                End Sub
        closer.Start()
        form.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub LoadConfigSetsTheNamedPanels()
        Dim config As String = Path.GetTempFileName()
        ' The blank third line leaves TNActive unchecked while the fourth line still fills its
        ' panel.
        File.WriteAllLines(config, {"mail1", "mail2", "", "mail4"})
        Using form As New Form1
            form.Show()
            LoadConfig(form, config)
            Assert.Equal({"mail1", "mail2", "", "mail4"}, {form.servername1.Text, form.servername2.Text, form.servername3.Text, form.servername4.Text})
            Assert.True(form.PAactive.Checked)
            Assert.True(form.RCActive.Checked)
            Assert.False(form.TNActive.Checked)
            Assert.True(form.MDActive.Checked)
            Assert.False(form.extra1checkbox1.Checked)
            Assert.False(form.extra2CheckBox2.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub NoFileChosenChangesNothing()
        Using form As New Form1
            form.Show()
            form.servername1.Text = "kept"
            LoadConfig(form, "")
            Assert.Equal("kept", form.servername1.Text)
            Assert.False(form.PAactive.Checked)
        End Using
    End Sub
End Class
