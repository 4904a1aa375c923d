Imports Settings = Mini_Bump_Card.My.MySettings

''' <summary>
''' Checks Form1's menu items and saved settings with the World helpers. Toggled options and the
''' window position come back after closing and reloading settings. Auto send reports after five
''' placements, and reset returns the card to its pre-registration state. Exit asks before closing,
''' and the help items open their dialogs.
''' </summary>
Public Class MenuTests
    Inherits World

    <Fact>
    Public Sub OptionsAndPositionSurviveARestart()
        ' Any chat line creates the chat file the card needs to find the world.
        Say("Dealer: hello")
        Start()
        Card.AlwaysOnTopToolStripMenuItem.PerformClick()
        Card.SoundsOnToolStripMenuItem.PerformClick()
        Card.AutoSendToolStripMenuItem.PerformClick()
        Card.HidePointsWindowToolStripMenuItem.PerformClick()
        Card.Location = New Drawing.Point(40, 60)
        ' Closing asks a Yes/No question; the values checked below show that closing with Yes
        ' saves the options and location.
        Answer(DialogResult.Yes, AddressOf Card.Close)

        ' Reload rereads the stored settings, so the second Start sees only what closing saved.
        Settings.Default.Reload()
        Start()
        Assert.True(Card.TopMost And Card.AlwaysOnTopToolStripMenuItem.Checked)
        Assert.False(Card.SoundsOnToolStripMenuItem.Checked)
        Assert.True(Card.AutoSendToolStripMenuItem.Checked)
        Assert.Equal("Auto Send", Card.btnSend.Text)
        ' A hidden points window shows as the settings group starting exactly at the client area's
        ' right edge.
        Assert.Equal(Card.GroupBox_settings.Left, Card.ClientSize.Width)
        Assert.Equal(New Drawing.Point(40, 60), Card.Location)
    End Sub

    <Fact>
    Public Sub AutoSendSendsAfterTheFifthMarble()
        Register()
        Card.AutoSendToolStripMenuItem.PerformClick()
        Deal(1, "40123")
        MouseClick(Card.btnGet)
        For i = 0 To 4
            Place(i, "0" & i)
        Next
        ' Auto send fires after the fifth placement: 0 bumps, 1950 points, cells 00 to 04 holding
        ' codes 4, 0, 1, 2, 3, and cell 10 empty.
        Assert.StartsWith("0|1950|0|0|0|4|0|1|2|3|-1", LastReport())
        Assert.False(Card.btnSend.Enabled)
    End Sub

    <Fact>
    Public Sub ResetPutsTheCardBackToItsStart()
        Register()
        Deal(2, "40123")
        MouseClick(Card.btnGet)
        Place(0, "33")
        Card.ResetToolStripMenuItem.PerformClick()
        Assert.Null(Cell("33").Image)
        Assert.Null(Card.pic1.Image)
        Assert.Equal("0|0|0", Card.lblRound.Text & "|" & Card.lblBumps.Text & "|" & Card.lblPoints.Text)
        Assert.Equal("Host", Card.RichTextBox2.Text)
        Assert.Equal("0", Settings.Default.StartRound)
        Assert.True(Card.btnRegister.Enabled)
        Assert.False(Card.btnGet.Enabled Or Card.btnSend.Enabled Or Card.btnBump.Enabled Or Card.ResetToolStripMenuItem.Enabled)

        MouseClick(Card.btnRegister)
        Assert.True(Card.btnGet.Enabled)
    End Sub

    <Fact>
    Public Sub ExitAsksFirst()
        Say("Dealer: hello")
        Start()
        Assert.Equal("Exit Bump Card?", Answer(DialogResult.No, AddressOf Card.ExitToolStripMenuItem.PerformClick))
        Assert.True(Card.Visible)
        Answer(DialogResult.Yes, AddressOf Card.ExitToolStripMenuItem2.PerformClick)
        Assert.True(Card.IsDisposed)
    End Sub

    <Fact>
    Public Sub MenusAndBumpOpenTheirDialogs()
        Say("Dealer: hello")
        Start()
        Assert.Equal("About Mini Bump Card", Answer(DialogResult.OK, AddressOf Card.AboutBumpCardToolStripMenuItem.PerformClick))
        Assert.Equal("About Mini Bump Card", Answer(DialogResult.OK, AddressOf Card.AboutBumpToolStripMenuItem.PerformClick))
        Assert.Equal("Bump", Answer(DialogResult.OK, Sub() MouseClick(Card.btnBump)))
        Card.HowToPlayToolStripMenuItem.PerformClick()
        ' How To Play opens a non-modal window, so it is found by name instead of through Answer.
        Dim rules As Form = Application.OpenForms("Form3")
        Assert.True(rules.Visible)
        rules.Close()
    End Sub
End Class
