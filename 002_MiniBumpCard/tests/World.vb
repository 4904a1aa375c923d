' Drives Form1 as a player would, against a world folder of the test's own (see stubs/Dapi).
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class World
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "world-" & Guid.NewGuid().ToString("N"))
    Protected Card As Mini_Bump_Card.Form1

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Mini_Bump_Card.My.MySettings.Default.Reset()
        Environment.SetEnvironmentVariable("DAPI_WORLD", Folder)
    End Sub

    Protected ReadOnly Property Chat As String
        Get
            Return File.ReadAllText(Path.Combine(Folder, "chat.txt"))
        End Get
    End Property

    Protected Sub Say(ByVal ParamArray lines As String())
        File.AppendAllLines(Path.Combine(Folder, "chat.txt"), lines)
    End Sub

    ''' <summary>Opens the card; a message box shown on the way is answered and its title returned.</summary>
    Protected Function Start() As String
        Card = New Mini_Bump_Card.Form1()
        Return Answer(DialogResult.OK, AddressOf Card.Show)
    End Function

    ''' <summary>Runs the action; the first modal window it opens is given the result, and its title is returned.</summary>
    Protected Shared Function Answer(ByVal result As DialogResult, ByVal action As Action) As String
        Dim title As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       If f.Modal AndAlso title Is Nothing Then
                                           title = f.Text
                                           f.DialogResult = result
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return title
    End Function

    Protected Shared Sub MouseClick(ByVal c As Control)
        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
    End Sub

    Protected Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Opens the card and registers with the host Dealer.</summary>
    Protected Sub Register()
        Say("Dealer: ** Welcome to the Game of Bump **")
        Start()
        MouseClick(Card.btnRegister)
    End Sub

    ''' <summary>The host's spin for a round: five marble codes, and the board as 25 codes, "." for empty.</summary>
    Protected Sub Deal(ByVal round As Integer, ByVal marbles As String, Optional ByVal board As String = ".........................")
        Dim spin As String = marbles & "|" & round & "|0|0|0"
        For Each code As Char In board
            spin &= If(code = "."c, "|-1", "|" & code)
        Next
        Say("Dealer: ** Get Your Marbles for Round " & round & " **", "ESP from Dealer: Spin|" & Crypt("EncryptSpin", spin & "Z"))
    End Sub

    ''' <summary>Calls the card's own EncryptSpin or DecryptSpin.</summary>
    Protected Function Crypt(ByVal name As String, ByVal text As String) As String
        Return CStr(GetType(Mini_Bump_Card.Form1).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Card, {text}))
    End Function

    ''' <summary>The report of the last SpinSend line in chat, decrypted.</summary>
    Protected Function LastReport() As String
        Dim line As String = Chat.Split(ChrW(10)).Last(Function(l) l.StartsWith("ESP to Dealer: SpinSend|"))
        Return Crypt("DecryptSpin", line.Substring("ESP to Dealer: SpinSend|".Length))
    End Function

    ''' <summary>Moves the marble of a holder (0-4) to the board cell named by its row and column.</summary>
    Protected Sub Place(ByVal holder As Integer, ByVal target As String)
        Click(Card.Controls("pic" & holder))
        Click(Cell(target))
    End Sub

    Protected Function Cell(ByVal name As String) As PictureBox
        Return CType(Card.Controls("pic" & name), PictureBox)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Card IsNot Nothing AndAlso Not Card.IsDisposed Then Answer(DialogResult.Yes, AddressOf Card.Close)
        Directory.Delete(Folder, True)
    End Sub
End Class
