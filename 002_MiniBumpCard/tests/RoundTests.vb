Imports Mini_Bump_Card

''' <summary>
''' Plays rounds against a host named Dealer. Deal appends the round announcement and an encrypted
''' spin to chat. Get loads the holders and board from that spin, Place moves a holder's marble to a
''' cell, and sending writes an encrypted SpinSend line that LastReport decrypts. A report lists
''' bumps, points, two further counters, the bully count, 25 cells with -1 for empty, the round, and
''' Z.
''' </summary>
Public Class RoundTests
    Inherits World

    <Fact>
    Public Sub RegisterEspsTheHostOfTheWelcome()
        Register()
        ' The host name comes from the speaker of the welcome line, and the registration goes to
        ' that host by ESP.
        Assert.Contains("ESP to Dealer: Register me please!", Chat)
        Assert.Equal("Dealer", Card.RichTextBox2.Text)
        Assert.True(Card.btnGet.Enabled)
    End Sub

    <Fact>
    Public Sub RegisterWithoutWelcomeFindsNoHost()
        Say("Dealer: hello")
        Start()
        ' With no welcome line there is no host, so a box warns and nothing is sent.
        Assert.Equal("Host not found!", Answer(DialogResult.OK, Sub() MouseClick(Card.btnRegister)))
        Assert.False(Card.btnGet.Enabled)
        Assert.DoesNotContain("ESP to", Chat)
    End Sub

    <Fact>
    Public Sub GetFillsTheCardOnceARound()
        Register()
        Deal(3, "40123", "5........................")
        MouseClick(Card.btnGet)
        ' Holder 0 takes the spin's first code, holder 4 takes its fifth, and cell 00 takes the
        ' board's first code.
        Assert.Same(Form1.redMarble, Card.pic0.Image)
        Assert.Same(Form1.purpleMarble, Card.pic4.Image)
        Assert.Same(Form1.yellowMarble, Card.pic00.Image)
        Assert.Equal("3", Card.lblRound.Text)
        ' A second Get in the same round is refused until the marbles are sent.
        Assert.Equal("Marbles Not Sent!", Answer(DialogResult.OK, Sub() MouseClick(Card.btnGet)))
    End Sub

    <Fact>
    Public Sub PlacingAMarbleScoresIt()
        Register()
        Deal(1, "40123")
        MouseClick(Card.btnGet)
        Place(0, "22")
        Assert.Same(Form1.redMarble, Cell("22").Image)
        Assert.Null(Card.pic0.Image)
        Assert.Equal("500", Card.lblPoints.Text)
        Assert.False(Card.btnSend.Enabled)
    End Sub

    <Fact>
    Public Sub FiveInARowBumpThenSend()
        Register()
        ' Five code-4 marbles fill row 1 (cells 10 to 14), and the lone marble on cell 44 is left
        ' to be bumped.
        Deal(2, "44444", "........................1")
        MouseClick(Card.btnGet)
        For i = 0 To 4
            Place(i, "1" & i)
        Next
        Assert.Null(Cell("12").Image)
        Assert.Equal("5000", Card.lblPoints.Text)
        Assert.Equal("1", Card.lblBumps.Text)
        Assert.True(Card.btnBump.Enabled And Card.Timer1.Enabled And Card.btnSend.Enabled)
        ' Send is refused while a bump is pending, and no report reaches chat.
        Assert.Equal("Select Marble to Bump!", Answer(DialogResult.OK, Sub() MouseClick(Card.btnSend)))
        Assert.DoesNotContain("SpinSend", Chat)

        Click(Cell("44"))
        Assert.Null(Cell("44").Image)
        Assert.False(Card.btnBump.Enabled Or Card.Timer1.Enabled)
        MouseClick(Card.btnSend)
        ' The report shows 1 bump, 5000 points, an empty board once the row and cell 44 are
        ' cleared, and round 2.
        Assert.Equal("1|5000|0|0|0" & String.Concat(Enumerable.Repeat("|-1", 25)) & "|2|Z", LastReport())
        Assert.True(Card.btnGet.Enabled)
    End Sub

    <Fact>
    Public Sub BullySpinIsSentAtOnce()
        Register()
        Deal(1, "84444", "3........................")
        MouseClick(Card.btnGet)
        ' Get alone sends the report: bully count 1, cell 00 still holding code 3, and round 1.
        Assert.Equal("0|0|0|0|1|3" & String.Concat(Enumerable.Repeat("|-1", 24)) & "|1|Z", LastReport())
        Assert.Equal("1", Card.lblBully.Text)
        Assert.Null(Card.pic1.Image)
    End Sub

    <Fact>
    Public Sub FullBoardIsSentAndCleared()
        ' No two cells of a line share a color, so filling the board bumps nothing.
        Register()
        ' Only cell 44 is empty, so one placement fills the board, which is reported with 250
        ' points and then emptied.
        Deal(4, "20000", "024131302424130302414130.")
        MouseClick(Card.btnGet)
        Place(0, "44")
        Assert.Null(Cell("00").Image)
        Assert.Equal("0|250|0|0|0" & String.Concat(Enumerable.Repeat("|-1", 25)) & "|4|Z", LastReport())
    End Sub

    <Fact>
    Public Sub ChatButtonsSpeak()
        Say("Dealer: ** Welcome to the Game of Bump **")
        Start()
        MouseClick(Card.btnWTG)
        Assert.EndsWith(": WTG ´" & vbLf, Chat)
        Assert.Equal("Host not found!", Answer(DialogResult.OK, Sub() MouseClick(Card.btnTYHost)))

        MouseClick(Card.btnRegister)
        MouseClick(Card.btnTYHost)
        Assert.EndsWith("ESP to Dealer: Thank you for hosting ·" & vbLf, Chat)
        ' With world button 10 active, the thanks is spoken to chat and names the host, instead of
        ' going out by ESP.
        File.WriteAllText(Path.Combine(Folder, "buttons"), "10")
        MouseClick(Card.btnTYHost)
        Assert.EndsWith(": Thank you for hosting Dealer ·" & vbLf, Chat)
    End Sub

    ' Rainbows play any color, black and bully block, and both diagonals count. The first holder's
    ' marble goes to the cell given.
    <Theory>
    <InlineData("7.444....................", "40000", "01", True)>
    <InlineData("......4....4....4....4...", "70000", "01", True)>
    <InlineData("6666.....................", "60000", "04", False)>
    <InlineData("8888.....................", "70000", "04", False)>
    <InlineData("1.....1.....1.....1......", "10000", "44", True)>
    <InlineData("........0...0...0...0....", "00000", "04", True)>
    Public Sub LinesOfFive(ByVal board As String, ByVal marbles As String, ByVal cellName As String, ByVal bumps As Boolean)
        Register()
        ' Board strings run row by row, so index 6 is cell 11 and index 24 is cell 44.
        Deal(1, marbles, board)
        MouseClick(Card.btnGet)
        Place(0, cellName)
        Assert.Equal(If(bumps, "1", "0"), Card.lblBumps.Text)
    End Sub
End Class
