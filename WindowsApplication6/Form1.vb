Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Built in loadPlayerInfo with three raised panels: money, the player's display name, and a
    ''' third that springs to take the remaining width.
    ''' </summary>
    Private sBar As StatusBar
    ''' <summary>
    ''' One terrBox per pnames entry, filled by loadMapInfo and read by labelTerritories, paintPorts
    ''' and createLandUnits through labelPoint.
    ''' </summary>
    Private tInfo() As Common.terrBox
    ''' <summary>
    ''' sealabel, xseaCoords and yseaCoords are parallel arrays in snames order, filled by cSea; a
    ''' coordinate left at 0 makes labelPoint fall back to the sea zone's box centre.
    ''' </summary>
    Private sealabel() As String
    Private xseaCoords() As Integer
    Private yseaCoords() As Integer
    ''' <summary>
    ''' Both are parsed from the playerinfo node in loadPlayerInfo.
    ''' </summary>
    Private turn, gameNumber As Integer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents map2 As System.Windows.Forms.PictureBox
    Friend WithEvents calvary As System.Windows.Forms.PictureBox
    Friend WithEvents map As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents artillery As System.Windows.Forms.PictureBox
    Friend WithEvents general As System.Windows.Forms.PictureBox
    Friend WithEvents knight As System.Windows.Forms.PictureBox
    Friend WithEvents adTop As AxSHDocVw.AxWebBrowser
    Friend WithEvents infantry As System.Windows.Forms.PictureBox
    Friend WithEvents multi As System.Windows.Forms.PictureBox
    Friend WithEvents merchantmen As System.Windows.Forms.PictureBox
    Friend WithEvents frigate As System.Windows.Forms.PictureBox
    Friend WithEvents shipoftheline As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each phase menu holds a single item whose text names the phase that follows it; only
    ''' startTurn is set as the form's menu by the designer code.
    ''' </summary>
    Friend WithEvents navalDone As System.Windows.Forms.MainMenu
    Friend WithEvents buySeaDone As System.Windows.Forms.MainMenu
    Friend WithEvents landDone As System.Windows.Forms.MainMenu
    Friend WithEvents buyLandDone As System.Windows.Forms.MainMenu
    Friend WithEvents startTurn As System.Windows.Forms.MainMenu
    Friend WithEvents beginTurn As System.Windows.Forms.MenuItem
    Friend WithEvents finishTurn As System.Windows.Forms.MainMenu
    Friend WithEvents post As System.Windows.Forms.MenuItem
    Friend WithEvents incorporationDone As System.Windows.Forms.MainMenu
    Friend WithEvents mnuIncorporationDone As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNavalDone As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLandDone As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBuyLandDone As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBuySeaDone As System.Windows.Forms.MenuItem
    Friend WithEvents econDone As System.Windows.Forms.MainMenu
    Friend WithEvents mnueconDone As System.Windows.Forms.MenuItem
    Friend WithEvents buyCityDone As System.Windows.Forms.MainMenu
    Friend WithEvents mnubuyCityDone As System.Windows.Forms.MenuItem
    Friend WithEvents unstackDone As System.Windows.Forms.MainMenu
    Friend WithEvents mnuUnstackDone As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' Defaults to False. When True, Form1_Load fetches the player and map XML itself before
    ''' anything reads them.
    ''' </summary>
    Private debug As Boolean
    'boolean is false if program does not need to download info/resources
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ii As Integer
        ' The same query string is used twice, ending in file=p for playerInfo and file=m for
        ' mapInfo. With debug False, both documents must already be loaded, because loadPlayerInfo
        ' and loadMapInfo read them directly.
        If debug Then
            Dim urlstring As String
            urlstring = "gameNum=99&player=1&file="
            playerInfo = GETFILES.getXMLfiles(urlstring & "p")
            mapInfo = GETFILES.getXMLfiles(urlstring & "m")
        End If

        ' Appends the assembly version to the title the designer code set.
        Me.Text &= System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString
        ' Order matters: loadPlayerInfo sets nation, which loadMapInfo uses to pick myColors and
        ' each territory's core, and cSea must fill the sea arrays before labelSea reads them.
        loadPlayerInfo()
        loadMapInfo()
        cSea()

        ' Land outlines take the first five slots of unitRegions and ships the next three, which
        ' is the order placeUnit's shape index assumes.
        Coords.cRegions.createUnitRegions(regions.unitRegions)

        ' referenceMap must exist before createTerrRegions, which is given it, and is sized to
        ' match the map picture.
        Common.Common.referenceMap = New Bitmap(map.Width, map.Height)

        ' Fills territoryRegions and POI, which labelTerritories, paintPorts and labelPoint read,
        ' so it must run before any labelling or unit placement.
        Coords.cRegions.createTerrRegions(regions.territoryRegions, Common.Common.referenceMap, regions.POI)


        'label the territories & seas
        For ii = 0 To Common.Names.pnames.GetUpperBound(0)
            ' Draws each territory's fill, name, resource disc, port and fort onto map.Image, one
            ' call per pnames entry.
            labelTerritories(ii)
        Next
        For ii = 0 To Common.Names.snames.GetUpperBound(0)
            labelSea(ii)
        Next

        ' Lets units dragged over the map reach the DragEnter and DragDrop handlers that
        ' loadPlayerInfo attached.
        map.AllowDrop = True

        ' Must run before createSeaUnits, because it creates unitMap and clears it to black, and
        ' createSeaUnits only opens a Graphics on that existing bitmap.
        createLandUnits()
        createSeaUnits()

    End Sub


#Region "Create Images"



    ''' <summary>
    ''' Reads nation, name, turn, game number and money from gameInfo/playerinfo, loads the
    ''' diplomacy values unless the player is an observer, wires the map's input handlers, makes the
    ''' map image drawable and builds the status bar.
    ''' </summary>
    Private Sub loadPlayerInfo()

        adTop.Navigate("http://www.strategy-portal.example/program_leader.php")
        ' The banner spans the form width less 8px, with a fixed height of 129px.
        With adTop
            .Width = Me.Width - 8
            .Height = 129

        End With

        Dim gameInfo, player As Xml.XmlNode
        gameInfo = playerInfo.SelectSingleNode("gameInfo")

        player = gameInfo.SelectSingleNode("playerinfo")

        ' A missing attribute throws NullReferenceException, and a non-numeric turn, gameNumber or
        ' resources value makes Integer.Parse throw.
        nation = player.Attributes("nation").Value
        dispName = player.Attributes("name").Value
        turn = Integer.Parse(player.Attributes("turn").Value)
        gameNumber = Integer.Parse(player.Attributes("gameNumber").Value)
        rs = Integer.Parse(player.Attributes("resources").Value)

        'load enemy version
        If nation <> "observer" Then
            Dim dip As Xml.XmlNode
            Dim treaties As Xml.XmlAttributeCollection
            Dim treaty As Xml.XmlAttribute
            Dim p As Integer
            ' An observer skips this block, so countryColors.diplomacy keeps whatever it held
            ' before.
            dip = gameInfo.SelectSingleNode("dip")
            treaties = dip.Attributes
            ' ReDim makes Count + 1 slots, so with 3 attributes the indices run 0 to 3 and slot 3
            ' stays 0.
            ReDim countryColors.diplomacy(treaties.Count)
            p = 0
            For Each treaty In treaties
                ' Attributes are read by the names a0, a1, ... up to Count - 1, not by the names
                ' found, so a missing aN throws a NullReferenceException.
                countryColors.diplomacy(p) = Integer.Parse(dip.Attributes("a" & p).Value)
                p += 1
            Next
        End If


        ' map.Click and map.MouseMove are wired here as well as the two drag events.
        AddHandler map.DragEnter, AddressOf myTerritoryHandler_DragEnter
        AddHandler map.DragDrop, AddressOf myTerritoryHandler_DragDrop
        AddHandler map.Click, AddressOf myTerritoryHandler_Click
        AddHandler map.MouseMove, AddressOf myToolTip_Hover

        ' The picture is copied into a new Bitmap so it can be drawn on; for e1430 the map2
        ' picture is shown in map, so map is always the drawing surface. Any other gameType keeps
        ' the designer image.
        If gameType = "e1483" Then
            ' For e1483 the map's own designer image is copied.
            Dim frontPage As New Bitmap(map.Image)
            map.Image = frontPage
        ElseIf gameType = "e1430" Then
            Dim frontPage As New Bitmap(map2.Image)
            map.Image = frontPage

        End If

        ' Money shows rs as read from the player file at load time.
        sBar = New StatusBar()
        Me.Controls.Add(sBar)
        sBar.Panels.Add(0)
        sBar.Panels(0).Text = "Money: " & CStr(rs)
        sBar.Panels(0).BorderStyle = StatusBarPanelBorderStyle.Raised
        sBar.Panels(0).AutoSize = StatusBarPanelAutoSize.Contents
        sBar.Panels.Add(1)
        sBar.Panels(1).Text = "My Nation: " & dispName
        sBar.Panels(1).BorderStyle = StatusBarPanelBorderStyle.Raised
        sBar.Panels(1).AutoSize = StatusBarPanelAutoSize.Contents
        sBar.Panels.Add(2)
        sBar.Panels(2).BorderStyle = StatusBarPanelBorderStyle.Raised
        sBar.Panels(2).AutoSize = StatusBarPanelAutoSize.Spring
        sBar.ShowPanels = True


    End Sub
    ''' <summary>
    ''' Loads colors.xml into nColors and copies the player's own colour into myColors, then fills
    ''' tInfo from the territory nodes in document order.
    ''' </summary>
    Private Sub loadMapInfo()
        Dim territories, gameInfo, territory As Xml.XmlNode
        Dim x As Long
        Dim cols As Xml.XmlDocument


        Dim territoryNodes As Xml.XmlNodeList
        gameInfo = mapInfo.SelectSingleNode("gameInfo")

        territories = gameInfo.SelectSingleNode("territories")

        cols = New Xml.XmlDocument()
        ' Read from the application's startup folder; a missing or malformed file throws here and
        ' stops the form load.
        cols.Load(Application.StartupPath & "\colors.xml")
        ' tInfo has one slot per entry in pnames; more territory nodes than that throws
        ' IndexOutOfRangeException, and fewer leave trailing slots at their defaults.
        ReDim tInfo(Common.Names.pnames.GetUpperBound(0))

        Dim strcolor() As String

        ' nColors and nNames are parallel arrays indexed by x.
        For x = 0 To nColors.GetUpperBound(0)
            Dim elements As Xml.XmlNodeList
            Dim element As Xml.XmlNode
            elements = cols.GetElementsByTagName(nNames(x))
            ' If a nation's tag appears more than once the last one wins; if it is absent,
            ' nColors(x) keeps its earlier values.
            For Each element In elements
                ' Each colour element needs R, G and B children with integer text; a missing child
                ' throws NullReferenceException.
                nColors(x)(0) = Integer.Parse(element.SelectSingleNode("R").InnerText)
                nColors(x)(1) = Integer.Parse(element.SelectSingleNode("G").InnerText)
                nColors(x)(2) = Integer.Parse(element.SelectSingleNode("B").InnerText)

            Next
            ' A nation not listed in nNames leaves myColors unchanged.
            If nNames(x) = nation Then
                myColors(0) = nColors(x)(0)
                myColors(1) = nColors(x)(1)
                myColors(2) = nColors(x)(2)
            End If


        Next




        ' x is reused as the territory index, counting up from 0 in node order.
        x = 0

        territoryNodes = territories.SelectNodes("territory")
        For Each territory In territoryNodes

            Dim owner As String = territory.Attributes("owner").Value


            With tInfo(x)
                .owner = owner
                .resources = Integer.Parse(territory.Attributes("resources").Value)
                ' Only the exact, case-sensitive value "yes" marks a port.
                .port = territory.Attributes("port").Value = "yes"
                .label = territory.Attributes("name").Value
                .fort = Integer.Parse(territory.Attributes("fortification").Value)

                ' An empty x, y or inc leaves that field at its default, but a missing attribute
                ' throws.
                If territory.Attributes("x").Value <> "" Then .xLabelCoord = Integer.Parse(territory.Attributes("x").Value)
                If territory.Attributes("y").Value <> "" Then .yLabelCoord = Integer.Parse(territory.Attributes("y").Value)
                ' inc becomes True only for a positive number, so "0" gives False and
                ' labelTerritories whitens the territory and draws just the owner swatch.
                If territory.Attributes("inc").Value <> "" Then .inc = Integer.Parse(territory.Attributes("inc").Value) > 0

                Dim core As String = territory.Attributes("core").Value
                strcolor = core.Split(","c)
                ' core is a comma list; the player's own nation is preferred, otherwise the first
                ' entry. With "spain,portugal", nation portugal gives portugal and nation france
                ' gives spain.
                If Array.IndexOf(strcolor, nation) >= 0 Then
                    .core = nation
                Else
                    .core = strcolor(0)
                End If


                ' The name is taken by position, so territory nodes must appear in the same order
                ' as pnames.
                .name = Common.Names.pnames(x)
                ' Each load starts the territory with its purchase and development flags cleared
                ' and totPurchased at 0.
                .buyCity = False
                .buyPort = False
                .econDev = False
                .totPurchased = 0

            End With
            x += 1

        Next

    End Sub
    ''' <summary>
    ''' Loads sea.xml from the startup folder and, for each snames entry, takes the label and the x
    ''' and y coordinates from the elements whose parent tag equals that sea's name.
    ''' </summary>
    Private Sub cSea()

        Dim points As Xml.XmlDocument
        points = New Xml.XmlDocument
        points.Load(Application.StartupPath & "\sea.xml")
        ' All three arrays get one slot per snames entry, so cSea must run before labelSea and
        ' createSeaUnits index them.
        ReDim sealabel(Common.Names.snames.GetUpperBound(0))
        ReDim xseaCoords(Common.Names.snames.GetUpperBound(0))
        ReDim yseaCoords(Common.Names.snames.GetUpperBound(0))

        Dim x As Long

        For x = 0 To Common.Names.snames.GetUpperBound(0)
            Dim elements As Xml.XmlNodeList
            Dim element As Xml.XmlNode

            ' Every element is scanned again for each sea and matched on its parent's tag name;
            ' the last match wins, and a sea with no match keeps a Nothing label and 0
            ' coordinates.
            elements = points.GetElementsByTagName("name")
            For Each element In elements
                If element.ParentNode.Name = Common.Names.snames(x) Then
                    sealabel(x) = element.InnerText

                End If
            Next

            ' Non-numeric x or y text makes Integer.Parse throw.
            elements = points.GetElementsByTagName("x")
            For Each element In elements
                If element.ParentNode.Name = Common.Names.snames(x) Then
                    ' An empty x or y leaves that coordinate at 0.
                    If element.InnerText <> "" Then
                        xseaCoords(x) = Integer.Parse(element.InnerText)
                    End If
                End If
            Next

            elements = points.GetElementsByTagName("y")
            For Each element In elements
                If element.ParentNode.Name = Common.Names.snames(x) Then
                    If element.InnerText <> "" Then
                        yseaCoords(x) = Integer.Parse(element.InnerText)
                    End If
                End If
            Next
        Next
    End Sub

#End Region

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The constructor only builds the designer controls; the game data is read later in
    ''' Form1_Load.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.adTop = New AxSHDocVw.AxWebBrowser
        Me.calvary = New System.Windows.Forms.PictureBox
        Me.map = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.shipoftheline = New System.Windows.Forms.PictureBox
        Me.frigate = New System.Windows.Forms.PictureBox
        Me.merchantmen = New System.Windows.Forms.PictureBox
        Me.multi = New System.Windows.Forms.PictureBox
        Me.infantry = New System.Windows.Forms.PictureBox
        Me.knight = New System.Windows.Forms.PictureBox
        Me.general = New System.Windows.Forms.PictureBox
        Me.artillery = New System.Windows.Forms.PictureBox
        Me.navalDone = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuNavalDone = New System.Windows.Forms.MenuItem
        Me.buySeaDone = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuBuySeaDone = New System.Windows.Forms.MenuItem
        Me.landDone = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuLandDone = New System.Windows.Forms.MenuItem
        Me.buyLandDone = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuBuyLandDone = New System.Windows.Forms.MenuItem
        Me.startTurn = New System.Windows.Forms.MainMenu(Me.components)
        Me.beginTurn = New System.Windows.Forms.MenuItem
        Me.finishTurn = New System.Windows.Forms.MainMenu(Me.components)
        Me.post = New System.Windows.Forms.MenuItem
        Me.incorporationDone = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuIncorporationDone = New System.Windows.Forms.MenuItem
        Me.econDone = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnueconDone = New System.Windows.Forms.MenuItem
        Me.buyCityDone = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnubuyCityDone = New System.Windows.Forms.MenuItem
        Me.unstackDone = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuUnstackDone = New System.Windows.Forms.MenuItem
        Me.map2 = New System.Windows.Forms.PictureBox
        CType(Me.adTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calvary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.map, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.shipoftheline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frigate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.merchantmen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.multi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infantry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.knight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.general, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.artillery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.map2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'adTop
        '
        Me.adTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.adTop.Enabled = True
        Me.adTop.Location = New System.Drawing.Point(0, 0)
        Me.adTop.OcxState = CType(resources.GetObject("adTop.OcxState"), System.Windows.Forms.AxHost.State)
        Me.adTop.Size = New System.Drawing.Size(848, 480)
        Me.adTop.TabIndex = 5
        '
        'calvary
        '
        Me.calvary.BackColor = System.Drawing.Color.White
        Me.calvary.Image = CType(resources.GetObject("calvary.Image"), System.Drawing.Image)
        Me.calvary.Location = New System.Drawing.Point(0, 0)
        Me.calvary.Name = "calvary"
        Me.calvary.Size = New System.Drawing.Size(32, 32)
        Me.calvary.TabIndex = 6
        Me.calvary.TabStop = False
        Me.calvary.Visible = False
        '
        'map
        '
        Me.map.BackColor = System.Drawing.Color.Black
        Me.map.Image = CType(resources.GetObject("map.Image"), System.Drawing.Image)
        Me.map.Location = New System.Drawing.Point(0, 0)
        Me.map.MaximumSize = New System.Drawing.Size(3240, 2385)
        Me.map.MinimumSize = New System.Drawing.Size(3240, 2385)
        Me.map.Name = "map"
        Me.map.Size = New System.Drawing.Size(3240, 2385)
        Me.map.TabIndex = 1
        Me.map.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.shipoftheline)
        Me.Panel1.Controls.Add(Me.frigate)
        Me.Panel1.Controls.Add(Me.merchantmen)
        Me.Panel1.Controls.Add(Me.multi)
        Me.Panel1.Controls.Add(Me.infantry)
        Me.Panel1.Controls.Add(Me.knight)
        Me.Panel1.Controls.Add(Me.general)
        Me.Panel1.Controls.Add(Me.artillery)
        Me.Panel1.Controls.Add(Me.calvary)
        Me.Panel1.Controls.Add(Me.map)
        Me.Panel1.Controls.Add(Me.map2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 480)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(848, 137)
        Me.Panel1.TabIndex = 0
        '
        'shipoftheline
        '
        Me.shipoftheline.BackColor = System.Drawing.Color.White
        Me.shipoftheline.Image = CType(resources.GetObject("shipoftheline.Image"), System.Drawing.Image)
        Me.shipoftheline.Location = New System.Drawing.Point(0, 0)
        Me.shipoftheline.Name = "shipoftheline"
        Me.shipoftheline.Size = New System.Drawing.Size(41, 55)
        Me.shipoftheline.TabIndex = 15
        Me.shipoftheline.TabStop = False
        Me.shipoftheline.Visible = False
        '
        'frigate
        '
        Me.frigate.BackColor = System.Drawing.Color.White
        Me.frigate.Image = CType(resources.GetObject("frigate.Image"), System.Drawing.Image)
        Me.frigate.Location = New System.Drawing.Point(0, 0)
        Me.frigate.Name = "frigate"
        Me.frigate.Size = New System.Drawing.Size(49, 37)
        Me.frigate.TabIndex = 14
        Me.frigate.TabStop = False
        Me.frigate.Visible = False
        '
        'merchantmen
        '
        Me.merchantmen.BackColor = System.Drawing.Color.White
        Me.merchantmen.Image = CType(resources.GetObject("merchantmen.Image"), System.Drawing.Image)
        Me.merchantmen.Location = New System.Drawing.Point(0, 0)
        Me.merchantmen.Name = "merchantmen"
        Me.merchantmen.Size = New System.Drawing.Size(49, 37)
        Me.merchantmen.TabIndex = 13
        Me.merchantmen.TabStop = False
        Me.merchantmen.Visible = False
        '
        'multi
        '
        Me.multi.BackColor = System.Drawing.Color.White
        Me.multi.Image = CType(resources.GetObject("multi.Image"), System.Drawing.Image)
        Me.multi.Location = New System.Drawing.Point(0, 0)
        Me.multi.Name = "multi"
        Me.multi.Size = New System.Drawing.Size(24, 24)
        Me.multi.TabIndex = 12
        Me.multi.TabStop = False
        Me.multi.Visible = False
        '
        'infantry
        '
        Me.infantry.BackColor = System.Drawing.Color.White
        Me.infantry.Image = CType(resources.GetObject("infantry.Image"), System.Drawing.Image)
        Me.infantry.Location = New System.Drawing.Point(0, 0)
        Me.infantry.Name = "infantry"
        Me.infantry.Size = New System.Drawing.Size(33, 37)
        Me.infantry.TabIndex = 11
        Me.infantry.TabStop = False
        Me.infantry.Visible = False
        '
        'knight
        '
        Me.knight.BackColor = System.Drawing.Color.White
        Me.knight.Image = CType(resources.GetObject("knight.Image"), System.Drawing.Image)
        Me.knight.Location = New System.Drawing.Point(0, 0)
        Me.knight.Name = "knight"
        Me.knight.Size = New System.Drawing.Size(33, 37)
        Me.knight.TabIndex = 10
        Me.knight.TabStop = False
        Me.knight.Visible = False
        '
        'general
        '
        Me.general.BackColor = System.Drawing.Color.White
        Me.general.Image = CType(resources.GetObject("general.Image"), System.Drawing.Image)
        Me.general.Location = New System.Drawing.Point(0, 0)
        Me.general.Name = "general"
        Me.general.Size = New System.Drawing.Size(33, 37)
        Me.general.TabIndex = 9
        Me.general.TabStop = False
        Me.general.Visible = False
        '
        'artillery
        '
        Me.artillery.BackColor = System.Drawing.Color.White
        Me.artillery.Image = CType(resources.GetObject("artillery.Image"), System.Drawing.Image)
        Me.artillery.Location = New System.Drawing.Point(0, 0)
        Me.artillery.Name = "artillery"
        Me.artillery.Size = New System.Drawing.Size(32, 32)
        Me.artillery.TabIndex = 8
        Me.artillery.TabStop = False
        Me.artillery.Visible = False
        '
        'navalDone
        '
        Me.navalDone.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNavalDone})
        Me.mnuNavalDone.Index = 0
        Me.mnuNavalDone.Text = "Continue to Mass Unstack"
        '
        'buySeaDone
        '
        Me.buySeaDone.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBuySeaDone})
        Me.mnuBuySeaDone.Index = 0
        Me.mnuBuySeaDone.Text = "Continue to Purchase City"
        '
        'landDone
        '
        Me.landDone.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLandDone})
        Me.mnuLandDone.Index = 0
        Me.mnuLandDone.Text = "Continue to Buy Land Units"
        '
        'buyLandDone
        '
        Me.buyLandDone.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBuyLandDone})
        Me.mnuBuyLandDone.Index = 0
        Me.mnuBuyLandDone.Text = "Continue to Buy Sea Units"
        '
        'startTurn
        '
        Me.startTurn.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.beginTurn})
        Me.beginTurn.Index = 0
        Me.beginTurn.Text = "Begin Naval Movements"
        '
        'finishTurn
        '
        Me.finishTurn.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.post})
        Me.post.Index = 0
        Me.post.Text = "Upload Turn"
        '
        'incorporationDone
        '
        Me.incorporationDone.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuIncorporationDone})
        Me.mnuIncorporationDone.Index = 0
        Me.mnuIncorporationDone.Text = "Continue to Gifts"
        '
        'econDone
        '
        Me.econDone.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnueconDone})
        Me.mnueconDone.Index = 0
        Me.mnueconDone.Text = "Continue to Incorporations"
        '
        'buyCityDone
        '
        Me.buyCityDone.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnubuyCityDone})
        Me.mnubuyCityDone.Index = 0
        Me.mnubuyCityDone.Text = "Continue to Economic Development"
        '
        'unstackDone
        '
        Me.unstackDone.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuUnstackDone})
        Me.mnuUnstackDone.Index = 0
        Me.mnuUnstackDone.Text = "Continue to Land Moves"
        '
        'map2
        '
        Me.map2.BackColor = System.Drawing.Color.Black
        Me.map2.Image = CType(resources.GetObject("map2.Image"), System.Drawing.Image)
        Me.map2.Location = New System.Drawing.Point(0, 0)
        Me.map2.MaximumSize = New System.Drawing.Size(3240, 2385)
        Me.map2.MinimumSize = New System.Drawing.Size(3240, 2385)
        Me.map2.Name = "map2"
        Me.map2.Size = New System.Drawing.Size(3240, 2385)
        Me.map2.TabIndex = 16
        Me.map2.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(848, 617)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.adTop)
        Me.Menu = Me.startTurn
        Me.Name = "Form1"
        Me.Text = "1483 Online! Beta - "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.adTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calvary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.map, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.shipoftheline, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frigate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.merchantmen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.multi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infantry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.knight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.general, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.artillery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.map2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
