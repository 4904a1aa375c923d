' Drives Form1 as a player would, against a world folder of the test's own (see stubs/Dapi).
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class World
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "world-" & Guid.NewGuid().ToString("N"))
    Protected Card As Mini_Bump_Card.Form1

    Protected Sub New()
        Directory.CreateDirectory(Folder)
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

    Public Sub Dispose() Implements IDisposable.Dispose
        If Card IsNot Nothing AndAlso Not Card.IsDisposed Then Answer(DialogResult.Yes, AddressOf Card.Close)
        Directory.Delete(Folder, True)
    End Sub
End Class
