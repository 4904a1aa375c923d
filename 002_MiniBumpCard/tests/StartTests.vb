Imports Settings = Mini_Bump_Card.My.MySettings

''' <summary>
''' Checks startup. Saved options are applied and only Register is enabled, while a world without a
''' chat file brings a warning and leaves the card hidden.
''' </summary>
Public Class StartTests
    Inherits World

    <Fact>
    Public Sub StartsWithOnlyRegisterAndTheSavedOptions()
        Say("Host: hello")
        Settings.Default.AlwaysOnTop = "Yes"
        Settings.Default.AutoSendOn = "Yes"
        Settings.Default.ShowHideWindow = "No"
        ' Start returns Nothing when no message box opened.
        Assert.Null(Start())
        Assert.True(Card.btnRegister.Enabled)
        Assert.False(Card.btnGet.Enabled Or Card.btnSend.Enabled Or Card.btnBump.Enabled)
        Assert.True(Card.TopMost)
        Assert.Equal("Auto Send", Card.btnSend.Text)
        Assert.Equal(Card.GroupBox_settings.Left, Card.ClientSize.Width)
    End Sub

    <Fact>
    Public Sub WithoutTheWorldWarnsAndCloses()
        Assert.Equal("MetroWorlds not found!", Start())
        Assert.False(Card.Visible)
    End Sub
End Class
