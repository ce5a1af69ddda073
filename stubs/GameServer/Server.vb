' A stand-in for the game server, for running the client without the real site.
' Usage: mono GameServer.exe [PORT]   (default port 8642)
' Start the client with http_proxy=http://127.0.0.1:PORT so that its requests to
' www.game-server.example come here. It serves the files in games\ beside the exe:
'   POST /game/getFile.php   gameNum=G&player=P&file=p|m  -> games\G\playerP.xml or games\G\map.xml
'   POST /game/ptwFile.php   game=G&turn=T&nation=N&turn_file=<turn>...</turn>
'                            -> stores games\G\turns\turn_T_N.xml, answers SAVED
' Anything else gets 404. It runs until it is killed.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Web

Module Server

    Dim gamesDir As String

    Sub Main(ByVal args() As String)
        Dim port As Integer = 8642
        If args.Length > 0 Then port = Integer.Parse(args(0))

        gamesDir = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "games")

        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & port & "/")
        listener.Start()
        Console.WriteLine("GameServer stand-in listening on port " & port & ", games in " & gamesDir)

        Do
            Dim context As HttpListenerContext = listener.GetContext()
            HandleRequest(context)
        Loop
    End Sub

    Sub HandleRequest(ByVal context As HttpListenerContext)
        Dim req As HttpListenerRequest = context.Request
        Dim reqPath As String = req.Url.AbsolutePath
        Dim body As String = ""
        If req.HasEntityBody Then
            Dim reader As New StreamReader(req.InputStream, Encoding.UTF8)
            body = reader.ReadToEnd()
            reader.Close()
        End If

        Dim status As Integer
        Dim answer As String = ""
        Dim note As String = ""

        If req.HttpMethod = "POST" And reqPath = "/game/getFile.php" Then
            status = GetFile(body, answer, note)
        ElseIf req.HttpMethod = "POST" And reqPath = "/game/ptwFile.php" Then
            status = SaveTurn(body, answer, note)
        Else
            status = 404
            answer = "Error: not found"
        End If

        Dim bytes() As Byte = Encoding.UTF8.GetBytes(answer)
        With context.Response
            .StatusCode = status
            If answer.StartsWith("<") Then
                .ContentType = "text/xml; charset=utf-8"
            Else
                .ContentType = "text/plain; charset=utf-8"
            End If
            .ContentLength64 = bytes.Length
            .OutputStream.Write(bytes, 0, bytes.Length)
            .OutputStream.Close()
        End With

        Console.WriteLine(DateTime.Now.ToString("HH:mm:ss") & " " & req.HttpMethod & " " & req.Url.Host & reqPath & _
            " -> " & status & " (" & bytes.Length & " bytes) " & note)
    End Sub

    ' gameNum=G&player=P&file=p answers the player file, file=m the map file of that game.
    Function GetFile(ByVal body As String, ByRef answer As String, ByRef note As String) As Integer
        Dim form As Specialized.NameValueCollection = HttpUtility.ParseQueryString(body)
        Dim game As String = form("gameNum")
        Dim player As String = form("player")
        Dim kind As String = form("file")
        note = "game=" & game & " player=" & player & " file=" & kind

        If game = "" Or Not Directory.Exists(Path.Combine(gamesDir, game & "")) Then
            answer = "Error: unknown game"
            Return 404
        End If
        Dim playerFile As String = Path.Combine(Path.Combine(gamesDir, game), "player" & player & ".xml")
        If Not File.Exists(playerFile) Then
            answer = "Error: unknown player"
            Return 404
        End If

        Dim fileName As String
        If kind = "p" Then
            fileName = playerFile
        ElseIf kind = "m" Then
            fileName = Path.Combine(Path.Combine(gamesDir, game), "map.xml")
        Else
            answer = "Error: unknown file"
            Return 404
        End If
        answer = File.ReadAllText(fileName, Encoding.UTF8)
        Return 200
    End Function

    ' game=G&turn=T&nation=N&turn_file=<turn>...</turn>
    ' The client does not url-encode the turn file, so it is everything after the first
    ' "&turn_file=", taken as it is; only the fields before it are decoded.
    Function SaveTurn(ByVal body As String, ByRef answer As String, ByRef note As String) As Integer
        Dim marker As String = "&turn_file="
        Dim at As Integer = body.IndexOf(marker)
        Dim head As String = body
        Dim turnFile As String = ""
        If at >= 0 Then
            head = body.Substring(0, at)
            turnFile = body.Substring(at + marker.Length)
        End If

        Dim form As Specialized.NameValueCollection = HttpUtility.ParseQueryString(head)
        Dim game As String = form("game")
        Dim turn As String = form("turn")
        Dim nation As String = form("nation")
        note = "game=" & game & " turn=" & turn & " nation=" & nation & " turn_file=" & turnFile.Length & " chars"

        If game = "" Or Not Directory.Exists(Path.Combine(gamesDir, game & "")) Then
            answer = "Error: unknown game"
            Return 404
        End If

        Dim turnsDir As String = Path.Combine(Path.Combine(gamesDir, game), "turns")
        Directory.CreateDirectory(turnsDir)
        Dim fileName As String = Path.Combine(turnsDir, "turn_" & turn & "_" & nation & ".xml")
        File.WriteAllText(fileName, turnFile, New UTF8Encoding(False))
        note &= " saved " & fileName

        answer = "SAVED"
        Return 200
    End Function

End Module
