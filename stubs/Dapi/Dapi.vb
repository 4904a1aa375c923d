' Stand-in for the Dapi DLL and the MetroWorlds chat client it talks to; neither can be had here.
' The world is the folder named by the environment variable DAPI_WORLD: its chat.txt (UTF-8) is
' the chat window, and its file "buttons" lists the numbers of the active world buttons.
Imports System.IO
Imports System.Text

Public Module Dapi

    Private connected As Boolean

    Private Function WorldFile(ByVal name As String) As String
        Return Path.Combine(If(Environment.GetEnvironmentVariable("DAPI_WORLD"), ""), name)
    End Function

    Private Sub AppendLine(ByVal line As String)
        If connected Then File.AppendAllText(WorldFile("chat.txt"), line & vbLf, New UTF8Encoding(False))
    End Sub

    Public Function DapiStart(ByVal programName As String) As Boolean
        connected = DapiIsVZThere()
        Return connected
    End Function

    Public Sub DapiStop()
        connected = False
    End Sub

    Public Function DapiIsVZThere() As Boolean
        Return File.Exists(WorldFile("chat.txt"))
    End Function

    Public Function DapiGetText(ByVal buffer As Object, ByVal size As Integer, ByVal timeout As Integer) As String
        If Not DapiIsVZThere() Then Return ""
        Dim text As String = File.ReadAllText(WorldFile("chat.txt"), Encoding.UTF8)
        Return If(text.Length > size, text.Substring(text.Length - size), text)
    End Function

    Public Sub DapiESP(ByVal name As String, ByVal text As String, ByVal timeout As Integer)
        AppendLine("ESP to " & name & ": " & text)
    End Sub

    Public Sub DapiSpeak(ByVal text As String, ByVal timeout As Integer)
        AppendLine(Environment.UserName & ": " & text)
    End Sub

    Public Function DapiIsButtonActive(ByVal buttonNumber As Short) As Boolean
        If Not File.Exists(WorldFile("buttons")) Then Return False
        Return File.ReadAllLines(WorldFile("buttons")).Any(Function(l) l.Trim() = buttonNumber.ToString())
    End Function

End Module
