Imports System.Reflection
Imports WindowsApplication6

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the map window on the stand-in server's sample game, as the start does, and reaches its
''' handlers the way the program's events do: the mouse is put where a user would point.
''' </summary>
Module Game
    Public ReadOnly gameDir As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/GameServer/bin/Debug/net48")
    Private server As Process

    ''' <summary>Starts the game server stand-in once and sends the program's requests to it.</summary>
    Sub startServer()
        If server Is Nothing Then
            server = Process.Start(New ProcessStartInfo("mono", "GameServer.exe 8643") With {.WorkingDirectory = gameDir, .UseShellExecute = False})
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() server.Kill()
            For attempt As Integer = 1 To 100
                Try
                    Using listening As New Net.Sockets.TcpClient("127.0.0.1", 8643)
                    End Using
                    Exit For
                Catch ex As Net.Sockets.SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:8643")
        End If
    End Sub

    Function open(Optional ByVal player As Integer = 1) As Form1
        ' The program reads its data files from beside the running executable, here the test runner.
        For Each dataFile As String In {"colors.xml", "sea.xml"}
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, dataFile), IO.Path.Combine(Application.StartupPath, dataFile), True)
        Next
        startServer()
        FORMREF.playerInfo = GETFILES.getXMLfiles("gameNum=1&player=" & player & "&file=p")
        FORMREF.mapInfo = GETFILES.getXMLfiles("gameNum=1&player=" & player & "&file=m")
        FORMREF.gameType = "e1483"
        FORMREF.webApplication = New gameBrowser
        Dim w As New Form1
        w.Show()
        Application.DoEvents()
        Return w
    End Function

    ''' <summary>Puts the mouse on map pixel (x, y), by the offsets the map window's handlers use.</summary>
    Sub pointAt(ByVal w As Form1, ByVal x As Integer, ByVal y As Integer)
        Cursor.Position = New Point(x + w.map.Left + w.DesktopBounds.Left, y + w.map.Top + w.DesktopBounds.Top + 175)
    End Sub

    ''' <summary>Puts the mouse in the middle of a land region or sea.</summary>
    Sub pointAt(ByVal w As Form1, ByVal region As String)
        Dim k As Integer = Array.IndexOf(Common.Names.pnames, region)
        If k < 0 Then k = Common.Names.pnames.Length + Array.IndexOf(Common.Names.snames, region)
        pointAt(w, (regions.POI(k).lowestX + regions.POI(k).largestX) \ 2, (regions.POI(k).lowestY + regions.POI(k).largestY) \ 2)
    End Sub

    Function invoke(ByVal w As Form1, ByVal handler As String, ByVal ParamArray args() As Object) As Object
        Return GetType(Form1).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(w, args)
    End Function

    Function field(ByVal w As Form1, ByVal name As String) As Object
        Return GetType(Form1).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(w)
    End Function

    Sub setField(ByVal w As Form1, ByVal name As String, ByVal value As Object)
        GetType(Form1).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(w, value)
    End Sub

    ''' <summary>Clicks the map on a region.</summary>
    Sub click(ByVal w As Form1, ByVal region As String)
        pointAt(w, region)
        invoke(w, "myTerritoryHandler_Click", w.map, EventArgs.Empty)
    End Sub

    ''' <summary>Drops a unit or ship on a region; True when the map took it there.</summary>
    Function drop(ByVal w As Form1, ByVal unit As Control, ByVal region As String) As Boolean
        Dim before As Point = unit.Location
        pointAt(w, region)
        setField(w, "dragging", unit)
        invoke(w, "myTerritoryHandler_DragDrop", w.map, New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.All, DragDropEffects.Move))
        Return unit.Location <> before
    End Function

    Function unitsOf(ByVal w As Form1, ByVal unitType As String, ByVal location As String) As List(Of Common.UnitBox)
        Return w.Panel1.Controls.OfType(Of Common.UnitBox)().Where(Function(u) u.unitType = unitType And u.endCountry = location).ToList()
    End Function

    Function shipsOf(ByVal w As Form1, ByVal unitType As String, ByVal location As String) As List(Of Common.ShipBox)
        Return w.Panel1.Controls.OfType(Of Common.ShipBox)().Where(Function(u) u.unitType = unitType And u.endCountry = location).ToList()
    End Function

    ''' <summary>Runs an action, closing each message box it shows; gives how many it showed.</summary>
    Function messagesShownBy(ByVal action As Action) As Integer
        Dim shown As Integer = 0
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then f.Close() : shown += 1
                               Next
                           End Sub
        t.Start()
        action()
        t.Stop()
        Return shown
    End Function

    ''' <summary>The turn file that the stand-in stored for Spain's turn 1.</summary>
    Function storedTurn() As Xml.XmlDocument
        Dim doc As New Xml.XmlDocument
        doc.Load(IO.Path.Combine(gameDir, "games/1/turns/turn_1_spain.xml"))
        Return doc
    End Function
End Module
