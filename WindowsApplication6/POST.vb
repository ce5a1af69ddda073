''' <summary>
''' Posts a string as form-encoded data to a fixed server script, returning True only when the reply
''' is exactly SAVED; errors show a message box and return False.
''' </summary>
Module POST

    Function PostToWebFile(ByVal postFile As String) As Boolean
        Dim oWR As Net.WebClient
        Dim sResponse As String

        Try
            Dim vByte As Byte() = System.Text.Encoding.ASCII.GetBytes(postFile)

            oWR = New Net.WebClient()
            oWR.Headers.Add("Content-Type", "application/x-www-form-urlencoded")
            Dim vOut As Byte() = oWR.UploadData("http://www.game-server.example/game/ptwFile.php", vByte)
            sResponse = New String(System.Text.Encoding.ASCII.GetChars(vOut))
            Return (sResponse = "SAVED")

        Catch e As Exception
            MessageBox.Show("Error: PostToWeb: " & e.Message)
            Return False
        Finally
            oWR = Nothing
            ' Runs after every attempt, whether it succeeded or failed.
            FORMREF.webApplication.Refresh()
        End Try
    End Function

End Module
