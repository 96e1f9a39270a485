<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time, by the assembly attribute above, since they share the WMI_DATA_DIR
''' variable and Application.OpenForms.
''' </summary>
Public Class WindowTests
    <Fact>
    Public Sub OpenTheMainWindow()
        Using form As New Form1
            form.Show()
            Assert.Equal("Flashlight for Exchange - Trial Version", form.Text)
            Assert.Equal(New Size(1064, 128), form.PictureBox1.Image.Size)
            Assert.Equal(New Size(1000, 118), form.PictureBox2.Image.Size)
            Assert.Equal(New Size(112, 40), form.PictureBox3.Image.Size)
            ' PictureBox3 stays hidden until the timer is started.
            Assert.False(form.PictureBox3.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub StartAndStopTheTimer()
        Using form As New Form1
            form.Show()
            form.TextBox1.Text = "5"
            form.start.PerformClick()
            ' TextBox1 holds minutes: 5 × 60,000 ms = 300000.
            Assert.Equal(300000, form.Timer1.Interval)
            Assert.True(form.Timer1.Enabled)
            Assert.True(form.PictureBox2.Visible)
            Assert.True(form.PictureBox3.Visible)
            ' Start locks the interval box while the timer runs, and pause unlocks it.
            Assert.True(form.TextBox1.ReadOnly)

            form.pause.PerformClick()
            Assert.False(form.Timer1.Enabled)
            Assert.False(form.PictureBox2.Visible)
            Assert.False(form.PictureBox3.Visible)
            Assert.False(form.TextBox1.ReadOnly)

            ' Under a minute is raised to the one-minute floor.
            form.TextBox1.Text = "0.5"
            form.start.PerformClick()
            Assert.Equal(60000, form.Timer1.Interval)
            form.pause.PerformClick()

            ' So are a blank box and 0.
            For Each interval As String In {"", "0"}
                ' Each pass first starts and pauses at 5 minutes, leaving 300000 set, so the 60000
                ' checked next can only come from the blank or zero entry.
                form.TextBox1.Text = "5"
                form.start.PerformClick()
                form.pause.PerformClick()
                form.TextBox1.Text = interval
                form.start.PerformClick()
                Assert.Equal(60000, form.Timer1.Interval)
                ' A blank or zero interval still starts the timer rather than being refused.
                Assert.True(form.Timer1.Enabled)
                form.pause.PerformClick()
            Next
        End Using
    End Sub
End Class
