''' <summary>
''' Program-wide state that the game browser hands to the map window, and the start:
''' WindowsApplication6.exe GAME PLAYER TYPE, where TYPE is the game type (e1483 or e1430).
''' </summary>
Public Module FORMREF
    Public nation As String
    Public dispName As String
    Public gameType As String
    Public playerInfo As Xml.XmlDocument
    Public mapInfo As Xml.XmlDocument
    Public webApplication As gameBrowser

    Sub Main(ByVal args() As String)
        Dim query As String = "gameNum=" & args(0) & "&player=" & args(1) & "&file="
        playerInfo = GETFILES.getXMLfiles(query & "p")
        If playerInfo Is Nothing Then Return
        mapInfo = GETFILES.getXMLfiles(query & "m")
        If mapInfo Is Nothing Then Return
        gameType = args(2)
        webApplication = New gameBrowser
        webApplication.browser.Navigate("http://www.game-server.example/game/?gameNum=" & args(0))
        Dim mapWindow As New Form1
        mapWindow.Show()
        Application.Run()
    End Sub
End Module
