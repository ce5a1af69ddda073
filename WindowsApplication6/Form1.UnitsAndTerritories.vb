Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    Dim gift As gifts


#Region "Units"

    ' One tooltip holds the exact count of every stack of 100 or more.
    Dim tip As New ToolTip()

    Private Sub paintLandUnits(ByRef unit As Common.UnitBox, ByVal number As Integer) 'gets called when loading game.
        Dim largeSizeFont As New Font("Times New Roman", 8, FontStyle.Bold)
        Dim smallSizeFont As New Font("Times New Roman", 6, FontStyle.Bold)
        Dim blackBrush As New SolidBrush(Color.Black)
        Dim unitNames As String() = {"infantry", "calvary", "artillery", "knight", "general"}
        Dim lUnits As Object() = {units.infantrylbl, units.calvarylbl, units.artillerylbl, units.knightlbl, units.generallbl}
        Dim uImages As Image() = {infantry.Image, calvary.Image, artillery.Image, knight.Image, general.Image}
        ' unit.unitType must be one of these five names, and the three arrays must stay in the
        ' same order, because one index picks the name, label offsets and icon together.
        Dim index As Long = Array.IndexOf(unitNames, unit.unitType)
        Const labelX As Integer = 0
        Const labelY As Integer = 1

        ' Drawing goes onto a copy, so the shared icon image keeps no count from earlier calls.
        Dim bmp = New Bitmap(uImages(index))
        Dim g As Graphics = Graphics.FromImage(bmp)
        ' One digit uses the 8pt font and two digits the 6pt font, shifted 1px left. From 100 up
        ' only "#" is drawn, and the exact count is shown in a tooltip.
        If number < 10 Then
            g.DrawString(number.ToString(), largeSizeFont, blackBrush, lUnits(index)(labelX), lUnits(index)(labelY))
        ElseIf number < 100 Then
            g.DrawString(number.ToString(), smallSizeFont, blackBrush, lUnits(index)(labelX) - 1, lUnits(index)(labelY))
        Else
            g.DrawString("#", largeSizeFont, blackBrush, lUnits(index)(labelX) - 1, lUnits(index)(labelY))
            tip.SetToolTip(unit, number.ToString())
        End If
        unit.Image = bmp
        g.Dispose() : largeSizeFont.Dispose() : smallSizeFont.Dispose() : blackBrush.Dispose()
    End Sub

    ' The land unit outlines come first in unitRegions, in this order.
    Dim landShapes As String() = {"calvary", "artillery", "general", "infantry", "knight"}

    Private Sub createLandUnits() 'gets called when loading game: a UnitBox for every land unit of the map file.
        Dim placed(Common.Names.pnames.GetUpperBound(0)) As Integer
        Dim xUnit As Xml.XmlNode
        ' unitMap is black but where a unit stands, which is filled in its owner's colour.
        Common.Common.unitMap = New Bitmap(Common.Common.referenceMap.Width, Common.Common.referenceMap.Height)
        Dim draw As Graphics = Graphics.FromImage(Common.Common.unitMap)
        draw.Clear(Color.Black)
        For Each xUnit In mapInfo.SelectNodes("gameInfo/landUnits/unit")
            Dim u As New Common.UnitBox
            u.unitType = xUnit.Attributes("type").Value
            u.owner = xUnit.Attributes("nation").Value
            u.number = Integer.Parse(xUnit.Attributes("number").Value)
            u.startCountry = xUnit.Attributes("location").Value
            u.endCountry = u.startCountry
            u.Name = nextName(u.unitType)
            Dim i As Integer = Array.IndexOf(landShapes, u.unitType)
            Dim k As Integer = Array.IndexOf(Common.Names.pnames, u.startCountry)
            placeUnit(u, u.owner, i, labelPoint(k, tInfo(k).xLabelCoord, tInfo(k).yLabelCoord), placed(k), draw)
            paintLandUnits(u, u.number)
            placed(k) += 1
            AddHandler u.MouseDown, AddressOf myUnitHandler_DragStart
        Next
        draw.Dispose()
    End Sub

    Private Sub createSeaUnits() 'gets called when loading game: a ShipBox for every ship of the map file.
        Dim shipNames As String() = {"shipoftheline", "frigate", "merchantmen"}
        Dim pBox As PictureBox() = {shipoftheline, frigate, merchantmen}
        Dim label As Object() = {units.shipofthelinelbl, units.frigatelbl, units.merchantmenlbl}
        Dim cargoLeft As Integer() = {0, 35, 0}
        Dim cargoTop As Integer() = {0, 0, 30}
        Dim placed(Common.Names.snames.GetUpperBound(0)) As Integer
        Dim xShip As Xml.XmlNode
        Dim countFont As New Font("Times New Roman", 8, FontStyle.Bold)
        Dim draw As Graphics = Graphics.FromImage(Common.Common.unitMap)
        For Each xShip In mapInfo.SelectNodes("gameInfo/seaUnits/ship")
            Dim u As New Common.ShipBox
            u.unitType = xShip.Attributes("type").Value
            u.owner = xShip.Attributes("nation").Value
            u.number = Integer.Parse(xShip.Attributes("number").Value)
            u.startCountry = xShip.Attributes("location").Value
            u.endCountry = u.startCountry
            u.Name = nextName(u.unitType)
            Dim i As Integer = Array.IndexOf(shipNames, u.unitType)
            Dim k As Integer = Array.IndexOf(Common.Names.snames, u.startCountry)
            ' Ship outlines follow the five land unit outlines in unitRegions.
            placeUnit(u, u.owner, i + landShapes.Length, labelPoint(k + Common.Names.pnames.Length, xseaCoords(k), yseaCoords(k)), placed(k), draw)
            placed(k) += 1
            u.endx = u.Left
            u.endy = u.Top
            Dim bmp As New Bitmap(pBox(i).Image)
            Dim g As Graphics = Graphics.FromImage(bmp)
            g.DrawString(u.number.ToString(), countFont, Brushes.Black, label(i)(0), label(i)(1))
            g.Dispose()
            u.Image = bmp
            If u.unitType = "merchantmen" Then
                AddHandler u.DragDrop, AddressOf myLoadMerchantmen_dragDrop
                AddHandler u.DragEnter, AddressOf myLoadShips_DragEnter
                u.AllowDrop = True
            ElseIf u.unitType = "shipoftheline" Then
                AddHandler u.DragDrop, AddressOf myLoadShipoftheline_DragDrop
                AddHandler u.DragEnter, AddressOf myLoadShips_DragEnter
                u.AllowDrop = True
            End If
            AddHandler u.MouseDown, AddressOf myShipHandler_DragStart
            ' A laden ship's cargo as the turn file writes it: c1 the type in slot 0; c2 a second
            ' infantry on a merchantmen, else the general's count; c3 the general's count. Each unit
            ' boards as in the land move phase and is drawn where a naval move puts its slot.
            For s As Integer = 0 To 2
                Dim c As Xml.XmlAttribute = xShip.Attributes("c" & (s + 1))
                If c IsNot Nothing AndAlso c.Value <> "" Then
                    Dim cargo As New Common.UnitBox
                    cargo.owner = u.owner
                    cargo.number = 1
                    If s = 0 Then
                        cargo.unitType = c.Value
                    ElseIf s = 1 AndAlso u.unitType = "merchantmen" Then
                        cargo.unitType = "infantry"
                    Else
                        cargo.unitType = "general" : cargo.number = Integer.Parse(c.Value)
                    End If
                    Select Case cargo.unitType
                        Case "infantry" : u.infantry += 1
                        Case "calvary" : u.calvary = 1
                        Case "knight" : u.knight = 1
                        Case "artillery" : u.artillery = 1
                        Case "general" : u.general = cargo.number
                    End Select
                    cargo.startCountry = u.startCountry : cargo.endCountry = u.startCountry
                    cargo.ship = u : cargo.shipname = u.Name : cargo.cargoPosition = s
                    cargo.Name = nextName(cargo.unitType)
                    u.shipCargo(s) = cargo
                    placeUnit(cargo, cargo.owner, Array.IndexOf(landShapes, cargo.unitType), New Point(u.Left + cargoLeft(s), u.Top + 60 + cargoTop(s)), 0, draw)
                    paintLandUnits(cargo, cargo.number)
                    AddHandler cargo.MouseDown, AddressOf myUnitHandler_DragStart
                End If
            Next
        Next
        draw.Dispose() : countFont.Dispose()
    End Sub

    ''' <summary>
    ''' Puts a unit or ship on the map above its region's label, beside the ones already placed there,
    ''' in its owner's colour and shaped by unitRegions(shape), and marks it on unitMap.
    ''' </summary>
    Private Sub placeUnit(ByVal u As PictureBox, ByVal owner As String, ByVal shape As Integer, ByVal at As Point, ByVal placed As Integer, ByVal draw As Graphics)
        Dim cIndex As Integer = Array.IndexOf(countryColors.nNames, owner)
        Dim ownerColor As Color = Color.FromArgb(countryColors.nColors(cIndex)(0), countryColors.nColors(cIndex)(1), countryColors.nColors(cIndex)(2))
        Me.Panel1.Controls.Add(u)
        u.Size = regions.unitRegions(shape).GetBounds().Size.ToSize()
        u.Region = New Region(regions.unitRegions(shape))
        u.Left = at.X + placed * 20
        u.Top = at.Y - 60
        u.BackColor = ownerColor
        u.Visible = True
        u.BringToFront()
        draw.FillRectangle(New SolidBrush(ownerColor), u.Left, u.Top, u.Width, u.Height)
    End Sub

#End Region

#Region "Territories"
    Private Sub labelSea(ByVal k As Integer)
        ' Sea zones are stored after the land territories in regions.POI. With pnames upper bound
        ' 39, sea zone 0 is POI(40).
        Dim k2 As Integer = k + Common.Names.pnames.GetUpperBound(0) + 1
        ' A coordinate of 0 or less means no stored position, so the label goes at the
        ' bounding-box centre, 25px left. With lowestX 100 and largestX 161, 100 + 30.5 - 25 gives
        ' 105.5, which rounds to 106 in the Integer.
        Dim at As Point = labelPoint(k2, xseaCoords(k), yseaCoords(k))
        Dim blackBrush As New SolidBrush(Color.Black)
        Dim draw As Graphics 'allows us to fill terrs with continent
        Dim f As New Font(Font, FontStyle.Bold)
        draw = Graphics.FromImage(map.Image)

        draw.DrawString(sealabel(k), f, blackBrush, at.X, at.Y)
        draw.Dispose()
    End Sub

    Private Sub labelTerritories(ByVal k As Integer) 'draws the labels on the map 
        'label territories
        'label fort
        'label ownership
        'label the resource
        Dim blackBrush As New SolidBrush(Color.Black)
        Dim yellowBrush As New SolidBrush(Color.Yellow)
        Dim whiteBrush As New SolidBrush(Color.White)
        Dim at As Point = labelPoint(k, tInfo(k).xLabelCoord, tInfo(k).yLabelCoord)
        Dim x As Integer = at.X
        Dim y As Integer = at.Y
        Dim draw As Graphics 'allows us to fill terrs with continent
        Dim f As New Font(Font, FontStyle.Bold)
        draw = Graphics.FromImage(map.Image)
        ' owner is looked up in nNames, and nColors must follow the same order, each entry being
        ' an RGB triple.
        Dim colorIndex As Integer = Array.IndexOf(countryColors.nNames, tInfo(k).owner)
        ' When inc is False the territory is whitened and only a 20x12 owner swatch is drawn.
        ' Otherwise the whole region is filled with the owner colour.
        If tInfo(k).inc = False Then
            draw.FillPath(Brushes.White, regions.territoryRegions(k))
            draw.FillRectangle(New SolidBrush(Color.FromArgb(countryColors.nColors(colorIndex)(0), countryColors.nColors(colorIndex)(1), countryColors.nColors(colorIndex)(2))), x, y, 20, 12)
        Else 'if player owns it and player doesn't have gift window open then draw color of player
            draw.FillPath(New SolidBrush(Color.FromArgb(countryColors.nColors(colorIndex)(0), countryColors.nColors(colorIndex)(1), countryColors.nColors(colorIndex)(2))), regions.territoryRegions(k))
        End If

        'drawing gift change:If player has gift window open then draw color of selected country in gift window
        If phase = "gifts" Then
            ' ComboBox2 items must follow the nColors order.
            draw.FillRectangle(New SolidBrush(Color.FromArgb(countryColors.nColors(gift.ComboBox2.SelectedIndex)(0), countryColors.nColors(gift.ComboBox2.SelectedIndex)(1), countryColors.nColors(gift.ComboBox2.SelectedIndex)(2))), x, y, 20, 12)
        End If

        'label name of terr and resource:
        If tInfo(k).resources < 10 Then
            draw.DrawString(tInfo(k).label, f, blackBrush, x, y)
            draw.FillEllipse(blackBrush, x, y + 15, 15, 15)
            draw.DrawString(tInfo(k).resources.ToString, f, whiteBrush, x + 2, y + 17)
        Else
            draw.DrawString(tInfo(k).label, f, blackBrush, x, y)
            draw.FillEllipse(blackBrush, x, y + 15, 20, 20)
            draw.DrawString(tInfo(k).resources.ToString, f, whiteBrush, x + 1, y + 18)
        End If

        If tInfo(k).port = True Then
            paintPorts(k)
        End If

        If tInfo(k).fort > 0 Then
            ' A 15px yellow disc inside a 17px black one leaves a 1px border.
            draw.FillEllipse(blackBrush, x + 15, y - 16, 17, 17)
            draw.FillEllipse(yellowBrush, x + 16, y - 15, 15, 15)
            draw.DrawString(tInfo(k).fort.ToString, f, blackBrush, x + 18, y - 13)
        End If

        draw.Dispose()
    End Sub

    Private Sub paintPorts(ByVal k As Integer) 'marks a port beside territory k's resources
        Dim at As Point = labelPoint(k, tInfo(k).xLabelCoord, tInfo(k).yLabelCoord)
        Dim draw As Graphics = Graphics.FromImage(map.Image)
        draw.FillRectangle(Brushes.Navy, at.X + 22, at.Y + 15, 15, 15)
        draw.DrawString("P", New Font(Font, FontStyle.Bold), Brushes.White, at.X + 23, at.Y + 16)
        draw.Dispose()
    End Sub

    ''' <summary>
    ''' Where a region's label goes: its stored x, y, or where one is 0 or less, the middle of its box
    ''' in POI(k), 25px left.
    ''' </summary>
    Private Function labelPoint(ByVal k As Integer, ByVal x As Integer, ByVal y As Integer) As Point
        If x <= 0 Then
            x = regions.POI(k).lowestX + ((regions.POI(k).largestX - regions.POI(k).lowestX) / 2) - 25
        End If
        If y <= 0 Then
            y = regions.POI(k).lowestY + ((regions.POI(k).largestY - regions.POI(k).lowestY) / 2)
        End If
        Return New Point(x, y)
    End Function

#End Region

End Class
