Module GETFILES

    ''' <summary>
    ''' Asks the game server for a game file (query: gameNum, player, and file p or m); Nothing when
    ''' it cannot be had.
    ''' </summary>
    Function getXMLfiles(ByVal query As String) As Xml.XmlDocument
        Dim oWR As Net.WebClient

        Try
            Dim vByte As Byte() = System.Text.Encoding.ASCII.GetBytes(query)

            oWR = New Net.WebClient()
            oWR.Headers.Add("Content-Type", "application/x-www-form-urlencoded")
            Dim vOut As Byte() = oWR.UploadData("http://www.game-server.example/game/getFile.php", vByte)
            Dim doc As New Xml.XmlDocument
            doc.Load(New IO.MemoryStream(vOut))
            Return doc

        Catch e As Exception
            MessageBox.Show("Error: getXMLfiles: " & e.Message)
            Return Nothing
        End Try
    End Function

End Module
