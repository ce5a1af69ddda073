' Turns a click on the map into a game action by reading the colour of a hidden reference bitmap
' under the mouse and mapping it to a territory name. Codes inside the land range drive whichever
' phase is current (incorporation, unit buying, city buying, economic development or gifts), each
' through its own dialog form, which is brought forward if open or recreated if it was closed.
' Larger codes are sea zones, where ships are placed when a purchase is pending and an
' incorporated, owned port borders the zone. All spending comes out of buy.rs, shared with the
' dialogs, and the status bar money text is rewritten at the end of every click.
Imports Common
Imports Moves
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub myTerritoryHandler_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Screen coordinates are shifted into reference-bitmap coordinates by removing the form's
        ' desktop position and the map control's offset, plus a fixed 175 pixels vertically; a
        ' point outside the bitmap makes GetPixel throw.
        Dim pixel As Color = referenceMap.GetPixel(MousePosition.X - Me.map.Left - Me.DesktopBounds.Left, MousePosition.Y - Me.map.Top - Me.DesktopBounds.Top - 175)
        ' The territory code packs red as the low byte and blue as the high byte, so R=5, B=1
        ' gives 5 + 256 = 261; green is ignored, and the lookup runs before the zero check below.
        Dim territoryName As String = terr((pixel.R + pixel.B * 256))
        ' A pixel with both red and blue zero is not a territory, so the click does nothing but
        ' refresh the status bar.
        If pixel.R <> 0 Or pixel.B <> 0 Then
            ' Codes from 1 up to the count of territory regions are land; anything above is a sea
            ' zone. With 50 regions (upper bound 49), codes 1 to 50 are land and 51 onward go to
            ' the sea branch.
            If (pixel.B * 256 + pixel.R <= regions.territoryRegions.GetUpperBound(0) + 1) Then
                ' The tInfo record for a territory sits at the same position as its name in
                ' Names.pnames, so the two arrays must stay in the same order.
                Dim tIndex As Integer = Array.IndexOf(Names.pnames, territoryName)
                Dim own As String = Me.tInfo(tIndex).owner
                Dim incorporated As Boolean = Me.tInfo(tIndex).inc
                ' Any fort value above zero counts as fortified; buying a city below sets it to 1.
                Dim fort As Boolean = Me.tInfo(tIndex).fort > 0
                Dim res As Integer = Me.tInfo(tIndex).resources
                Dim ecDev As Boolean = Me.tInfo(tIndex).econDev
                Dim core As String = Me.tInfo(tIndex).core
                Dim paid As Boolean
                ' The phase checks are separate If blocks rather than ElseIf, but phase holds one
                ' string, so at most one of them acts per click.
                If (phase = "incorporation") Then
                    ' When the dialog is open the click acts on the territory; when it has been
                    ' closed the click only opens a fresh dialog and changes nothing.
                    If (Not incBox Is Nothing And incBox.IsDisposed = False) Then
                        If (own = FORMREF.nation) And (incorporated = False) Then
                            paid = False
                            ' Incorporation costs four times the territory's resources when
                            ' fortified and twice otherwise; with res=3 a fortified territory
                            ' costs 12, so 10 available resources leave it unpaid and unchanged.
                            If fort Then
                                If (buy.rs - res * 4 >= 0) Then
                                    buy.rs = buy.rs - res * 4
                                    paid = True
                                End If
                            Else
                                If buy.rs - res * 2 >= 0 Then
                                    buy.rs = buy.rs - res * 2
                                    paid = True
                                End If
                            End If
                            If paid Then
                                ' The territory is marked incorporated before labelTerritories
                                ' redraws it, and newInc flags it as incorporated during this
                                ' phase.
                                Me.tInfo(tIndex).inc = True
                                Call labelTerritories(tIndex)
                                Me.tInfo(tIndex).newInc = True
                                incBox.Label1.Text = "Resources Available: " & buy.rs
                            End If
                        End If
                        incBox.Activate()
                    ElseIf (incBox.IsDisposed) Then
                        incBox = New incorporation
                        incBox.Show()
                    End If
                End If
                If (phase = "buyland") Then
                    If (Not buyunits Is Nothing And buyunits.IsDisposed = False) Then
                        ' Units are only placed while the dialog's purchase button is disabled,
                        ' i.e. a purchase is waiting to be placed, and only on an owned,
                        ' incorporated, fortified territory.
                        If Not buyunits.btnPurchase.Enabled And (fort = True) And (own = FORMREF.nation) And (incorporated = True) Then
                            Dim total As Integer
                            total = buyunits.udCalvary.Value + buyunits.udArtillery.Value + buyunits.udGeneral.Value + buyunits.udInfantry.Value + buyunits.udKnight.Value
                            ' The build limit caps units bought in a territory at its resources,
                            ' counting earlier placements in totPurchased, unless it is the
                            ' nation's core territory. With res=3 and 2 already bought, placing 2
                            ' more gives 4 > 3 and is refused.
                            If (total + Me.tInfo(tIndex).totPurchased <= res) Or (core = FORMREF.nation) Then
                                Me.tInfo(tIndex).totPurchased += total
                                Dim font1 As Font
                                font1 = New Font("Times New Roman", 8, FontStyle.Bold)
                                Dim font2 As Font
                                font2 = New Font("Times New Roman", 6, FontStyle.Bold)
                                Dim brush As SolidBrush
                                brush = New System.Drawing.SolidBrush(Color.Black)
                                Dim types As String()
                                ' These five arrays are parallel by index: type name, count from
                                ' the dialog, source picture, and label position; index 2 is the
                                ' general.
                                types = New String(4) {"calvary", "artillery", "general", "infantry", "knight"}
                                Dim values As Integer()
                                values = New Integer(4) {buyunits.udCalvary.Value, buyunits.udArtillery.Value, buyunits.udGeneral.Value, buyunits.udInfantry.Value, buyunits.udKnight.Value}
                                Dim pBox As PictureBox()
                                pBox = New PictureBox(4) {calvary, artillery, general, infantry, knight}
                                Dim label As Object()
                                ' Each label entry is read as an (x, y) pair through late binding,
                                ' giving where the count is drawn on the unit image.
                                label = New Object(4) {units.calvarylbl, units.artillerylbl, units.generallbl, units.infantrylbl, units.knightlbl}
                                Dim i As Integer = 0
                                While i <= types.GetUpperBound(0)
                                    If (values(i) <> 0) Then
                                        Dim u As UnitBox
                                        u = New UnitBox
                                        Me.Panel1.Controls.Add(u)
                                        u.Image = pBox(i).Image
                                        Dim bmp As Bitmap
                                        bmp = New Bitmap(u.Image)
                                        Dim g As Graphics
                                        g = Graphics.FromImage(bmp)
                                        ' A general always shows "0" and gets number 0 below;
                                        ' other counts under 10 use the 8-point font, while 10 or
                                        ' more use the 6-point font shifted one pixel left to fit.
                                        If (i <> 2) Then
                                            If (values(i) < 10) Then
                                                g.DrawString(values(i).ToString(), font1, brush, label(i)(0), label(i)(1))
                                            Else
                                                g.DrawString(values(i).ToString(), font2, brush, label(i)(0) - 1, label(i)(1))
                                            End If
                                        Else
                                            g.DrawString("0", font1, brush, label(i)(0), label(i)(1))
                                        End If
                                        g.Dispose()
                                        ' The control is clipped to the unit's shape from
                                        ' regions.unitRegions at the same index as its type.
                                        u.Region = New Region(regions.unitRegions(i))
                                        u.Visible = True
                                        u.BringToFront()
                                        u.Image = bmp
                                        ' The new unit is dropped at the click point, offset by
                                        ' fixed amounts from the form's desktop position.
                                        u.Left = MousePosition.X - Me.DesktopBounds.Left - 16
                                        u.Top = MousePosition.Y - Me.DesktopBounds.Top - 195
                                        u.Name = nextName(types(i))
                                        Dim cIndex As Integer
                                        ' The unit's background takes the player's colour, found
                                        ' by the nation's position in countryColors.nNames and its
                                        ' RGB triple in nColors.
                                        cIndex = Array.IndexOf(countryColors.nNames, FORMREF.nation)
                                        u.BackColor = Color.FromArgb(countryColors.nColors(cIndex)(0), countryColors.nColors(cIndex)(1), countryColors.nColors(cIndex)(2))
                                        u.endCountry = territoryName
                                        u.owner = FORMREF.nation
                                        u.unitType = types(i)
                                        If u.unitType <> "general" Then
                                            u.number = values(i)
                                        Else
                                            u.number = 0
                                        End If
                                        ' build = 1 marks the unit as bought this turn.
                                        u.build = 1
                                        AddHandler u.MouseDown, AddressOf myUnitHandler_DragStart
                                    End If
                                    ' Only the local copy is cleared here; the dialog's spinners
                                    ' are zeroed after the loop.
                                    values(i) = 0
                                    i += 1
                                End While
                                font1.Dispose() : font2.Dispose() : brush.Dispose()
                                ' A port bought alongside units is placed only if the territory
                                ' lacks one; buyPort records that it was bought this turn and
                                ' paintPorts draws it.
                                If (buyunits.udPort.Value <> 0) Then
                                    If (Me.tInfo(tIndex).port = False) Then
                                        Me.tInfo(tIndex).port = True
                                        Me.tInfo(tIndex).buyPort = True
                                        paintPorts(tIndex)
                                    End If
                                End If
                                ' Resetting the dialog re-enables the purchase button and zeroes
                                ' every spinner, so later clicks place nothing until the next
                                ' purchase is made.
                                buy.purchase = True
                                With buyunits
                                    .btnPurchase.Enabled = True
                                    .udCalvary.Enabled = True
                                    .udCalvary.Value = 0
                                    .udKnight.Enabled = True
                                    .udKnight.Value = 0
                                    .udInfantry.Enabled = True
                                    .udInfantry.Value = 0
                                    .udArtillery.Enabled = True
                                    .udArtillery.Value = 0
                                    .udGeneral.Enabled = True
                                    .udGeneral.Value = 0
                                    .udPort.Enabled = True
                                    .udPort.Value = 0
                                End With
                            Else
                                ' Reached when the build limit check fails; the pending purchase
                                ' stays, so the player can click another territory.
                                MsgBox("Your builds have exceeded the build limit of this non-core city")
                            End If
                        ElseIf Not buyunits.btnPurchase.Enabled And (own = FORMREF.nation) Then
                            If buyunits.udPort.Value <> 0 Then
                                If (incorporated = True) Then
                                    If (Me.tInfo(tIndex).port = False) Then
                                        ' The dialog is reset only when a port is actually placed;
                                        ' otherwise the purchase stays pending.
                                        Call paintPorts(tIndex)
                                        Me.tInfo(tIndex).port = True
                                        Me.tInfo(tIndex).buyPort = True
                                        With buyunits
                                            .btnPurchase.Enabled = True
                                            .udCalvary.Enabled = True
                                            .udCalvary.Value = 0
                                            .udKnight.Enabled = True
                                            .udKnight.Value = 0
                                            .udInfantry.Enabled = True
                                            .udInfantry.Value = 0
                                            .udArtillery.Enabled = True
                                            .udArtillery.Value = 0
                                            .udGeneral.Enabled = True
                                            .udGeneral.Value = 0
                                            .udPort.Enabled = True
                                            .udPort.Value = 0
                                        End With
                                        buy.purchase = True
                                    End If
                                End If
                            End If
                        End If
                        ' The dialog is brought back to the front after every click on land during
                        ' this phase.
                        buyunits.Activate()
                    ElseIf (buyunits.IsDisposed) Then
                        buyunits = New Form2
                        buyunits.Show()
                    End If
                End If
                If (phase = "buyCity") Then
                    If (Not pCity Is Nothing And pCity.IsDisposed = False) Then
                        If (own = FORMREF.nation) Then
                            ' A city needs an incorporated, unfortified territory with at least 3
                            ' resources that has not had a city bought already.
                            If (incorporated = True) And (Me.tInfo(tIndex).buyCity = False) And (fort = False) And res > 2 Then
                                ' A city costs ten times the resources, so res=4 costs 40; setting
                                ' fort to 1 afterwards makes the territory count as fortified for
                                ' later unit builds.
                                If (buy.rs >= res * 10) Then
                                    buy.rs -= res * 10
                                    Me.tInfo(tIndex).buyCity = True
                                    Me.tInfo(tIndex).fort = 1
                                    Call labelTerritories(tIndex)
                                Else
                                    Dim total As Integer
                                    total = res * 10
                                    MsgBox(total.ToString() & " resources required to build a city here. Only " & buy.rs & " available. Cannot build.")
                                End If
                            End If
                        End If
                        ' The resource label is refreshed on every click in this phase, whether or
                        ' not anything was bought.
                        pCity.Label4.Text = "Current Resources: " & buy.rs
                        pCity.Activate()
                    ElseIf (pCity.IsDisposed) Then
                        pCity = New buyCity
                        pCity.Show()
                    End If
                End If
                If (phase = "econDev") Then
                    If (Not econ Is Nothing And econ.IsDisposed = False) Then
                        If (own = FORMREF.nation) Then
                            If (ecDev = False) Then
                                If (incorporated = True) Then
                                    ' Resources are capped at 12 before indexing
                                    ' economicDevelopment.cost, so a territory with 15 resources
                                    ' pays cost(12).
                                    If (res > 12) Then
                                        res = 12
                                    End If
                                    If (buy.rs >= economicDevelopment.cost(res)) Then
                                        buy.rs = buy.rs - economicDevelopment.cost(res)
                                        ' Once econDev is set the territory cannot be developed
                                        ' again, since the check above requires it to be False.
                                        Me.tInfo(tIndex).econDev = True
                                    End If
                                End If
                            End If
                        End If
                        econ.Label3.Text = "Current Resources: " & buy.rs
                        econ.Activate()
                    ElseIf (econ.IsDisposed) Then
                        econ = New econDev
                        econ.Show()
                    End If
                End If
                If (phase = "gifts") Then
                    If (Not gift Is Nothing And gift.IsDisposed = False) Then
                        ' A gift needs a recipient chosen in ComboBox2; its selected index is used
                        ' directly into countryColors.nNames, so the list order must match that
                        ' array.
                        If (own = FORMREF.nation) And (gift.ComboBox2.SelectedIndex >= 0) Then
                            ' Gifting clears incorporation and records the recipient in giftTo,
                            ' then the territory is relabelled.
                            Me.tInfo(tIndex).inc = False
                            Me.tInfo(tIndex).giftTo = countryColors.nNames(gift.ComboBox2.SelectedIndex)
                            Call labelTerritories(tIndex)
                        End If
                        ' The gift button is re-enabled after every click, even when no gift was
                        ' made.
                        gift.btnGift.Enabled = True
                        gift.Activate()
                    ElseIf gift.IsDisposed Then
                        gift = New gifts
                        gift.Show()
                    End If
                End If
            Else
                ' Sea clicks are not tied to a phase; they only act through the ship purchase
                ' dialog.
                If Not buyships Is Nothing Then
                    If buyships.IsDisposed = False Then
                        ' Ships are placed only while a purchase is pending, shown by the disabled
                        ' purchase button.
                        If buyships.btnPurchase.Enabled = False Then
                            Dim portNearby As Boolean
                            portNearby = False
                            Dim i As Long
                            ' seaReference holds, for each sea zone at its position in
                            ' Names.snames, the names of the neighbouring zones and territories;
                            ' each neighbour is checked in turn.
                            For i = 0 To moveRefs.seaReference(Array.IndexOf(Names.snames, territoryName)).getupperbound(0)
                                Dim tIndex As Integer
                                tIndex = Array.IndexOf(Names.pnames, moveRefs.seaReference(Array.IndexOf(Names.snames, territoryName))(i))
                                ' Neighbours not found in Names.pnames are skipped, and shown in a
                                ' message box when debug is on.
                                If (tIndex >= 0) Then
                                    ' A neighbour counts as a port only if it is incorporated, has
                                    ' a port and belongs to the player.
                                    If (tInfo(tIndex).inc = True And tInfo(tIndex).port = True And tInfo(tIndex).owner = FORMREF.nation) Then
                                        portNearby = True
                                    End If
                                ElseIf (tIndex = -1 And debug = True) Then
                                    MsgBox(territoryName & "," & i & "," & moveRefs.seaReference(Array.IndexOf(Names.snames, territoryName))(i))
                                End If
                            Next
                            If (portNearby = True) Then
                                Dim font1 As Font
                                font1 = New Font("Times New Roman", 8, FontStyle.Bold)
                                Dim brush As SolidBrush
                                brush = New System.Drawing.SolidBrush(Color.Black)
                                Dim types As String()
                                ' Three parallel arrays as for land units: type name, count,
                                ' source picture and label position.
                                types = New String(2) {"shipoftheline", "frigate", "merchantmen"}
                                Dim values As Integer()
                                values = New Integer(2) {buyships.udSOL.Value, buyships.udFrigate.Value, buyships.udMerchantmen.Value}
                                Dim pBox As PictureBox()
                                pBox = New PictureBox(2) {shipoftheline, frigate, merchantmen}
                                Dim label As Object()
                                label = New Object(2) {units.shipofthelinelbl, units.frigatelbl, units.merchantmenlbl}
                                Dim i2 As Integer = 0
                                While i2 <= types.GetUpperBound(0)
                                    If (values(i2) <> 0) Then
                                        Dim u As ShipBox
                                        u = New ShipBox
                                        Me.Panel1.Controls.Add(u)
                                        u.Image = pBox(i2).Image
                                        Dim bmp As Bitmap
                                        bmp = New Bitmap(u.Image)
                                        Dim g As Graphics
                                        g = Graphics.FromImage(bmp)
                                        g.DrawString(values(i2).ToString(), font1, brush, label(i2)(0), label(i2)(1))
                                        g.Dispose()
                                        ' Ship shapes follow the land unit shapes in unitRegions;
                                        ' if landShapes held 5 entries, a frigate (i2=1) would use
                                        ' unitRegions(6).
                                        u.Region = New Region(regions.unitRegions(i2 + landShapes.Length))
                                        u.Visible = True
                                        u.BringToFront()
                                        u.Image = bmp
                                        u.Left = MousePosition.X - Me.DesktopBounds.Left - 16
                                        u.Top = MousePosition.Y - Me.DesktopBounds.Top - 195
                                        ' endx and endy start at the placement point.
                                        u.endx = u.Left
                                        u.endy = u.Top
                                        u.Name = nextName(types(i2))
                                        Dim cIndex As Integer
                                        cIndex = Array.IndexOf(countryColors.nNames, FORMREF.nation)
                                        u.BackColor = Color.FromArgb(countryColors.nColors(cIndex)(0), countryColors.nColors(cIndex)(1), countryColors.nColors(cIndex)(2))
                                        u.endCountry = territoryName
                                        u.owner = FORMREF.nation
                                        u.number = values(i2)
                                        u.unitType = types(i2)
                                        u.build = 1
                                        ' Merchantmen and ships of the line accept drops so units
                                        ' can be loaded onto them; frigates get only the
                                        ' drag-start handler.
                                        If u.unitType = "merchantmen" Then
                                            AddHandler u.DragDrop, AddressOf myLoadMerchantmen_dragDrop
                                            AddHandler u.DragEnter, AddressOf myLoadShips_DragEnter
                                        ElseIf u.unitType = "shipoftheline" Then
                                            AddHandler u.DragDrop, AddressOf myLoadShipoftheline_DragDrop
                                            AddHandler u.DragEnter, AddressOf myLoadShips_DragEnter
                                        End If
                                        AddHandler u.MouseDown, AddressOf myShipHandler_DragStart
                                    End If
                                    values(i2) = 0
                                    i2 += 1
                                End While
                                font1.Dispose() : brush.Dispose()
                                ' As with land units, the dialog is reset so the pending purchase
                                ' is consumed by this placement.
                                buy.purchase = True
                                With buyships
                                    .btnPurchase.Enabled = True
                                    .udMerchantmen.Enabled = True
                                    .udMerchantmen.Value = 0
                                    .udFrigate.Enabled = True
                                    .udFrigate.Value = 0
                                    .udSOL.Enabled = True
                                    .udSOL.Value = 0
                                End With
                            End If
                        End If
                        buyships.Activate()
                    ElseIf (buyships.IsDisposed) Then
                        ' A closed ship dialog is recreated and shown instead of acting on the
                        ' click.
                        buyships = New Form4
                        buyships.Show()
                    End If
                End If
            End If
        End If
        ' The money display is refreshed on every click, including clicks on no territory.
        sBar.Panels(0).Text = "Money: " & buy.rs

    End Sub
End Class
