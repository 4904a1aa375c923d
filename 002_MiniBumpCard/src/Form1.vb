Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox

    Friend WithEvents ShowPointsWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HidePointsWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HowToPlayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutoSendToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblBully As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The images of all the marbles.
    ''' </summary>
    Public Shared Property redMarble As Image
    Public Shared Property yellowMarble As Image
    Public Shared Property greenMarble As Image
    Public Shared Property blueMarble As Image
    Public Shared Property purpleMarble As Image
    Public Shared Property orangeMarble As Image
    Public Shared Property blackMarble As Image
    Public Shared Property rainbowMarble As Image
    ''' <summary>
    ''' These images are set only in Form1_Load when the world is found; otherwise they stay
    ''' Nothing.
    ''' </summary>
    Public Shared Property bully As Image

    ' The five spin holders, and the 5 by 5 board with the row as the first index.
    Private picMarbles(4) As PictureBox
    Private picGrid(4, 4) As PictureBox
    Private picMarbleSelected As PictureBox

    Private bumpFlag As Boolean
    Private flagBoardFull As Boolean
    Private WorldNotFound As Boolean
    Private counterSend As Integer

    ' This round's result, sent to the host.
    Private currentPoints As Integer
    Private currentBumps As Integer
    Private currentBlacks As Integer
    Private currentRainbows As Integer
    Private currentBullies As Integer

    ' What the host's last spin held.
    Private blackMarbles As Integer
    Private rainbowMarbles As Integer
    Private bullyMarbles As Integer
    Private spinMarbles As String
    Private lastChar As String

    ''' <summary>
    ''' The image for a marble code as GetBoardBalls writes it.
    ''' </summary>
    Private Function GetMarbleImage(ByVal code As Integer) As Image
        Select Case code
            Case 0 : Return blueMarble
            Case 1 : Return greenMarble
            Case 2 : Return orangeMarble
            Case 3 : Return purpleMarble
            Case 4 : Return redMarble
            Case 5 : Return yellowMarble
            Case 6 : Return blackMarble
            Case 7 : Return rainbowMarble
            Case 8 : Return bully
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' The color name of one of the marble images.
    ''' </summary>
    Private Function GetMarbleImageColor(ByVal image As Image) As String
        If image Is Nothing Then Return ""
        If image Is blueMarble Then Return "blue"
        If image Is greenMarble Then Return "green"
        If image Is orangeMarble Then Return "orange"
        If image Is purpleMarble Then Return "purple"
        If image Is redMarble Then Return "red"
        If image Is yellowMarble Then Return "yellow"
        If image Is blackMarble Then Return "black"
        If image Is rainbowMarble Then Return "rainbow"
        If image Is bully Then Return "bully"
        Return ""
    End Function

    ''' <summary>
    ''' The points of a marble image, as the legend on the form gives them.
    ''' </summary>
    Private Function GetMarbleImageColorPoint(ByVal image As Image) As Integer
        Select Case GetMarbleImageColor(image)
            Case "red" : Return 500
            Case "green" : Return 450
            Case "blue" : Return 400
            Case "purple" : Return 350
            Case "yellow" : Return 300
            Case "orange" : Return 250
            Case "rainbow" : Return 1000
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' When the form is loading
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ResetToolStripMenuItem.Enabled = False
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim title As String
        Dim message As String
        Dim response As DialogResult

        'Start the Dapi dll that will send the message.
        DapiStart("ProgramName")

        'Check if MetroWorlds is running
        If DapiIsVZThere() = True Then
            'Initialize all the images.
            redMarble = My.Resources.redMarble
            yellowMarble = My.Resources.yellowMarble
            greenMarble = My.Resources.greenMarble
            blueMarble = My.Resources.blueMarble
            purpleMarble = My.Resources.purpleMarble
            orangeMarble = My.Resources.orangeMarble
            blackMarble = My.Resources.blackMarble
            rainbowMarble = My.Resources.rainbowMarble
            bully = My.Resources.bully

            'Set the position of the window as it was last time the user had it.
            Location = My.Settings.WindowPosition

            '''''''''''''''''''''''''''SET MENU OPTIONS'''''''''''''''''''''''''''''
            ' If the user wants the window on top.
            If My.Settings.AlwaysOnTop = "Yes" Then
                ' Settings are stored as "Yes" or "No" strings. Any other value leaves TopMost and
                ' the menu check at their designer values.
                TopMost = True
                AlwaysOnTopToolStripMenuItem.Checked = True
                ' If the user does not want the window on top.
            ElseIf My.Settings.AlwaysOnTop = "No" Then
                TopMost = False
                AlwaysOnTopToolStripMenuItem.Checked = False
            End If
            'If the user wants the sounds on
            If My.Settings.SoundsOn = "Yes" Then
                SoundsOnToolStripMenuItem.Checked = True
            ElseIf My.Settings.SoundsOn = "No" Then
                SoundsOnToolStripMenuItem.Checked = False
            End If
            ' This tests the menu check, not the setting, so when SoundsOn is neither "Yes" nor
            ' "No" the start sound follows the designer default.
            If SoundsOnToolStripMenuItem.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\spill.wav")
            End If
            'If the user wants the auto send on
            If My.Settings.AutoSendOn = "Yes" Then
                AutoSendToolStripMenuItem.Checked = True
                ' The caption "Auto Send" is read back in picGrid_Click as the auto-send test, so
                ' this caption and the menu check must change together.
                btnSend.Text = "Auto Send"
            ElseIf My.Settings.AutoSendOn = "No" Then
                AutoSendToolStripMenuItem.Checked = False
                btnSend.Text = "Send"
            End If
            'If the user wants the window to be small and not show the points window.
            If My.Settings.ShowHideWindow = "No" Then
                ' Only "No" gives the small size; any other value gives the large one.
                SmallSize()
                'If the user wants the window to be big and show the points window.
            Else
                LargeSize()
            End If

            'Set up the starting round and bump card
            My.Settings.StartRound = 0
            ' Set to 0 on every load and written out by the Save call when the form closes.
            lblBully.Text = CStr(0)
            btnRegister.Enabled = True
            btnRegister.Select()
            ' Only Register is usable at start.
            btnSend.Enabled = False
            btnBump.Enabled = False
            btnGet.Enabled = False

            'Put the pics in the array to add their clicking events in a loop
            picMarbles(0) = pic0
            ' Five holder slots. Tag -1 marks an empty slot, and a grid cell copies the holder's
            ' Tag when a marble is placed.
            picMarbles(1) = pic1
            picMarbles(2) = pic2
            picMarbles(3) = pic3
            picMarbles(4) = pic4

            'Loop through the array of clickable pics
            For i = 0 To picMarbles.Length - 1
                'Make the click event to see which pic is selected
                AddHandler picMarbles(i).Click, AddressOf picMarbles_Click

                'Clears all the pics in case there are images in the designer
                picMarbles(i).Tag = -1
            Next

            ''''''''''''''''''''''''''SET UP THE GRID''''''''''''''''''''''''''''''''
            'Put each pic's name in order in the 2d array.
            picGrid(0, 0) = pic00
            ' First index is the row, second the column, matching the digits in each name. The
            ' bump code reads the row from character 3 and the column from character 4 of Name, so
            ' pic23 must sit at picGrid(2, 3).
            picGrid(0, 1) = pic01
            picGrid(0, 2) = pic02
            picGrid(0, 3) = pic03
            picGrid(0, 4) = pic04

            picGrid(1, 0) = pic10
            picGrid(1, 1) = pic11
            picGrid(1, 2) = pic12
            picGrid(1, 3) = pic13
            picGrid(1, 4) = pic14

            picGrid(2, 0) = pic20
            picGrid(2, 1) = pic21
            picGrid(2, 2) = pic22
            picGrid(2, 3) = pic23
            picGrid(2, 4) = pic24

            picGrid(3, 0) = pic30
            picGrid(3, 1) = pic31
            picGrid(3, 2) = pic32
            picGrid(3, 3) = pic33
            picGrid(3, 4) = pic34

            picGrid(4, 0) = pic40
            picGrid(4, 1) = pic41
            picGrid(4, 2) = pic42
            picGrid(4, 3) = pic43
            picGrid(4, 4) = pic44

            'Couple the pic's click event in a loop.
            For j = 0 To picGrid.GetUpperBound(0)
                ' Handlers are attached only when the world was found, so on the other branch the
                ' board never reacts to clicks.
                For k = 0 To picGrid.GetUpperBound(1)
                    AddHandler picGrid(j, k).Click, AddressOf picGrid_Click

                    'Clears all the pics in case there are images in the designer
                    picGrid(j, k).Tag = -1
                Next
            Next


            'Otherwise
        Else
            'Warn the user
            message = "MetroWorlds is not running!"
            title = "MetroWorlds not found!"
            ' Close() runs inside Load. FormClosing sees WorldNotFound and returns before the exit
            ' prompt, the settings save and DapiStop.
            response = MessageBox.Show(message, title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            'Because "X" still exits, make sure that the automatic program get button never runs.
            WorldNotFound = True

            'Quit out the application.
            Close()
        End If
    End Sub

    ''' <summary>
    ''' When the form is closing
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim title As String
        Dim message As String
        Dim response As DialogResult

        'If MetroWorlds was not found at start up
        If WorldNotFound Then
            'Exit no need to end the dapi connection
            Exit Sub
        End If

        'Save the location of the window.
        My.Settings.WindowPosition = Location
        ' Saved before the exit question, so the position is stored even when the user answers No.
        My.Settings.Save()

        'Display a message to make sure the user wants to exit.
        message = "Are you sure you want to exit Bump Card?"
        title = "Exit Bump Card?"
        response = MessageBox.Show(message, title, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If response = DialogResult.No Then
            'Stay in the form
            e.Cancel = True
        Else
            'Close the Dapi connection down
            DapiStop()

            'Closes the notifyIcon when the form exits.
            NotifyIcon1.Visible = False
            ' Hiding before Dispose takes the icon out of the notification area at once.
            NotifyIcon1.Dispose()

            'Close everything out
            Dispose()
        End If
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''BUMP CARD CODE'''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' When the 5 pic marbles are clicked on
    ''' </summary>
    Private Sub picMarbles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Convert sender to local variable
        Dim pic As PictureBox = CType(sender, PictureBox)

        'If there is anything in the marble that is clicked on
        If pic.Image IsNot Nothing Then

            'If no marble is selected yet
            If picMarbleSelected Is Nothing Then
                ' Play the selected sound
                If SoundsOnToolStripMenuItem.Checked Then My.Computer.Audio.Play(Application.StartupPath & "\select.wav")

                'Place the border around the this one that is selected
                pic.BorderStyle = BorderStyle.Fixed3D
                'Set the selected marble pic box to the current selected pic marble
                picMarbleSelected = pic

                'Or else if the same marble pic box clicked on is not selected
            ElseIf picMarbleSelected IsNot pic Then
                ' Play the selected sound
                If SoundsOnToolStripMenuItem.Checked Then My.Computer.Audio.Play(Application.StartupPath & "\select.wav")

                'Remove the current selected marble border
                picMarbleSelected.BorderStyle = BorderStyle.None
                'Place the border around the this one that is selected
                pic.BorderStyle = BorderStyle.Fixed3D
                'Set the selected marble pic box to the current selected pic marble
                picMarbleSelected = pic
            End If

        End If
    End Sub

    ''' <summary>
    ''' When a pic from the 5x5 grid is selected.
    ''' </summary>
    Private Sub picGrid_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Convert sender to local variable
        Dim picSelected As PictureBox = CType(sender, PictureBox)

        'If there was a bump and the clicked pic holds a marble, bump it off the board
        If bumpFlag AndAlso picSelected.Image IsNot Nothing Then
            'Clear the pics Image
            picSelected.Image = Nothing
            'Clear the pics Tag
            picSelected.Tag = -1

            ' The placement test below does not read picSelected after this, because
            ' picMarbleSelected is Nothing during a bump. It was cleared before
            ' CheckforSameBallScore and the holders stay disabled, so AndAlso stops first.
            picSelected = Nothing

            'Play the bump sound
            If SoundsOnToolStripMenuItem.Checked Then My.Computer.Audio.Play(Application.StartupPath & "\bump.wav")

            'If AutoSend is turned on.
            If btnSend.Text = "Auto Send" And btnSend.Enabled Then
                btnBump.Enabled = False
                AutoSend()
            End If

            'Starts the timer for the auto bump
            If Timer1.Enabled = False Then
                ' This click ends the bump that CheckforSameBallScore started with Timer1 on. The
                ' toggle normally turns it off and puts the Bump caption back.
                Timer1.Enabled = True
            Else
                Timer1.Enabled = False
                btnBump.Text = "Bump"
            End If

            ' Disabled on both timer branches so one bump removes only one marble.
            btnBump.Enabled = False

            'Enable all the pcimages to be able to receive marbles
            pic0.Enabled = True
            pic1.Enabled = True
            pic2.Enabled = True
            pic3.Enabled = True
            pic4.Enabled = True

            bumpFlag = False
        End If

        'If there is a marble selected from the pic box holder
        'and the place that was clicked is empty
        If picMarbleSelected IsNot Nothing AndAlso picSelected.Image Is Nothing Then
            'Get the selected marbles pic
            picSelected.Image = picMarbleSelected.Image

            'Get the selected marbles tag
            picSelected.Tag = picMarbleSelected.Tag

            'Play the place sound
            If SoundsOnToolStripMenuItem.Checked Then My.Computer.Audio.Play(Application.StartupPath & "\place.wav")

            'Get the selected marble's points.
            Dim marblePoints As Integer = GetMarbleImageColorPoint(picMarbleSelected.Image)
            ' The points are read from the holder's image, so this must come before that image is
            ' cleared below.
            currentPoints = currentPoints + marblePoints
            'Update the score
            lblPoints.Text = (Convert.ToInt32(lblPoints.Text) + marblePoints)

            'Clear the selected pic and marble and remove the border
            picMarbleSelected.Image = Nothing
            ' Tag -1 marks the holder slot empty, the same value Form1_Load sets.
            picMarbleSelected.Tag = -1
            picMarbleSelected.BorderStyle = BorderStyle.None
            ' Selection is cleared before the bump check, which the bump branch at the top of this
            ' method relies on.
            picMarbleSelected = Nothing

            'Call the Check for Bumps routines
            CheckforSameBallScore(picSelected)

            'Check to see if the board is full
            If IsBoardFull() Then
                ' A full board disables the holders; the block below then sends the board on this
                ' same click.
                flagBoardFull = True
                pic0.Enabled = False
                pic1.Enabled = False
                pic2.Enabled = False
                pic3.Enabled = False
                pic4.Enabled = False
            End If

            'Increment the counter for AutoSend
            counterSend = counterSend + 1

            'Check to see if counter is 5
            If counterSend = 5 And Not flagBoardFull Then
                'Reset the counter
                counterSend = 0
                'Enable the send button 
                btnSend.Enabled = True
                ' counterSend counts placements. Send becomes available after placements 5, 10, 15
                ' and so on, unless that placement filled the board.
                btnSend.Select()

                'If AutoSend is checked, then send automatically
                If AutoSendToolStripMenuItem.Checked Then
                    AutoSend()
                End If
            End If

        End If

        'If the board is full then start the autoend
        If flagBoardFull Then
            'Disable the Send Button until the Round is over
            btnSend.Enabled = False

            ' Play the whammy sound
            If SoundsOnToolStripMenuItem.Checked Then My.Computer.Audio.Play(Application.StartupPath & "\whammy.wav")

            'Delay for 1.9 seconds so the board is not full when another 5 marbles shows up.
            Delay(1.9)

            ' Reset so the next board starts counting from zero even when it filled between
            ' multiples of five.
            counterSend = 0

            'Send the marbles and get a new board of marbles
            FullBoardAutoSend()
        End If

    End Sub

    ''' <summary>
    ''' Check for Bump.
    ''' </summary>
    Private Sub CheckforSameBallScore(ByVal picMarble As PictureBox)
        'Check for bump variables.
        Dim bumpCheck As Boolean
        Dim bumpHorizontal As Boolean
        Dim bumpVertical As Boolean
        Dim bumpDiagnolMain As Boolean
        Dim bumpDiagnolInverse As Boolean

        'Check to see if the checkbumps are true
        bumpHorizontal = CheckHorizontalSame(picMarble)
        ' All four checks run before any line is cleared. A placement at a crossing can therefore
        ' clear two or more lines and score 2500 for each; pic22 could complete its row, its
        ' column and both diagonals.
        bumpVertical = CheckVerticalSame(picMarble)
        bumpDiagnolMain = CheckDiagnolSame(picMarble)
        bumpDiagnolInverse = CheckDiagnolLeftSame(picMarble)

        'Start the column counter at 0
        Dim col As Integer = 0
        'Start bumpCheck at false
        bumpCheck = False

        'Loop Variables
        Dim h As Integer
        Dim k As Integer
        Dim i As Integer
        Dim j As Integer
        Dim l As Integer
        Dim m As Integer
        Dim g As Integer
        Dim n As Integer

        'Check if there is a horizontal same.
        If bumpHorizontal Then
            'Play the tada sound
            If SoundsOnToolStripMenuItem.Checked Then My.Computer.Audio.Play(Application.StartupPath & "\tada.wav")

            'Delay so the points add up first
            Call Delay(1.55)

            'Get the coordinate of the selected pic
            h = Convert.ToInt32(picMarble.Name(3).ToString)

            'Loop through the row of the coordinate
            For k = h To h
                ' The row comes from the fourth character of the name, so pic23 gives h = 2 and
                ' clears picGrid(2, 0) to picGrid(2, 4). Only Image is cleared here; the cells'
                ' Tag values stay as they were.
                For j = 0 To 4
                    'Clear the whole row of the pics image in the bump
                    picGrid(k, j).Image = Nothing
                Next
            Next

            'Update the points for the bump
            currentPoints = currentPoints + 2500
            ' Each cleared line adds 2500 and one bump. The labels are parsed back with
            ' Convert.ToInt32, so their text must stay a plain integer.
            currentBumps = currentBumps + 1
            lblPoints.Text = (Convert.ToInt32(lblPoints.Text) + 2500)
            lblBumps.Text = (Convert.ToInt32(lblBumps.Text) + 1)
            'Set the Bump check true
            bumpCheck = True
        End If


        'Check if there is a vertical same
        If bumpVertical Then
            ' Play the tada sound
            If SoundsOnToolStripMenuItem.Checked Then My.Computer.Audio.Play(Application.StartupPath & "\tada.wav")

            'Delay so the points add up
            Call Delay(1.55)

            'Get the coordinate of the selected pic
            i = Convert.ToInt32(picMarble.Name(4).ToString)

            'Loop through the column of the coordinate
            For l = 0 To 4
                ' The column comes from the fifth character, so pic23 gives i = 3 and clears
                ' picGrid(0, 3) to picGrid(4, 3).
                For m = i To i
                    'Clear the whole column of the pics image in the bump
                    picGrid(l, m).Image = Nothing
                Next
            Next

            'Update the points for the bump
            currentPoints = currentPoints + 2500
            currentBumps = currentBumps + 1
            lblPoints.Text = (Convert.ToInt32(lblPoints.Text) + 2500)
            lblBumps.Text = (Convert.ToInt32(lblBumps.Text) + 1)
            'Set the Bump check true
            bumpCheck = True
        End If

        'Check if there is a diagnol same
        If bumpDiagnolMain Then
            ' Play the tada sound
            If SoundsOnToolStripMenuItem.Checked Then My.Computer.Audio.Play(Application.StartupPath & "\tada.wav")

            'Delay so the points add up
            Call Delay(1.55)

            'Loop the diagnol pics and clear the image in them
            For n = 0 To 4
                ' Always the whole main diagonal, (0, 0) to (4, 4), whichever cell was placed.
                picGrid(n, n).Image = Nothing
            Next

            'Update the points for the bump
            currentPoints = currentPoints + 2500
            currentBumps = currentBumps + 1
            lblPoints.Text = (Convert.ToInt32(lblPoints.Text) + 2500)
            lblBumps.Text = (Convert.ToInt32(lblBumps.Text) + 1)
            'Set the Bump check true
            bumpCheck = True
        End If

        'Set the column counter to 0
        col = 0
        'Check if there is a inverse diagnol same
        If bumpDiagnolInverse Then
            ' Play the tada sound
            If SoundsOnToolStripMenuItem.Checked Then My.Computer.Audio.Play(Application.StartupPath & "\tada.wav")

            'Delay so the points add up
            Call Delay(1.55)

            'Loop through the diagnol pics and clear the image in them
            For g = 4 To 0 Step -1
                ' g counts rows down from 4 while col counts columns up from 0. This clears (4, 0),
                ' (3, 1), (2, 2), (1, 3) and (0, 4). That is why col was set back to 0 above.
                picGrid(g, col).Image = Nothing
                col = col + 1
            Next


            'Update the points for the bump
            currentPoints = currentPoints + 2500
            currentBumps = currentBumps + 1
            lblPoints.Text = (Convert.ToInt32(lblPoints.Text) + 2500)
            lblBumps.Text = (Convert.ToInt32(lblBumps.Text) + 1)
            'Set the Bump check true
            bumpCheck = True
        End If

        'If there is a bump and the board is not empty.
        If bumpCheck = True AndAlso Not IsBoardEmpty() Then
            'Enable the Bump Card
            btnBump.Enabled = True
            'Starts the timer for the auto bump
            If Timer1.Enabled = False Then
                ' Timer1 is toggled, not set. picGrid_Click toggles it again when the bumped
                ' marble is removed, so the two toggles have to stay paired.
                Timer1.Enabled = True
            Else
                Timer1.Enabled = False
                btnBump.Text = "Bump"
            End If
            'Disable all the pcimages to prevent marbles from being entered.
            pic0.Enabled = False
            ' Reached only when cleared lines leave the board not empty. With the holders disabled
            ' no marble can be selected, so the next click on a filled grid cell removes that
            ' marble instead.
            pic1.Enabled = False
            pic2.Enabled = False
            pic3.Enabled = False
            pic4.Enabled = False

            'Set the Bump flag true
            bumpFlag = True
        End If
    End Sub

    ''' <summary>
    ''' Checks if the board is empty.
    ''' </summary>
    Private Function IsBoardEmpty() As Boolean
        'Gets the board size
        Dim count As Integer = picGrid.Length
        'Empty counter starts at 0
        Dim counterEmpty = 0

        Dim i As Integer
        Dim j As Integer

        'Loop through the board
        For i = 0 To picGrid.GetUpperBound(0)
            ' Only Image is tested; Tag plays no part. The grid holds 25 cells, so the board is
            ' empty when all 25 have no image.
            For j = 0 To picGrid.GetUpperBound(1)
                'Is the image is empty than add 1 to counter
                If picGrid(i, j).Image Is Nothing Then counterEmpty = counterEmpty + 1
            Next
        Next

        'If counter equals the amount of pics on the board, then that means the board is empty.
        If counterEmpty = count Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Check if the board is full.
    ''' </summary>
    Private Function IsBoardFull() As Boolean
        'Gets the board size
        Dim count As Integer = picGrid.Length
        'Full counter starts at 0
        Dim counterFull = 0

        ' Same scan as IsBoardEmpty with the test reversed.
        For i = 0 To picGrid.GetUpperBound(0)
            For j = 0 To picGrid.GetUpperBound(1)
                'Is the image is not empty than add 1 to counter
                If picGrid(i, j).Image IsNot Nothing Then counterFull = counterFull + 1
            Next
        Next

        'If counter equals the amount of pics on the board, then that means the board is full.
        If counterFull = count Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Checks if there are at least 4 marbles same horizontally
    ''' </summary>
    Private Function CheckHorizontalSame(ByVal picMarble As PictureBox) As Boolean
        'List of the marbles
        Dim notRainbowListHorizontal As List(Of PictureBox) = New List(Of PictureBox)
        ' Rainbows are kept apart so they are counted as matches instead of being compared by
        ' image.
        Dim rainbowListHorizontal As List(Of PictureBox) = New List(Of PictureBox)
        Dim pcSame As Integer

        'Get the row coordinate of where was selected.
        Dim y As Integer = Convert.ToInt32(picMarble.Name(3).ToString)

        'Set the value of pcSame to 0
        pcSame = 0

        'Check each pic marble image with eachother
        For i = y To y
            ' Exit For below ends this column loop, so only a run starting at column 0 is
            ' collected. An empty, black or bully cell stops the scan and leaves the count under
            ' 4.
            For j = 0 To (picGrid.GetUpperBound(1))

                'If pic is empty, stop processing loop
                If picGrid(i, j).Image Is Nothing Then Exit For
                'If pic is black, stop processing loop
                If GetMarbleImageColor(picGrid(i, j).Image) = "black" Then Exit For
                'If pic is bully, stop processing loop
                If GetMarbleImageColor(picGrid(i, j).Image) = "bully" Then Exit For

                'What color list does it go to.
                If GetMarbleImageColor(picGrid(i, j).Image) = "rainbow" Then
                    rainbowListHorizontal.Add(picGrid(i, j))
                Else
                    notRainbowListHorizontal.Add(picGrid(i, j))
                End If
            Next
        Next

        'Loop through the list and check to see if there are at least 4 the same
        For l = 0 To notRainbowListHorizontal.Count - 2
            ' Image does not override Equals, so this compares references: two cells match only
            ' when they hold the same Image object. Rainbows were taken out of this list, so the
            ' marbles on either side of a rainbow are compared as neighbours.
            If Object.Equals(notRainbowListHorizontal(l).Image, notRainbowListHorizontal(l + 1).Image) Then
                ' pcSame reaches 4 only when the scan covered all five cells and every
                ' non-rainbow marble among them shares one image. It can never go above 4. Five
                ' reds give 4 equal pairs. Four reds then a blue give 3. Red, rainbow, red, red,
                ' red gives 3 pairs plus 1 rainbow, which is 4.
                pcSame = pcSame + 1
            End If
        Next

        'If there are 4 or 5 rainbows in a list then that would be considered a bump.
        If rainbowListHorizontal.Count = 5 Or rainbowListHorizontal.Count = 4 Then
            'Add just the amount of rainbows minus 1 since I already added one.
            pcSame = pcSame + rainbowListHorizontal.Count - 1
            'Proces just at least 1 item.
            If notRainbowListHorizontal.Count = 1 Then pcSame = pcSame + 1
            'Or else just process the amount of marbles in the rainbowList
        Else
            ' Fewer than four rainbows add one each. With four or five, one less is added, plus
            ' one when exactly one other marble was collected. So four rainbows and a red score 4,
            ' and five rainbows score 4, but four rainbows alone score 3.
            pcSame = pcSame + rainbowListHorizontal.Count
        End If

        'If pc is 4 then return that there was a bump.
        If pcSame = 4 Then
            'Bump
            Return True
        Else
            'No Bump
            Return False
        End If


    End Function

    ''' <summary>
    ''' Checks if there are at least 4 marbles same vertically.
    ''' </summary>
    Private Function CheckVerticalSame(ByVal picMarble As PictureBox) As Boolean
        'Get the column coordinate of where was selected.
        Dim x As Integer = Convert.ToInt32(picMarble.Name(4).ToString)
        'Set the value of counter to 0
        Dim pcSame As Integer = 0
        'List of the marbles 
        Dim notRainbowListVertical As List(Of PictureBox)
        ' Same counting rule as CheckHorizontalSame, applied to the column from the fifth
        ' character of the name and scanned from row 0 down.
        Dim rainbowListVertical As List(Of PictureBox)
        notRainbowListVertical = New List(Of PictureBox)
        rainbowListVertical = New List(Of PictureBox)

        'Check each pic marble image with eachother
        For i = 0 To picGrid.GetUpperBound(0)
            ' Exit For below leaves only this one-cell inner loop, not the row loop. An empty,
            ' black or bully cell is skipped and the scan carries on down the column. Any skipped
            ' cell keeps pcSame under 4, so a bump still needs all five cells filled.
            For j = x To x

                'If pic is empty, stop processing loop
                If picGrid(i, j).Image Is Nothing Then Exit For
                'If pic is black, stop processing loop
                If GetMarbleImageColor(picGrid(i, j).Image) = "black" Then Exit For
                'If pic is bully, stop processing loop
                If GetMarbleImageColor(picGrid(i, j).Image) = "bully" Then Exit For

                'What color list does it go to.
                If GetMarbleImageColor(picGrid(i, j).Image) = "rainbow" Then
                    rainbowListVertical.Add(picGrid(i, j))
                Else
                    notRainbowListVertical.Add(picGrid(i, j))
                End If

            Next
        Next

        'Loop through the list and check to see if there are at least 4 the same
        For l = 0 To notRainbowListVertical.Count - 2
            ' Reference comparison as in the row check; rainbows are not in this list.
            If Object.Equals(notRainbowListVertical(l).Image, notRainbowListVertical(l + 1).Image) Then
                'Add to the Pc (PicCounter) of Same Balls
                pcSame = pcSame + 1
            End If
        Next

        'If there are 4 or 5 rainbows in a list then that would be considered a bump.
        If rainbowListVertical.Count = 5 Or rainbowListVertical.Count = 4 Then
            'Add just the amount of rainbows minus 1 since I already added one.
            pcSame = pcSame + rainbowListVertical.Count - 1
            'Proces just at least 1 item.
            If notRainbowListVertical.Count = 1 Then pcSame = pcSame + 1
            'Or else just process the amount of marbles in the rainbowList
        Else
            pcSame = pcSame + rainbowListVertical.Count
        End If

        'If pc is 4 then return that there was a bump.
        If pcSame = 4 Then
            'Bump
            Return True
        Else
            'No Bump
            Return False
        End If

    End Function

End Class
