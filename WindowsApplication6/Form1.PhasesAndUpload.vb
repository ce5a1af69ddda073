' Runs one player's turn as a fixed chain of phases, driven by menu clicks, and then sends the
' player's orders to the server as XML. Each handler sets the shared phase string, swaps the
' form's Menu to the next phase's menu and closes the helper window of the phase just ended. It
' then opens or reactivates the next helper window and reloads the adTop page. The chain runs
' beginTurn, naval moves, unstack, land moves, land buying, sea buying, city buying, econDev,
' incorporation, gifts and post. The post step calls createFile, which gathers the owned units and
' ships and the per-territory choices into one document, posts it and closes the form, and closing
' resets the shared gift and rs state.
Imports System.Xml
Imports Common
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each helper-window field is reused while it is not disposed, closed by the next phase's
    ''' handler, and closed again by Form1_Closing.
    ''' </summary>
    Dim buyunits As Form2
    Dim buyships As Form4
    Dim incBox As incorporation
    Dim econ As econDev
    Dim pCity As buyCity
    Private Sub createFile()
        ' Clearing the menu removes every phase item, so no phase handler can run again while the
        ' turn document is being built and posted.
        Menu = Nothing
        Dim tControl As Control
        Dim tUnit As UnitBox
        Dim tShip As ShipBox
        Dim sunits As Xml.XmlNode
        Dim ships As Xml.XmlNode
        Dim i As Integer
        Dim newactive As Xml.XmlElement
        Dim ns As Xml.XmlElement
        Dim nunitType As Xml.XmlElement
        Dim nsType As Xml.XmlElement
        Dim nboatType As Xml.XmlElement
        Dim nCity As Xml.XmlElement
        Dim nDev As Xml.XmlElement
        Dim nInc As Xml.XmlElement
        Dim ngift As Xml.XmlElement
        Dim nGiftMoney As Xml.XmlElement
        Dim giftAmount As Integer
        Dim nport As Xml.XmlElement
        Dim doc As New Xml.XmlDocument
        ' The document has a root element named turn and a first child named info, which carries
        ' nation, turn, rs and the running assembly's version.
        doc.LoadXml("<turn></turn>")
        Dim nElem As Xml.XmlElement = doc.CreateElement("info")
        nElem.SetAttribute("nation", nation)
        nElem.SetAttribute("turn", turn)
        nElem.SetAttribute("rs", rs)
        nElem.SetAttribute("vers", Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString)
        doc.DocumentElement.AppendChild(nElem)
        ' GetNextControl walks the form's controls in tab order, starting from the form itself,
        ' and the loop ends when it returns Nothing.
        tControl = GetNextControl(Me, True)
        While Not (tControl Is Nothing)
            Dim tsunit As Xml.XmlNode
            If TypeOf tControl Is UnitBox Then
                tUnit = tControl
                If tUnit.owner = nation Then
                    ' Only the five land unit types are written here, and only when the unit is
                    ' not aboard a ship; a ship that carries units records its cargo in c1 to c3
                    ' further down.
                    If (tUnit.unitType = "infantry" Or tUnit.unitType = "calvary" Or _
                    tUnit.unitType = "knight" Or tUnit.unitType = "artillery" Or _
                    tUnit.unitType = "general") AndAlso tUnit.ship Is Nothing Then
                        sunits = doc.DocumentElement.SelectSingleNode("territory[@name=""" & tUnit.endCountry & """]")
                        If Not (sunits Is Nothing) Then
                            ' Units in the same territory merge when type, nation and built all
                            ' match, but generals never merge, so each general always gets its own
                            ' unit element.
                            tsunit = sunits.SelectSingleNode("unit[@type=""" & tUnit.unitType & """ and @nation=""" & tUnit.owner & """ and @built=""" & tUnit.build & """]")
                            If Not (tsunit Is Nothing) AndAlso tUnit.unitType <> "general" Then
                                With tsunit.Attributes.GetNamedItem("number")
                                    ' Value is a string, and VB adds a string to an Integer as
                                    ' numbers. For example, an existing "3" plus a box of 2 stores
                                    ' "5", so two infantry boxes of 3 and 2 with the same built
                                    ' value become one element numbered 5.
                                    .Value = .Value + tUnit.number
                                End With
                            Else
                                Dim a As Xml.XmlElement
                                a = doc.CreateElement("unit")
                                a.SetAttribute("type", tUnit.unitType)
                                a.SetAttribute("number", tUnit.number)
                                a.SetAttribute("nation", tUnit.owner)
                                a.SetAttribute("built", tUnit.build)
                                sunits.AppendChild(a)
                            End If
                        Else
                            ' The first owned unit found for a territory creates that territory's
                            ' element, and later units for the same territory are merged into it
                            ' or appended to it.
                            newactive = doc.CreateElement("territory")
                            newactive.SetAttribute("name", tUnit.endCountry)
                            nunitType = doc.CreateElement("unit")
                            nunitType.SetAttribute("type", tUnit.unitType)
                            nunitType.SetAttribute("number", tUnit.number)
                            nunitType.SetAttribute("nation", tUnit.owner)
                            nunitType.SetAttribute("built", tUnit.build)
                            newactive.AppendChild(nunitType)
                            doc.DocumentElement.AppendChild(newactive)
                        End If
                    End If
                End If
            ElseIf TypeOf tControl Is ShipBox Then
                tShip = tControl
                If tShip.owner = nation Then
                    ' The sea element is created on demand and then selected again, so ships
                    ' points at a live element in the document before any ship is added to it.
                    ships = doc.DocumentElement.SelectSingleNode("sea[@name=""" & tShip.endCountry & """]")
                    If ships Is Nothing Then
                        ns = doc.CreateElement("sea")
                        ns.SetAttribute("name", tShip.endCountry)
                        doc.DocumentElement.AppendChild(ns)
                        ships = doc.DocumentElement.SelectSingleNode("sea[@name=""" & tShip.endCountry & """]")
                    End If
                    ' Frigates merge only on type, nation and built, and they get no cargo
                    ' attributes.
                    If tShip.unitType = "frigate" Then
                        If Not ships Is Nothing Then
                            Dim tsShip As Xml.XmlNode
                            tsShip = ships.SelectSingleNode("ship[@type=""" & tShip.unitType & """ and @nation=""" & tShip.owner & """ and @built=""" & tShip.build & """]")
                            If Not (tsShip Is Nothing) Then
                                With tsShip.Attributes.GetNamedItem("number")
                                    .Value = .Value + tShip.number
                                End With
                            Else
                                Dim a As Xml.XmlElement
                                a = doc.CreateElement("ship")
                                a.SetAttribute("type", tShip.unitType)
                                a.SetAttribute("number", tShip.number)
                                a.SetAttribute("nation", tShip.owner)
                                a.SetAttribute("built", tShip.build)
                                ships.AppendChild(a)
                            End If
                        Else
                            nsType = doc.CreateElement("sea")
                            nsType.SetAttribute("name", tShip.endCountry)
                            nboatType = doc.CreateElement("ship")
                            nboatType.SetAttribute("type", tShip.unitType)
                            nboatType.SetAttribute("number", tShip.number)
                            nboatType.SetAttribute("nation", tShip.owner)
                            nboatType.SetAttribute("built", tShip.build)
                            doc.DocumentElement.AppendChild(nsType)
                        End If
                    ElseIf tShip.unitType = "merchantmen" OrElse _
                    tShip.unitType = "shipoftheline" Then
                        ' An empty merchantmen or shipoftheline merges with an earlier empty ship
                        ' of the same type, nation and built. A ship carrying anything always gets
                        ' its own element, so its cargo stays attached to it.
                        If tShip.shipCargo(0) Is Nothing AndAlso _
                        tShip.shipCargo(1) Is Nothing AndAlso _
                        tShip.shipCargo(2) Is Nothing Then
                            Dim tsShip As Xml.XmlNode
                            ' The @c1="" tests match only elements that have these attributes set
                            ' to empty, so they never match frigate elements or loaded ships.
                            tsShip = ships.SelectSingleNode("ship[@type=""" & tShip.unitType & """ and @nation=""" & tShip.owner & """ and @built=""" & tShip.build & """ and @c1="""" and @c2="""" and @c3=""""]")
                            If Not (tsShip Is Nothing) Then
                                With tsShip.Attributes.GetNamedItem("number")
                                    .Value = .Value + tShip.number
                                End With
                            Else
                                nboatType = doc.CreateElement("ship")
                                nboatType.SetAttribute("type", tShip.unitType)
                                nboatType.SetAttribute("number", tShip.number)
                                nboatType.SetAttribute("nation", tShip.owner)
                                nboatType.SetAttribute("built", tShip.build)
                                nboatType.SetAttribute("c1", "")
                                nboatType.SetAttribute("c2", "")
                                nboatType.SetAttribute("c3", "")
                                ships.AppendChild(nboatType)
                            End If
                        Else
                            ' Any ship type other than frigate, merchantmen or shipoftheline adds
                            ' no ship element and only makes sure the sea element exists.
                            nboatType = doc.CreateElement("ship")
                            nboatType.SetAttribute("type", tShip.unitType)
                            nboatType.SetAttribute("number", tShip.number)
                            nboatType.SetAttribute("nation", tShip.owner)
                            nboatType.SetAttribute("built", tShip.build)
                            ' c1 holds the unit type in cargo slot 0, c2 holds the fixed word
                            ' infantry for merchantmen and slot 1's number otherwise, and c3 holds
                            ' slot 2's number; an empty slot writes an empty string.
                            If Not (tShip.shipCargo(0) Is Nothing) Then
                                nboatType.SetAttribute("c1", tShip.shipCargo(0).unitType)
                            Else
                                nboatType.SetAttribute("c1", "")
                            End If
                            If Not (tShip.shipCargo(1) Is Nothing) Then
                                If tShip.unitType = "merchantmen" Then
                                    nboatType.SetAttribute("c2", "infantry")
                                Else
                                    nboatType.SetAttribute("c2", tShip.shipCargo(1).number)
                                End If
                            Else
                                nboatType.SetAttribute("c2", "")
                            End If
                            If Not (tShip.shipCargo(2) Is Nothing) Then
                                nboatType.SetAttribute("c3", tShip.shipCargo(2).number)
                            Else
                                nboatType.SetAttribute("c3", "")
                            End If

                            ships.AppendChild(nboatType)
                        End If
                    End If
                End If
            End If
            tControl = GetNextControl(tControl, True)
        End While
        ' Each territory entry in tInfo can add several sibling elements, one for each flag that
        ' is set, all named by the territory's name.
        For i = 0 To tInfo.GetUpperBound(0)
            If tInfo(i).buyCity Then
                nCity = doc.CreateElement("buildcity")
                nCity.SetAttribute("name", tInfo(i).name)
                doc.DocumentElement.AppendChild(nCity)
            End If
            If tInfo(i).econDev Then
                nDev = doc.CreateElement("econ")
                nDev.SetAttribute("name", tInfo(i).name)
                doc.DocumentElement.AppendChild(nDev)
            End If
            If tInfo(i).newInc Then
                nInc = doc.CreateElement("inc")
                nInc.SetAttribute("name", tInfo(i).name)
                doc.DocumentElement.AppendChild(nInc)
            End If
            If Not tInfo(i).giftTo Is Nothing Then
                ngift = doc.CreateElement("giftTerritory")
                ngift.SetAttribute("to", tInfo(i).giftTo)
                ngift.SetAttribute("name", tInfo(i).name)
                doc.DocumentElement.AppendChild(ngift)
            End If
            If tInfo(i).buyPort Then
                nport = doc.CreateElement("port")
                nport.SetAttribute("name", tInfo(i).name)
                doc.DocumentElement.AppendChild(nport)
            End If
        Next
        ' Index i of resourceGifts matches index i of countryColors.nNames, and entries of zero
        ' add nothing.
        For i = 0 To giftsHolder.resourceGifts.GetUpperBound(0)
            If giftsHolder.resourceGifts(i) <> 0 Then
                nGiftMoney = doc.CreateElement("giftMoney")
                nGiftMoney.SetAttribute("to", countryColors.nNames(i))
                ' The amount sent is the gift minus the gift divided by 5 and rounded down. For
                ' example, a gift of 12 gives Int(2.4) = 2 and sends 10, and a gift of 7 gives
                ' Int(1.4) = 1 and sends 6.
                giftAmount = Int(giftsHolder.resourceGifts(i) / 5)
                nGiftMoney.SetAttribute("amount", giftsHolder.resourceGifts(i) - giftAmount)
                doc.DocumentElement.AppendChild(nGiftMoney)
            End If
        Next
        ' The XML is the last field of the form-style post body, after game, turn and nation.
        ' Closing the form afterwards runs Form1_Closing, which resets rs and the gift array for
        ' the next turn.
        Dim s As String = "game=" & gameNumber & "&turn=" & turn & "&nation=" & nation & "&turn_file=" & doc.OuterXml
        PostToWebFile(s)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Moves from naval moves to unstacking. No helper window belongs to either phase, so only the
    ''' phase, the menu and the page change.
    ''' </summary>
    Private Sub navalDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNavalDone.Click
        phase = "unstack"
        Menu = unstackDone
        ' Every phase handler ends by reloading this page in the adTop browser control, so the
        ' page is fetched again at each phase change.
        adTop.Navigate("http://www.turngame.example/program_leader.php")
    End Sub
    Private Sub mnuUnstackDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUnstackDone.Click
        phase = "landmoves"
        Menu = landDone
        adTop.Navigate("http://www.turngame.example/program_leader.php")
    End Sub
    ''' <summary>
    ''' Ends city buying and starts economic development, closing the city window and opening or
    ''' reactivating the econDev window.
    ''' </summary>
    Private Sub buyCityDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnubuyCityDone.Click
        Menu = econDone
        phase = "econDev"
        If Not (pCity Is Nothing) Then
            pCity.Close()
        End If
        If econ Is Nothing OrElse econ.IsDisposed Then
            econ = New econDev
            econ.Show()
        Else
            econ.Activate()
        End If
        adTop.Navigate("http://www.turngame.example/program_leader.php")
    End Sub
    ''' <summary>
    ''' Ends sea buying and starts city buying, closing the ship-buying window and opening or
    ''' reactivating the buyCity window.
    ''' </summary>
    Private Sub buyseaDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBuySeaDone.Click
        Menu = buyCityDone
        phase = "buyCity"
        If Not (buyships Is Nothing) Then
            buyships.Close()
        End If
        If pCity Is Nothing OrElse pCity.IsDisposed Then
            pCity = New buyCity
            pCity.Show()
        Else
            pCity.Activate()
        End If
        adTop.Navigate("http://www.turngame.example/program_leader.php")
    End Sub
    ''' <summary>
    ''' Starts land buying after land moves; this step has no window of its own to close, so it only
    ''' opens or reactivates the unit-buying window.
    ''' </summary>
    Private Sub land_done(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLandDone.Click
        phase = "buyland"
        If buyunits Is Nothing OrElse buyunits.IsDisposed Then
            buyunits = New Form2
            buyunits.Show()
        Else
            buyunits.Activate()
        End If
        Menu = buyLandDone
        adTop.Navigate("http://www.turngame.example/program_leader.php")
    End Sub
    ''' <summary>
    ''' Ends land buying by closing the unit window, then opens or reactivates the ship-buying
    ''' window for the sea-buying phase.
    ''' </summary>
    Private Sub buyland_done(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBuyLandDone.Click
        If Not (buyunits Is Nothing) Then
            buyunits.Close()
        End If
        phase = "buysea"
        If buyships Is Nothing OrElse buyships.IsDisposed Then
            buyships = New Form4
            buyships.Show()
        Else
            buyships.Activate()
        End If
        Menu = buySeaDone
        adTop.Navigate("http://www.turngame.example/program_leader.php")
    End Sub
    Private Sub beginTurn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beginTurn.Click
        ' An observer never enters the phase chain, because phase and Menu stay as they are and
        ' only the page is reloaded.
        If nation <> "observer" Then
            phase = "navalmoves"
            Menu = navalDone
            adTop.Refresh()
        End If
        adTop.Navigate("http://www.turngame.example/program_leader.php")
    End Sub
    ''' <summary>
    ''' Starts the gifts phase and sets the menu to the finish-turn menu, which leads to posting.
    ''' The incorporation window closes after the gift window opens.
    ''' </summary>
    Private Sub incorporationDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIncorporationDone.Click
        phase = "gifts"
        If gift Is Nothing OrElse gift.IsDisposed Then
            gift = New gifts
            gift.Show()
        Else
            gift.Activate()
        End If
        Menu = finishTurn
        If Not (incBox Is Nothing) Then
            incBox.Close()
        End If
        adTop.Navigate("http://www.turngame.example/program_leader.php")
    End Sub
    Private Sub post_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles post.Click
        ' The gift window is closed before the file is built, and createFile then reads the gift
        ' amounts from giftsHolder rather than from that window.
        If Not gift Is Nothing Then
            gift.Close()
        End If
        createFile()
        Return
    End Sub
    ''' <summary>
    ''' Ends economic development and starts incorporation, closing the econDev window and opening
    ''' or reactivating the incorporation window.
    ''' </summary>
    Private Sub mnueconDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnueconDone.Click
        Menu = incorporationDone
        phase = "incorporation"
        If Not (econ Is Nothing) Then
            econ.Close()
        End If
        If incBox Is Nothing OrElse incBox.IsDisposed Then
            incBox = New incorporation
            incBox.Show()
        Else
            incBox.Activate()
        End If
        adTop.Navigate("http://www.turngame.example/program_leader.php")
    End Sub
    ''' <summary>
    ''' Runs on every close of this form, including the one at the end of createFile, and closes
    ''' each helper window that was ever created.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not (incBox Is Nothing) Then
            incBox.Close()
        End If
        If Not (econ Is Nothing) Then
            econ.Close()
        End If
        If Not (pCity Is Nothing) Then
            pCity.Close()
        End If
        If Not (buyunits Is Nothing) Then
            buyunits.Close()
        End If
        If Not (buyships Is Nothing) Then
            buyships.Close()
        End If
        If Not (gift Is Nothing) Then
            gift.Close()
        End If
        ' Shows webApplication again when this form closes, and sets rs to -1.
        webApplication.Show()
        rs = -1
        Dim i As Integer
        ' Zeroing every money gift means the next turn starts with no pending giftMoney elements.
        For i = 0 To giftsHolder.resourceGifts.GetUpperBound(0)
            giftsHolder.resourceGifts(i) = 0
        Next
    End Sub
End Class
