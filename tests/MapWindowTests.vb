Imports WindowsApplication6

''' <summary>
''' Each test opens game 1 through Game.open and drives the window in the order a turn needs:
''' beginTurn, the naval, unstack and land Done items, the buying, city, development and
''' incorporation menus, then post, whose turn file is read back from the server's turns folder. The
''' tests share buy.rs, FORMREF and the cursor, so they rely on the assembly setting that runs them
''' one at a time.
''' </summary>
Public Class MapWindowTests

    <Fact>
    Public Sub StartShowsThePlayersGameAndRefusesAnUnknownOne()
        Dim w As Form1 = Game.open()
        ' sBar is private, so it is read by reflection; panel 0 holds money, panel 1 the nation
        ' and panel 2 the hover text.
        Dim sBar As StatusBar = Game.field(w, "sBar")
        Assert.Equal("Money: 200", sBar.Panels(0).Text)
        Assert.Equal("My Nation: Spain", sBar.Panels(1).Text)
        ' Every unit and ship of the map file stands in its place.
        Assert.Equal(35, w.Panel1.Controls.OfType(Of Common.UnitBox)().Count())
        Assert.Equal(3, Game.shipsOf(w, "frigate", "costaBrava").Single().number)
        w.Close()
        ' Game 7 is expected to have no folder on the server, so GetFile answers 404; getXMLfiles
        ' must then show one message and return Nothing.
        Dim refused As Xml.XmlDocument = Nothing
        Assert.Equal(1, Game.messagesShownBy(Sub() refused = GETFILES.getXMLfiles("gameNum=7&player=1&file=p")))
        Assert.Null(refused)
    End Sub

    <Fact>
    Public Sub HoverNamesAUnitsNationOrATerritorysOwner()
        Dim w As Form1 = Game.open()
        Dim sBar As StatusBar = Game.field(w, "sBar")
        Dim french As Common.UnitBox = Game.unitsOf(w, "infantry", "toulouse").Single()
        ' The hover handler gets Nothing for its event arguments and works from the cursor, so the
        ' mouse is placed first; 5 pixels in from the unit's corner lands on the unit.
        Game.pointAt(w, french.Left + 5, french.Top + 5)
        Game.invoke(w, "myToolTip_Hover", w.map, Nothing)
        Assert.Equal("Unit: France", sBar.Panels(2).Text)
        ' Independent is the last nation of the colour table.
        Dim independent As Common.UnitBox = Game.unitsOf(w, "infantry", "meknes").Single()
        Game.pointAt(w, independent.Left + 5, independent.Top + 5)
        Game.invoke(w, "myToolTip_Hover", w.map, Nothing)
        Assert.Equal("Unit: Independent", sBar.Panels(2).Text)
        Game.pointAt(w, "seville")
        Game.invoke(w, "myToolTip_Hover", w.map, Nothing)
        Assert.Equal("Territory: Spain", sBar.Panels(2).Text)
        ' The last land region is a territory, not a sea.
        Game.pointAt(w, "gundvan")
        Game.invoke(w, "myToolTip_Hover", w.map, Nothing)
        Assert.Equal("Territory: Independent", sBar.Panels(2).Text)
        Game.pointAt(w, "costaBrava")
        Game.invoke(w, "myToolTip_Hover", w.map, Nothing)
        ' Over a sea the panel must be emptied rather than keep the previous territory's owner.
        Assert.Equal("", sBar.Panels(2).Text)
        w.Close()
    End Sub

    <Fact>
    Public Sub ShipsMoveWithinTheirReachAndCarryTheirCargo()
        Dim w As Form1 = Game.open()
        w.beginTurn.PerformClick()
        ' After beginTurn the menu is expected to be navalDone, the first movement phase.
        Assert.Same(w.navalDone, w.Menu)
        Dim frigates As Common.ShipBox = Game.shipsOf(w, "frigate", "costaBrava").Single()
        ' The frigates are refused at barents and taken at aegean; drop reports success only if
        ' the box's Location changed.
        Assert.False(Game.drop(w, frigates, "barents"))
        Assert.True(Game.drop(w, frigates, "aegean"))
        Assert.Equal("aegean", frigates.endCountry)
        ' A merchantmen reaches three seas; the cargo that the map file gives it goes with it.
        Dim ship As Common.ShipBox = Game.shipsOf(w, "merchantmen", "gibralter").Single()
        Assert.False(Game.drop(w, ship, "aegean"))
        Assert.True(Game.drop(w, ship, "tyrrhenian"))
        ' Cargo keeps its order, and each carried unit's endCountry follows the ship to its new
        ' sea.
        Assert.Equal({"infantry", "infantry", "general"}, ship.shipCargo.Select(Function(u) u.unitType))
        Assert.All(ship.shipCargo, Sub(u) Assert.Equal("tyrrhenian", u.endCountry))
        w.mnuNavalDone.PerformClick()
        w.mnuUnstackDone.PerformClick()
        ' The land and buying phases are skipped by writing the private phase field before post.
        Game.setField(w, "phase", "post")
        w.post.PerformClick()
        Dim moved As Xml.XmlNode = Game.storedTurn().SelectSingleNode("turn/sea[@name='tyrrhenian']/ship[@type='merchantmen']")
        ' The first two cargo slots are written by type, the third, the general, as "1".
        Assert.Equal({"infantry", "infantry", "1"}, {moved.Attributes("c1").Value, moved.Attributes("c2").Value, moved.Attributes("c3").Value})
    End Sub

    <Fact>
    Public Sub StacksSplitAndUnitsStayHomeWhileUnstacking()
        Dim w As Form1 = Game.open()
        w.beginTurn.PerformClick()
        ' A fleet split off with the right button stays where the fleet is.
        Dim fleet As Common.ShipBox = Game.shipsOf(w, "shipoftheline", "gibralter").Single()
        ' A right-button drag start splits one ship off in place: the gibralter fleet goes from
        ' two to one, and a second box of one appears.
        Game.invoke(w, "myShipHandler_DragStart", fleet, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        Assert.Equal(1, fleet.number)
        Assert.Equal(2, Game.shipsOf(w, "shipoftheline", "gibralter").Count)
        w.mnuNavalDone.PerformClick()
        Dim stack As Common.UnitBox = Game.unitsOf(w, "infantry", "zaragoza").Single()
        ' The same split on land turns the zaragoza stack of four into three plus a new box of
        ' one.
        Game.invoke(w, "myUnitHandler_DragStart", stack, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        Assert.Equal(3, stack.number)
        Dim splitOff As Common.UnitBox = Game.unitsOf(w, "infantry", "zaragoza").Single(Function(u) u IsNot stack)
        Assert.Equal(1, splitOff.number)
        ' While unstacking, the split unit is refused at barcelona but may be dropped back on
        ' zaragoza.
        Assert.False(Game.drop(w, splitOff, "barcelona"))
        Assert.True(Game.drop(w, splitOff, "zaragoza"))
        ' The turn file holds the split units where they are.
        w.mnuUnstackDone.PerformClick()
        Game.setField(w, "phase", "post")
        w.post.PerformClick()
        Dim turn As Xml.XmlDocument = Game.storedTurn()
        Assert.Equal("2", turn.SelectSingleNode("turn/sea[@name='gibralter']/ship[@type='shipoftheline']/@number").Value)
        ' The turn file records the starting totals, two ships and four infantry, at their
        ' starting places.
        Assert.Equal("4", turn.SelectSingleNode("turn/territory[@name='zaragoza']/unit[@type='infantry']/@number").Value)
    End Sub

    <Fact>
    Public Sub LandUnitsMoveOneOrTwoStepsUnlessBesieged()
        Dim w As Form1 = Game.open()
        w.beginTurn.PerformClick()
        w.mnuNavalDone.PerformClick()
        w.mnuUnstackDone.PerformClick()
        Dim infantry As Common.UnitBox = Game.unitsOf(w, "infantry", "zaragoza").Single()
        ' Infantry goes one step: toledo is refused from zaragoza, barcelona is taken.
        Assert.False(Game.drop(w, infantry, "toledo"))
        Assert.True(Game.drop(w, infantry, "barcelona"))
        Assert.Equal("barcelona", infantry.endCountry)
        ' Two steps for cavalry, but not where every way between is held by an enemy at war.
        Dim cavalry As Common.UnitBox = Game.unitsOf(w, "calvary", "barcelona").Single()
        Assert.False(Game.drop(w, cavalry, "lyon"))
        Assert.True(Game.drop(w, cavalry, "grenada"))
        w.Close()
    End Sub

    <Fact>
    Public Sub UnitsBoardAnUnmovedShipAndLand()
        Dim w As Form1 = Game.open()
        w.beginTurn.PerformClick()
        w.mnuNavalDone.PerformClick()
        w.mnuUnstackDone.PerformClick()
        Dim ship As Common.ShipBox = Game.shipsOf(w, "merchantmen", "costaBrava").Single()
        Dim infantry As Common.UnitBox = Game.unitsOf(w, "infantry", "barcelona").Single()
        ' Boarding sets the private dragging field and invokes the ship's drop handler with no
        ' event arguments; the unit fills slot 0 and its endCountry becomes the ship's sea.
        Game.setField(w, "dragging", infantry)
        Game.invoke(w, "myLoadMerchantmen_dragDrop", ship, Nothing)
        Assert.Same(infantry, ship.shipCargo(0))
        Assert.Equal("costaBrava", infantry.endCountry)
        ' From the ship it may land on palma but not lyon; landing sets beachland to 1 and frees
        ' slot 0.
        Assert.False(Game.drop(w, infantry, "lyon"))
        Assert.True(Game.drop(w, infantry, "palma"))
        Assert.Equal("palma", infantry.endCountry)
        Assert.Equal(1, infantry.beachland)
        Assert.Null(ship.shipCargo(0))
        w.Close()
    End Sub

    <Fact>
    Public Sub PurchasesCitiesDevelopmentIncorporationAndGiftsGoIntoTheUploadedTurn()
        Dim w As Form1 = Game.open()
        w.beginTurn.PerformClick()
        w.mnuNavalDone.PerformClick()
        w.mnuUnstackDone.PerformClick()
        w.mnuLandDone.PerformClick()
        Dim buyunits As Form2 = Game.field(w, "buyunits")
        ' Thirty generals are more than 200 can pay for, so purchase shows one message and buy.rs
        ' stays 200.
        buyunits.udGeneral.Value = 30
        Assert.Equal(1, Game.messagesShownBy(Sub() buyunits.btnPurchase.PerformClick()))
        Assert.Equal(200, buy.rs)
        buyunits.udGeneral.Value = 0
        buyunits.udInfantry.Value = 2
        buyunits.btnPurchase.PerformClick()
        ' Worked: two infantry leave 200 - 2 × infantryPrice; the next accepted map click places
        ' them.
        Assert.Equal(200 - 2 * buy.infantryPrice, buy.rs)
        ' Units go only to an incorporated city of the player's, a port to any incorporated territory.
        Game.click(w, "cordoba")
        ' A refused place keeps btnPurchase disabled; the click on toledo places both infantry as
        ' one box and enables it again.
        Assert.False(buyunits.btnPurchase.Enabled)
        Game.click(w, "toledo")
        Assert.True(buyunits.btnPurchase.Enabled)
        Assert.Equal(2, Game.unitsOf(w, "infantry", "toledo").Single().number)
        buyunits.udInfantry.Value = 1
        buyunits.btnPurchase.PerformClick()
        Game.click(w, "seville")
        buyunits.udPort.Value = 1
        buyunits.btnPurchase.PerformClick()
        ' The port goes to cordoba although units were refused there, and the turn file later
        ' records it.
        Game.click(w, "cordoba")
        Assert.True(buyunits.btnPurchase.Enabled)
        w.mnuBuyLandDone.PerformClick()
        Dim buyships As Form4 = Game.field(w, "buyships")
        buyships.udFrigate.Value = 1
        buyships.btnPurchase.PerformClick()
        ' Ships go only to a sea beside a port of the player's.
        Game.click(w, "tyrrhenian")
        Assert.False(buyships.btnPurchase.Enabled)
        Game.click(w, "costaBrava")
        ' The new frigate stands as its own box beside the three already at costaBrava, giving two
        ' boxes.
        Assert.Equal(2, Game.shipsOf(w, "frigate", "costaBrava").Count)
        buyships.udFrigate.Value = 1
        buyships.btnPurchase.PerformClick()
        Game.click(w, "gibralter")
        ' Units and ships bought on separate clicks still get names of their own.
        Dim names As IEnumerable(Of String) = w.Panel1.Controls.Cast(Of Control)().Select(Function(c) c.Name)
        Assert.Equal(names.Count(), names.Distinct().Count())
        w.mnuBuySeaDone.PerformClick()
        Dim money As Integer = buy.rs
        Game.click(w, "cordoba")
        ' Worked: from the money left after buying, a city at cordoba costs 30 and development at
        ' seville economicDevelopment.cost(3) more.
        Assert.Equal(money - 30, buy.rs)
        w.mnubuyCityDone.PerformClick()
        Game.click(w, "seville")
        Assert.Equal(money - 30 - economicDevelopment.cost(3), buy.rs)
        w.mnueconDone.PerformClick()
        ' Incorporating a territory with a city costs four times its resources.
        Game.click(w, "grenada")
        Assert.Equal(money - 30 - economicDevelopment.cost(3) - 8, buy.rs)
        w.mnuIncorporationDone.PerformClick()
        Dim gift As gifts = Game.field(w, "gift")
        gift.ComboBox2.SelectedIndex = Array.IndexOf(countryColors.nNames, "portugal")
        Game.click(w, "palma")
        gift.udAmount.Value = 10
        gift.btnGift.PerformClick()
        w.post.PerformClick()
        ' After post the game browser is shown again; hiding it at the end lets the next test
        ' start with only the map window.
        Assert.True(FORMREF.webApplication.Visible)
        Dim turn As Xml.XmlDocument = Game.storedTurn()
        ' The built attribute marks this turn's purchases: two infantry at toledo and one frigate
        ' at costaBrava.
        Assert.Equal("2", turn.SelectSingleNode("turn/territory[@name='toledo']/unit[@type='infantry' and @built='1']/@number").Value)
        Assert.Equal("1", turn.SelectSingleNode("turn/sea[@name='costaBrava']/ship[@type='frigate' and @built='1']/@number").Value)
        Assert.NotNull(turn.SelectSingleNode("turn/port[@name='cordoba']"))
        Assert.NotNull(turn.SelectSingleNode("turn/buildcity[@name='cordoba']"))
        Assert.NotNull(turn.SelectSingleNode("turn/econ[@name='seville']"))
        Assert.NotNull(turn.SelectSingleNode("turn/inc[@name='grenada']"))
        Assert.NotNull(turn.SelectSingleNode("turn/giftTerritory[@name='palma' and @to='portugal']"))
        Assert.Equal("8", turn.SelectSingleNode("turn/giftMoney[@to='portugal']/@amount").Value)
        FORMREF.webApplication.Hide()
    End Sub

    <Fact>
    Public Sub AnObserverWatchesWithoutATurn()
        Dim w As Form1 = Game.open(3)
        w.beginTurn.PerformClick()
        ' Player 3 only observes: beginTurn leaves the startTurn menu in place, so no naval phase
        ' opens.
        Assert.Same(w.startTurn, w.Menu)
        w.Close()
    End Sub
End Class

