' Runs one player's card in a round-based marble game played through captured chat text. The
' player registers with a host named in that text, Get reads the host's encoded spin line to fill
' the five rack marbles and the board grid, and Send returns the round's result as a "SpinSend|"
' message with a Base64 payload. Each round runs Register, then Get, then Send or one of the bully
' and full-board auto-send paths, and the buttons' Enabled states hold that order. Form fields
' such as the current* counters, blackMarbles, rainbowMarbles, bullyMarbles, lastChar and
' flagBoardFull carry state from Get to Send. Menu handlers toggle settings saved in My.Settings,
' and NewButtonActive briefly retitles some other windows around a DapiIsButtonActive query.
Imports System.Deployment.Application
Imports System.Runtime.InteropServices


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Window titles, read and set by RenameToVzones and UndoRenameVzones.
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    ''' <summary>
    ''' SetWindowText returns 0 when the rename fails, and RenameToVzones stops renaming that title
    ''' on a 0.
    ''' </summary>
    Private Declare Function SetWindowText Lib "user32" Alias "SetWindowTextA" (ByVal hwnd As Integer, ByVal lpString As String) As Integer
    ''' <summary>
    ''' SendMessageByNum and SendMessageByString both alias the same SendMessageA export. They
    ''' differ only in the type of lParam: an Integer here, and a String buffer in the next
    ''' declaration for receiving text.
    ''' </summary>
    Private Declare Function SendMessageByNum Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Declare Function SendMessageByString Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As String) As Integer
    ''' <summary>
    ''' These are the standard Win32 codes for reading a window's text and its length, used by
    ''' UndoRenameVzones.
    ''' </summary>
    Private Const WM_GETTEXT As Integer = &HD
    Private Const WM_GETTEXTLENGTH As Integer = &HE

    ''' <summary>
    ''' Waits the given seconds while the window keeps responding.
    ''' </summary>
    Private Sub Delay(ByVal seconds As Double)
        ' Polls every 10 ms and pumps messages with DoEvents, so clicks and other handlers can run
        ' inside the wait. Delay(1.9) loops roughly 190 times.
        Dim endTime As Date = Now.AddSeconds(seconds)
        Do While Now < endTime
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Sends the round's result as the Send button does.
    ''' </summary>
    Private Sub AutoSend()
        ' Passing btnSend with a synthetic left click runs the handler's full logic, including its
        ' refusal while btnBump is still enabled.
        btnSend_MouseClick(btnSend, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    ''' <summary>
    ''' The spin text's encoding on the wire: Base64 of its UTF-8 bytes, which holds no "|".
    ''' </summary>
    Private Function EncryptSpin(ByVal spin As String) As String
        ' The missing "|" matters because btnGet_MouseClick splits the host's line on "|" before
        ' it decodes field 0.
        Return Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(spin))
    End Function

    Private Function DecryptSpin(ByVal spin As String) As String
        ' Convert.FromBase64String throws FormatException on text that is not valid Base64, and
        ' nothing here catches it.
        Return System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(spin))
    End Function

    ''' <summary>
    ''' Walks the main diagonal from (0,0), stopping at the first empty, black or bully cell. It
    ''' counts adjacent equal pairs among the colored marbles, adds the rainbow credit and returns
    ''' True only when the total is exactly 4. The total is at most one less than the number of
    ''' cells collected, so True needs five unbroken cells.
    ''' </summary>
    Private Function CheckDiagnolSame(ByVal picMarble As PictureBox) As Boolean
        Dim sameCount As Integer = 0
        Dim colorMarbles As New List(Of PictureBox)
        Dim rainbowMarbleList As New List(Of PictureBox)
        Dim x As Integer
        Dim i As Integer

        For x = 0 To picGrid.GetUpperBound(0)
            If picGrid(x, x).Image Is Nothing Then Exit For
            If GetMarbleImageColor(picGrid(x, x).Image) = "black" Then Exit For
            If GetMarbleImageColor(picGrid(x, x).Image) = "bully" Then Exit For
            If GetMarbleImageColor(picGrid(x, x).Image) = "rainbow" Then
                rainbowMarbleList.Add(picGrid(x, x))
            Else
                colorMarbles.Add(picGrid(x, x))
            End If
        Next

        For i = 0 To colorMarbles.Count - 2
            ' Object.Equals on two Image objects compares references, so two cells match only when
            ' they hold the same Image instance. Cells are compared only with their neighbor in
            ' the list, and a rainbow between them is skipped over.
            If Object.Equals(colorMarbles(i).Image, colorMarbles(i + 1).Image) Then
                sameCount = sameCount + 1
            End If
        Next

        ' Worked cases: blue, rainbow, blue, blue, blue gives 3 pairs plus 1 rainbow = 4, so True.
        ' Four rainbows and one red give 3 + 1 = 4, so True. Five rainbows give 4, so True. Four
        ' rainbows with no colored cell give only 3.
        If rainbowMarbleList.Count = 5 Or rainbowMarbleList.Count = 4 Then
            sameCount = sameCount + rainbowMarbleList.Count - 1
            If colorMarbles.Count = 1 Then
                sameCount = sameCount + 1
            End If
        Else
            sameCount = sameCount + rainbowMarbleList.Count
        End If

        If sameCount = 4 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Applies the same scoring as CheckDiagnolSame to the other diagonal, from (4,0) up to (0,4),
    ''' with the row falling and the column rising. The hard-coded 4 assumes the grid has at least
    ''' five rows and five columns.
    ''' </summary>
    Private Function CheckDiagnolLeftSame(ByVal picMarble As PictureBox) As Boolean
        Dim sameCount As Integer = 0
        Dim col As Integer = 0
        Dim colorMarbles As New List(Of PictureBox)
        Dim rainbowMarbleList As New List(Of PictureBox)
        Dim row As Integer
        Dim i As Integer

        For row = 4 To 0 Step -1
            If picGrid(row, col).Image Is Nothing Then Exit For
            If GetMarbleImageColor(picGrid(row, col).Image) = "black" Then Exit For
            If GetMarbleImageColor(picGrid(row, col).Image) = "bully" Then Exit For
            If GetMarbleImageColor(picGrid(row, col).Image) = "rainbow" Then
                rainbowMarbleList.Add(picGrid(row, col))
            Else
                colorMarbles.Add(picGrid(row, col))
            End If
            col = col + 1
        Next

        For i = 0 To colorMarbles.Count - 2
            If Object.Equals(colorMarbles(i).Image, colorMarbles(i + 1).Image) Then
                sameCount = sameCount + 1
            End If
        Next

        If rainbowMarbleList.Count = 5 Or rainbowMarbleList.Count = 4 Then
            sameCount = sameCount + rainbowMarbleList.Count - 1
            If colorMarbles.Count = 1 Then
                sameCount = sameCount + 1
            End If
        Else
            sameCount = sameCount + rainbowMarbleList.Count
        End If

        If sameCount = 4 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Re-enabling the rack undoes the disabling that btnGet_MouseClick applies on a bully round.
    ''' </summary>
    Private Sub ClearBoardAndMarbles()
        Dim i, j As Integer

        For i = 0 To picGrid.GetUpperBound(0)
            For j = 0 To picGrid.GetUpperBound(1)
                picGrid(i, j).Image = Nothing
            Next
        Next

        pic0.Image = Nothing
        pic1.Image = Nothing
        pic2.Image = Nothing
        pic3.Image = Nothing
        pic4.Image = Nothing
        pic0.Enabled = True
        pic1.Enabled = True
        pic2.Enabled = True
        pic3.Enabled = True
        pic4.Enabled = True

    End Sub

    Private Sub AboutBumpCardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutBumpCardToolStripMenuItem.Click
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' The setting is stored as the text "Yes" or "No", not as a Boolean, so any reader must
    ''' compare against those exact strings.
    ''' </summary>
    Private Sub AlwaysOnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlwaysOnTopToolStripMenuItem.Click
        If AlwaysOnTopToolStripMenuItem.Checked = False Then
            AlwaysOnTopToolStripMenuItem.Checked = True
            Me.TopMost = True
            My.Settings.AlwaysOnTop = "Yes"
            My.Settings.Save()
        Else
            AlwaysOnTopToolStripMenuItem.Checked = False
            Me.TopMost = False
            My.Settings.AlwaysOnTop = "No"
            My.Settings.Save()
        End If
    End Sub

    Private Sub btnSend_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSend.MouseClick

        ' btnBump still being enabled means the bump choice for this round is still open, so
        ' nothing is sent.
        If btnBump.Enabled = True Then
            'not allowed to send turn until marble for Bump and points selected
            Dim MyMessageBox1 As String = "Please select marble to Bump before sending results!"
            Dim MyMessageTitle1 As String = "Select Marble to Bump!"
            Dim msgResult1 As DialogResult = MessageBox.Show(MyMessageBox1, MyMessageTitle1, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else

            ' first send may have had a bully washout so clear board
            If bullyMarbles > 0 Then
                pic0.Image = Nothing
                pic1.Image = Nothing
                pic2.Image = Nothing
                pic3.Image = Nothing
                pic4.Image = Nothing
                pic0.Enabled = True
                pic1.Enabled = True
                pic2.Enabled = True
                pic3.Enabled = True
                pic4.Enabled = True
            End If

            ' if board full then last push prior to next round so clear board for next round
            If flagBoardFull = True Then
                ClearBoardAndMarbles()
                flagBoardFull = False
            End If

            'save the board marbles for reporting and then init current counts for next round
            currentBlacks = blackMarbles
            currentRainbows = rainbowMarbles
            currentBullies = bullyMarbles
            ' GetBoardBalls begins each cell with "|", so the board joins onto the bullies count
            ' with no extra separator.
            Dim spinBoardBalls As String = GetBoardBalls()
            ' Layout: bumps|points|rainbows|blacks|bullies|cell...|round|lastChar. For example, 1
            ' bump, 3 points, no special marbles, an empty 5x5 board and round 5 give
            ' "1|3|0|0|0|-1|...|-1|5|" followed by lastChar.
            Dim spinSend As String = currentBumps & "|" & currentPoints & "|" & currentRainbows.ToString & "|" & _
                currentBlacks.ToString & "|" & currentBullies.ToString & spinBoardBalls & "|" & lblRound.Text & "|" & lastChar
            ' The whole payload is Base64 encoded, so its own "|" separators stay apart from the
            ' outer "SpinSend|" field.
            DapiESP(Me.RichTextBox2.Text, "SpinSend|" & EncryptSpin(spinSend), 5000)
            currentBlacks = 0 ' next round so reset current to zero
            currentRainbows = 0
            currentBullies = 0
            currentPoints = 0
            currentBumps = 0
            ' Turning Send off and Get on makes the next step fetching the new round's marbles.
            btnSend.Enabled = False
            btnGet.Enabled = True
            btnGet.Select()

        End If

    End Sub

    ''' <summary>
    ''' Searches the captured text from the bottom for the newest welcome line. The text before its
    ''' first ":" becomes the host name, which is stored in RichTextBox2 for every later message.
    ''' </summary>
    Private Sub btnRegister_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRegister.MouseClick

        ' Reset is enabled in advance and is turned back off below if no host is found.
        ResetToolStripMenuItem.Enabled = True
        ' A buffer of 32678 null characters and its length go to DapiGetText, and the returned
        ' text replaces RichTextBox1.
        Dim NewText As Object = New String(vbNullChar, 32678)
        Me.RichTextBox1.Text = DapiGetText(NewText, Len(NewText), 5000)

        Dim i As Integer
        For i = Me.RichTextBox1.Lines.Length - 1 To 0 Step -1
            Dim strLine As String = Me.RichTextBox1.Lines(i)
            Dim index As Integer = strLine.IndexOf("** Welcome to the Game of Bump **")
            If index = -1 Then
                Continue For
            End If

            ' Only the part before the first ":" is kept. For example, "HostA: ** Welcome to the
            ' Game of Bump **" gives "HostA".
            Dim lineParts As String() = strLine.Split(New [Char]() {":"c})
            Dim HostName As String = lineParts(0)

            DapiESP(HostName, "Register me please!", 5000)
            Me.RichTextBox2.Text = HostName

            btnRegister.Enabled = False
            btnSend.Enabled = False
            btnBump.Enabled = False
            btnGet.Enabled = True
            btnGet.Select()
            lblPoints.Text = 0
            pic0.Enabled = True
            pic1.Enabled = True
            pic2.Enabled = True
            pic3.Enabled = True
            pic4.Enabled = True
            pic0.Image = Nothing
            pic1.Image = Nothing
            pic2.Image = Nothing
            pic3.Image = Nothing
            pic4.Image = Nothing
            Exit For
        Next
        ' "Host" is the placeholder that ResetToolStripMenuItem_Click writes, so it is still
        ' present only when no welcome line matched.
        If Me.RichTextBox2.Text = "Host" Then
            ResetToolStripMenuItem.Enabled = False

            Dim MyMessageBox3 As String = "Host not found!"
            Dim MyMessageTitle3 As String = "Host not found!"
            Dim msgResult3 As DialogResult = MessageBox.Show(MyMessageBox3, MyMessageTitle3, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub btnWTG_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnWTG.MouseClick
        ' Each canned chat phrase here and in the menu handlers goes to DapiSpeak with the same
        ' 5000 argument that the other Dapi calls use.
        DapiSpeak("WTG ´", 5000)

    End Sub

    Private Sub btnGoodLuck_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnGoodLuck.MouseClick
        DapiSpeak("Good Luck Everyone ´", 5000)

    End Sub

    Private Sub btnTYHost_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnTYHost.MouseClick

        ' The "Host" placeholder means no host is registered, so there is nobody to thank.
        If Me.RichTextBox2.Text = "Host" Then
            Dim MyMessageBox As String = "Host not found!"
            Dim MyMessageTitle As String = "Host not found!"
            Dim msgResult As DialogResult = MessageBox.Show(MyMessageBox, MyMessageTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            btnTYHost.Enabled = False
            ' NewButtonActive renames windows, queries and then restores them, so the button stays
            ' disabled until this call and the chosen message finish.
            If NewButtonActive(10) Then
                'if the first button option is active we are selecting radio button 1 or 2 (most commonly used TY host choices in game)
                'normal text speak
                DapiSpeak("Thank you for hosting " + Me.RichTextBox2.Text & " ·", 5000)
            Else
                'the first button option is not active we are selecting radio button 3 (least commonly used TY host choice)
                'ESP speak via chatline as normal TY host command
                DapiESP(Me.RichTextBox2.Text, "Thank you for hosting ·", 5000)
            End If
            btnTYHost.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' The order matters: UndoRenameVzones restores only the handles that RenameToVzones recorded
    ''' in NamesChanged, and DapiIsButtonActive runs while the titles carry the "VZones " prefix.
    ''' </summary>
    Private Function NewButtonActive(ByVal ButtonNumber As Short) As Boolean
        RenameToVzones()
        NewButtonActive = DapiIsButtonActive(ButtonNumber)
        UndoRenameVzones()
    End Function

    ''' <summary>
    ''' Prefixes "VZones " to the title of every window whose title begins with "MetroWo" and is
    ''' longer than it, up to the first window of a title that refuses the rename. The handles are
    ''' kept in NamesChanged so UndoRenameVzones can restore them.
    ''' </summary>
    Private Function RenameToVzones()

        Dim Process1 As Process
        Dim ProcessArray() As Process
        Dim searcheditem, windowTitle As String
        Dim windowHandle As Integer
        ' Both lists are cleared so each call records and later restores only its own renames.
        NamesChanged.Items.Clear()
        NamesToChange.Items.Clear()
        searcheditem = "MetroWo"
        ProcessArray = Process.GetProcesses()

        For Each Process1 In ProcessArray
            windowTitle = Process1.MainWindowTitle
            ' The two negated tests keep titles longer than "MetroWo" that start with it. A title
            ' of exactly "MetroWo" is left alone.
            If Not (windowTitle.Length <= searcheditem.Length) Then
                If Not (Mid(windowTitle, 1, searcheditem.Length) <> searcheditem) Then
                    windowHandle = FindWindow(vbNullString, Process1.MainWindowTitle)
                    ' Two processes with the same title add it twice. The second pass then finds
                    ' no window with the old title, because the first pass renamed them all, and
                    ' renames nothing more.
                    NamesToChange.Items.Add(Process1.MainWindowTitle)
                End If
            End If
        Next Process1

        Dim ChangeTitle As Integer
        For ChangeTitle = 0 To NamesToChange.Items.Count - 1
            windowTitle = NamesToChange.Items(ChangeTitle).Text
            windowHandle = FindWindow(vbNullString, windowTitle)
            ' Each rename removes the old title, so FindWindow then returns the next window with
            ' the same title. The loop ends when none is left, or when a window refuses the rename,
            ' as FindWindow would keep returning that window.
            Do While windowHandle > 0

                If SetWindowText(windowHandle, "VZones " & windowTitle) = 0 Then Exit Do
                ' The handle is stored as item text and is converted back to an Integer in
                ' UndoRenameVzones.
                NamesChanged.Items.Add(windowHandle)
                windowHandle = FindWindow(vbNullString, windowTitle)
            Loop


        Next
    End Function

    ''' <summary>
    ''' Reads each recorded window's current title and writes it back without its first seven
    ''' characters, which are the "VZones " added by RenameToVzones.
    ''' </summary>
    Private Function UndoRenameVzones()

        Dim ChangeTitle As Integer
        Dim HWND As Integer
        Dim TheTitle As String
        Dim TitleLength As Long

        For ChangeTitle = 0 To NamesChanged.Items.Count - 1
            HWND = NamesChanged.Items.Item(ChangeTitle).Text
            If HWND > 0 Then
                TitleLength = SendMessageByNum(HWND, WM_GETTEXTLENGTH, 0, 0)       'get the text length
                ' One extra character leaves room for the terminating null that WM_GETTEXT writes.
                TheTitle = Space(TitleLength + 1)                                 'make a string big enough to hold the text
                TitleLength = SendMessageByString(HWND, WM_GETTEXT, TitleLength + 1, TheTitle)  'get the text
                ' Mid starts at character 8, so "VZones MetroWoX" becomes "MetroWoX" followed by
                ' whatever the buffer holds after the title.
                TheTitle = Mid(TheTitle, 8)                                 'strip off the "VZones "
                SetWindowText(HWND, TheTitle)                                   'change the titlebar

            End If
        Next ChangeTitle

    End Function

    Private Sub SoundsOnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundsOnToolStripMenuItem.Click
        If SoundsOnToolStripMenuItem.Checked = False Then
            SoundsOnToolStripMenuItem.Checked = True
            My.Settings.SoundsOn = "Yes"
            My.Settings.Save()
        Else
            SoundsOnToolStripMenuItem.Checked = True ' used to default menu items to true so false here changes opposites on first click
            SoundsOnToolStripMenuItem.Checked = False
            My.Settings.SoundsOn = "No"
            My.Settings.Save()
        End If
    End Sub
    Private Sub AutoSendToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoSendToolStripMenuItem.Click
        ' picGrid_Click reads the Send caption as the auto-send test, so it changes with the check.
        If AutoSendToolStripMenuItem.Checked = False Then
            AutoSendToolStripMenuItem.Checked = True
            btnSend.Text = "Auto Send"
            My.Settings.AutoSendOn = "Yes"
            My.Settings.Save()
        Else
            AutoSendToolStripMenuItem.Checked = False
            btnSend.Text = "Send"
            My.Settings.AutoSendOn = "No"
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Puts the card back where Form1_Load leaves it, so the player can register again.
    ''' </summary>
    Private Sub ResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolStripMenuItem.Click
        ClearBoardAndMarbles()
        ' The border highlight on the chosen rack marble is removed before the reference is
        ' dropped, so no marble stays marked.
        If picMarbleSelected IsNot Nothing Then picMarbleSelected.BorderStyle = BorderStyle.None
        picMarbleSelected = Nothing
        bumpFlag = False
        lblRound.Text = CStr(0)
        lblBumps.Text = CStr(0)
        lblPoints.Text = CStr(0)
        lblBully.Text = CStr(0)
        currentPoints = 0
        currentBumps = 0
        currentBlacks = 0
        currentRainbows = 0
        currentBullies = 0
        counterSend = 0
        ' "Host" is the placeholder that btnRegister_MouseClick and btnTYHost_MouseClick test to
        ' mean that no host is registered.
        Me.RichTextBox2.Text = "Host"
        My.Settings.StartRound = 0
        ' Timer1 makes the Bump caption flash. Stopping it may leave the caption blank, so the
        ' caption is restored on the next line.
        Timer1.Enabled = False
        btnBump.Text = "Bump"
        btnRegister.Enabled = True
        btnRegister.Select()
        btnGet.Enabled = False
        btnSend.Enabled = False
        btnBump.Enabled = False
        ResetToolStripMenuItem.Enabled = False
    End Sub

    Private Sub AboutBumpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutBumpToolStripMenuItem.Click
        Form2.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem2.Click, ExitToolStripMenuItem.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Stores in My.Settings.StartRound the round number from the newest "Get Your Marbles for
    ''' Round" line. If no such line exists, the setting is left unchanged.
    ''' </summary>
    Private Sub getRound()

        Dim NewText As Object = New String(vbNullChar, 32678)
        Me.RichTextBox1.Text = DapiGetText(NewText, Len(NewText), 5000)

        Dim i As Integer
        For i = Me.RichTextBox1.Lines.Length - 1 To 0 Step -1
            Dim strLine As String = Me.RichTextBox1.Lines(i)
            Dim index As Integer = strLine.IndexOf("** Get Your Marbles for Round")
            If index = -1 Then
                Continue For
            End If

            Dim lineParts As String() = strLine.Split(New [Char]() {":"c})
            Dim strRoundNumList As String = lineParts(1)
            ' The text after the colon starts with a space, so the split yields "", "**", "Get",
            ' "Your", "Marbles", "for", "Round", "12", and index 7 holds the number. Left keeps at
            ' most two characters, so "7" stays "7". A line with fewer words throws
            ' IndexOutOfRangeException.
            Dim roundWords As String() = Split(strRoundNumList, " ")
            Dim strRoundNum As String = Strings.Left(roundWords(7), 2)
            My.Settings.StartRound = strRoundNum

            Exit For
        Next

    End Sub

    Private Sub btnGet_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnGet.MouseClick

        getRound()
        ' lblRound holds the last round loaded. If it equals the round just announced, the host
        ' has not started a newer round yet.
        If lblRound.Text = My.Settings.StartRound Then
            Dim MyMessageBox2 As String = "Marbles for new round have not been sent yet!"
            Dim MyMessageTitle2 As String = "Marbles Not Sent!"
            Dim msgResult2 As DialogResult = MessageBox.Show(MyMessageBox2, MyMessageTitle2, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'get ESP text into RichTextBox1
        Dim NewText As Object = New String(vbNullChar, 32678)
        ' The text is fetched again here, after getRound's fetch, so the spin search works on the
        ' freshest capture.
        Me.RichTextBox1.Text = DapiGetText(NewText, Len(NewText), 5000)

        ' reset remaining marbles list and counters
        Dim boardRack As String
        Dim parsingSpin() As String
        Dim digit As Integer
        Dim boardBalls As String
        Dim parsingBalls As String()
        Dim x As Integer
        Dim y As Integer
        Dim boardSpins As String
        Dim i As Integer
        Dim j As Integer
        spinMarbles = ""
        blackMarbles = 0
        bullyMarbles = 0
        rainbowMarbles = 0
        ' The prefix matches only spin lines from the registered host, whose name is stored in
        ' RichTextBox2.
        Dim spinPrefix As String = "ESP from " & Me.RichTextBox2.Text & ": Spin|"

        'loops from the bottom of textbox looking for the host's board spin

        Dim i1 As Integer
        For i1 = Me.RichTextBox1.Lines.Length - 1 To 0 Step -1
            Dim strLine As String = Me.RichTextBox1.Lines(i1)

            If strLine.StartsWith(spinPrefix) Then

                ' Take the spin string then parse numbers and populate board images and marbles
                boardBalls = strLine.Substring(spinPrefix.Length)
                ' Only field 0 after the prefix is decoded. The rest of the line is ignored.
                parsingBalls = boardBalls.Split(New Char() {"|"c})
                boardSpins = DecryptSpin(parsingBalls(0))

                ' need to find last character for use later in vezoops
                lastChar = boardSpins.Substring(boardSpins.Length - 1)
                ' The last character is removed before splitting so that it does not stick to the
                ' final board field.
                boardSpins = boardSpins.Remove(boardSpins.Length - 1)

                ' Decoded layout: rack digits | round | bumps | points | field 4, which is skipped
                ' | board cells in row order.
                parsingSpin = boardSpins.Split(New Char() {"|"c})
                For x = 0 To 4
                    ' Subtracting 48 from the character code turns "0" through "9" into 0 through
                    ' 9. For example, "30718" gives 3, 0, 7, 1, 8 and counts one rainbow and one
                    ' bully. The codes 6, 7 and 8 match the black, rainbow and bully codes in
                    ' GetBoardBalls.
                    digit = AscW(parsingSpin(0).Chars(x)) - 48
                    picMarbles(x).Image = GetMarbleImage(digit)
                    spinMarbles = spinMarbles + digit.ToString
                    If digit = 6 Then blackMarbles = blackMarbles + 1
                    If digit = 7 Then rainbowMarbles = rainbowMarbles + 1
                    If digit = 8 Then bullyMarbles = bullyMarbles + 1
                Next x

                ' A bully marble locks the rack and allows sending at once. BullyAutoSend later
                ' unlocks the rack.
                If bullyMarbles > 0 Then
                    pic0.Enabled = False
                    pic1.Enabled = False
                    pic2.Enabled = False
                    pic3.Enabled = False
                    pic4.Enabled = False
                    ' Adding 0 leaves the value unchanged and rewrites the label as plain integer
                    ' text. Convert.ToInt32 throws if the label is not numeric.
                    lblPoints.Text = Convert.ToInt32(lblPoints.Text) + 0
                    btnSend.Enabled = True

                End If

                ' parse out game round, number of bump its and points from other parsing section using size of parsingSpin array
                lblRound.Text = parsingSpin(1)
                lblBumps.Text = parsingSpin(2)
                lblPoints.Text = parsingSpin(3)

                ' build strings for parsing based on size of individual parsingSpin element from split of "|"
                Dim parsingBoard As String = ""
                For i = 5 To parsingSpin.Length - 1
                    parsingBoard = parsingBoard & "|" & parsingSpin(i)
                Next i
                Dim boardCells As String() = parsingBoard.Split(New Char() {"|"c})

                ' clear board

                For x = 0 To picGrid.GetUpperBound(0)
                    For y = 0 To picGrid.GetUpperBound(1)
                        picGrid(x, y).Image = Nothing
                    Next
                Next

                ' Start at 1 because element 0 of boardCells is the empty string before the
                ' leading "|".
                j = 1


                For x = 0 To picGrid.GetUpperBound(0)
                    For y = 0 To picGrid.GetUpperBound(1)
                        ' Only the first character of each cell is read, so the "-1" that
                        ' GetBoardBalls writes for an empty cell reads as "-" and leaves the cell
                        ' blank. Cells are read row by row, the same order GetBoardBalls writes
                        ' them, and a board with too few fields throws IndexOutOfRangeException.
                        boardRack = boardCells(j)
                        If Not boardRack(0).ToString().Equals("-") Then
                            picGrid(x, y).Image = GetMarbleImage(CInt(boardRack(0).ToString()))
                        End If
                        j = j + 1
                    Next
                Next

                ' Get is turned off only when a spin line was found. Otherwise the board is left
                ' as it was and the button stays available.
                btnGet.Enabled = False
                Exit For
            End If

        Next i1

        ' play sound if enabled
        If SoundsOnToolStripMenuItem.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\get.wav")
        ' My.Computer.Audio.Play plays in the background, and each new call stops the sound
        ' already playing. When several counts are nonzero, the last sound started is the one
        ' heard through to its end.
        If blackMarbles > 0 Then
            If SoundsOnToolStripMenuItem.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\bonk.wav")
        End If
        If rainbowMarbles > 0 Then
            If SoundsOnToolStripMenuItem.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\rainbow.wav")
        End If
        If bullyMarbles > 0 Then
            If SoundsOnToolStripMenuItem.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\whammy.wav")
            ' clear board
            BullyAutoSend()

        End If

    End Sub

    Private Sub WTGDPWinnersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTGDPWinnersToolStripMenuItem.Click
        DapiSpeak("WTG DP Winners ´", 5000)
    End Sub

    Private Sub WTGWinnersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTGWinnersToolStripMenuItem.Click
        DapiSpeak("WTG Winners ´", 5000)

    End Sub

    Private Sub GLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GLToolStripMenuItem.Click
        DapiSpeak("Good Luck ´", 5000)

    End Sub

    Private Sub btnBump_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBump.MouseClick
        Form4.ShowDialog()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Swapping between "Bump" and an empty caption on each tick makes the button flash.
        If btnBump.Text = "Bump" Then
            btnBump.Text = ""
        Else
            btnBump.Text = "Bump"
        End If

    End Sub

    Private Sub AwwwToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DapiSpeak("Awwwww ±", 5000)
    End Sub

    Private Sub ShowPointsWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowPointsWindowToolStripMenuItem.Click
        My.Settings.ShowHideWindow = "Yes"
        My.Settings.Save()
        LargeSize()
    End Sub

    Private Sub HidePointsWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HidePointsWindowToolStripMenuItem.Click
        My.Settings.ShowHideWindow = "No"
        My.Settings.Save()
        SmallSize()
    End Sub

    ''' <summary>
    ''' Setting the client width to the settings group box's left edge cuts off that box and
    ''' everything to its right. LargeSize widens the window to the box's right edge, and both sizes
    ''' keep the height at the box's bottom.
    ''' </summary>
    Public Sub SmallSize()
        HidePointsWindowToolStripMenuItem.Visible = False
        ShowPointsWindowToolStripMenuItem.Visible = True
        Me.ClientSize = New System.Drawing.Size(GroupBox_settings.Location.X, GroupBox_settings.Location.Y + GroupBox_settings.Height)

    End Sub

    Public Sub LargeSize()
        HidePointsWindowToolStripMenuItem.Visible = True
        ShowPointsWindowToolStripMenuItem.Visible = False
        Me.ClientSize = New System.Drawing.Size(GroupBox_settings.Location.X + GroupBox_settings.Width, GroupBox_settings.Location.Y + GroupBox_settings.Height)
    End Sub

    ''' <summary>
    ''' Waits 1.9 seconds with Delay, during which the form keeps handling events, then clears the
    ''' rack and sends a result with no bumps or points and one bully. Its payload has the same
    ''' layout as btnSend's, for example "0|0|0|0|1" followed by the board cells, "|5|" and lastChar
    ''' in round 5.
    ''' </summary>
    Private Sub BullyAutoSend()
        'clear board
        If bullyMarbles > 0 Then
            btnSend.Enabled = False
            Delay(1.9)
            pic0.Image = Nothing
            pic1.Image = Nothing
            pic2.Image = Nothing
            pic3.Image = Nothing
            pic4.Image = Nothing
            pic0.Enabled = True
            pic1.Enabled = True
            pic2.Enabled = True
            pic3.Enabled = True
            pic4.Enabled = True
        End If

        'send first bump for bully
        Dim spinBoardBalls As String = GetBoardBalls()
        Dim spinSend As String = 0 & "|" & 0 & "|" & 0 & "|" & _
                0 & "|" & 1 & spinBoardBalls & "|" & lblRound.Text & "|" & lastChar

        DapiESP(Me.RichTextBox2.Text, "SpinSend|" & EncryptSpin(spinSend), 5000)
        ' CInt throws if the label is not numeric. ResetToolStripMenuItem_Click sets it to "0".
        lblBully.Text = (CInt(lblBully.Text) + 1).ToString
        currentBlacks = 0 ' next round so reset current to zero
        currentRainbows = 0
        currentBullies = 0
        currentPoints = 0
        currentBumps = 0
        counterSend = 0
        btnSend.Enabled = False
        btnGet.Enabled = True
        btnGet.Select()

    End Sub

    ''' <summary>
    ''' Follows btnSend's send branch but skips the Bump check and the bully rack clearing, and it
    ''' also resets counterSend.
    ''' </summary>
    Private Sub FullBoardAutoSend()

        btnSend.Enabled = False

        ' if board full then last push prior to next round so clear board for next round
        If flagBoardFull = True Then
            ClearBoardAndMarbles()
            flagBoardFull = False
        End If

        'save the board marbles for reporting and then init current counts for next round
        currentBlacks = blackMarbles
        currentRainbows = rainbowMarbles
        currentBullies = bullyMarbles
        Dim spinBoardBalls As String = GetBoardBalls()
        Dim spinSend As String = currentBumps & "|" & currentPoints & "|" & currentRainbows.ToString & "|" & _
                currentBlacks.ToString & "|" & currentBullies.ToString & spinBoardBalls & "|" & lblRound.Text & "|" & lastChar
        DapiESP(Me.RichTextBox2.Text, "SpinSend|" & EncryptSpin(spinSend), 5000)
        currentBlacks = 0 ' next round so reset current to zero
        currentRainbows = 0
        currentBullies = 0
        currentPoints = 0
        currentBumps = 0
        counterSend = 0
        btnSend.Enabled = False
        btnGet.Enabled = True
        btnGet.Select()

    End Sub

    Private Sub AwwwwwToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AwwwwwToolStripMenuItem.Click
        DapiSpeak("Awwwww", 5000)

    End Sub

    ''' <summary>
    ''' Builds "|code" for every grid cell, row by row: "-1" for an empty cell and 0 to 8 for blue,
    ''' green, orange, purple, red, yellow, black, rainbow and bully. A 5x5 grid gives 25 fields. A
    ''' color outside these nine appends nothing, so the later cells shift one field earlier.
    ''' </summary>
    Private Function GetBoardBalls() As String

        Dim x As Integer
        Dim y As Integer
        GetBoardBalls = ""

        Dim picBoardBall As PictureBox

        For x = 0 To picGrid.GetUpperBound(0)
            For y = 0 To picGrid.GetUpperBound(1)
                picBoardBall = picGrid(x, y)
                If picBoardBall.Image Is Nothing Then
                    GetBoardBalls = GetBoardBalls + "|-1"
                Else
                    If GetMarbleImageColor(picGrid(x, y).Image) = "blue" Then GetBoardBalls = GetBoardBalls + "|0"
                    If GetMarbleImageColor(picGrid(x, y).Image) = "green" Then GetBoardBalls = GetBoardBalls + "|1"
                    If GetMarbleImageColor(picGrid(x, y).Image) = "orange" Then GetBoardBalls = GetBoardBalls + "|2"
                    If GetMarbleImageColor(picGrid(x, y).Image) = "purple" Then GetBoardBalls = GetBoardBalls + "|3"
                    If GetMarbleImageColor(picGrid(x, y).Image) = "red" Then GetBoardBalls = GetBoardBalls + "|4"
                    If GetMarbleImageColor(picGrid(x, y).Image) = "yellow" Then GetBoardBalls = GetBoardBalls + "|5"
                    If GetMarbleImageColor(picGrid(x, y).Image) = "black" Then GetBoardBalls = GetBoardBalls + "|6"
                    If GetMarbleImageColor(picGrid(x, y).Image) = "rainbow" Then GetBoardBalls = GetBoardBalls + "|7"
                    If GetMarbleImageColor(picGrid(x, y).Image) = "bully" Then GetBoardBalls = GetBoardBalls + "|8"
                End If

            Next
        Next

    End Function

    Private Sub TYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TYToolStripMenuItem.Click
        DapiSpeak("Thank You ³", 5000)

    End Sub

    Private Sub HowToPlayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToPlayToolStripMenuItem.Click
        ' Show opens the how-to window without blocking the card, unlike the About items, which
        ' use ShowDialog.
        Form3.Show()
    End Sub

End Class
