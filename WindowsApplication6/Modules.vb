''' <summary>
''' The nations, in the order that every per-nation list follows: nNames is the tag the game files
''' use, dispNames what the player sees, nColors the R, G, B that colors.xml gives each one, and
''' diplomacy the player's standing with each (0 or 1 hostile, 2 allied), read from the player file.
''' </summary>
Public Module countryColors
    Public nNames() As String = {"england", "france", "spain", "portugal", "austria", "poland", "muscovy", "sweden", "ottoman", "venice", "independent"}
    Public dispNames() As String = {"England", "France", "Spain", "Portugal", "Austria", "Poland", "Muscovy", "Sweden", "Ottoman Empire", "Venice", "Independent"}
    Public nColors()() As Integer = {New Integer(2) {}, New Integer(2) {}, New Integer(2) {}, New Integer(2) {}, New Integer(2) {}, New Integer(2) {}, New Integer(2) {}, New Integer(2) {}, New Integer(2) {}, New Integer(2) {}, New Integer(2) {}}
    Public diplomacy() As Integer
    Public myColors(2) As Integer
End Module

''' <summary>
''' Outlines made by Coords.cRegions: the unit shapes, the land regions, and the bounding boxes of
''' the land regions followed by the seas.
''' </summary>
Public Module regions
    Public unitRegions() As Drawing2D.GraphicsPath
    Public territoryRegions() As Drawing2D.GraphicsPath
    Public POI() As Common.pointsOfInterest
End Module

''' <summary>
''' Where each unit picture shows its count: {x, y} on the picture.
''' </summary>
Public Module units
    Public calvarylbl() As Integer = {2, 18}
    Public artillerylbl() As Integer = {2, 18}
    Public generallbl() As Integer = {2, 23}
    Public infantrylbl() As Integer = {2, 23}
    Public knightlbl() As Integer = {2, 23}
    Public shipofthelinelbl() As Integer = {2, 40}
    Public frigatelbl() As Integer = {2, 23}
    Public merchantmenlbl() As Integer = {2, 23}
End Module

''' <summary>
''' The player's money (rs) and the prices of the purchase windows. purchase is set once a bought
''' purchase has been placed on the map.
''' </summary>
Public Module buy
    Public rs As Integer
    Public purchase As Boolean
    Public Const calvaryPrice As Integer = 5, artilleryPrice As Integer = 5, generalPrice As Integer = 10, infantryPrice As Integer = 3, knightPrice As Integer = 6, portPrice As Integer = 10
    Public Const shipofthelinePrice As Integer = 12, frigatePrice As Integer = 8, merchantmenPrice As Integer = 6
End Module

''' <summary>
''' Price of developing a territory, by its resources (0 to 12).
''' </summary>
Public Module economicDevelopment
    Public cost() As Integer = {10, 15, 20, 25, 30, 35, 40, 45, 50, 55, 60, 65, 70}
End Module

''' <summary>
''' Money given away this turn, one amount per nation in nNames order.
''' </summary>
Public Module giftsHolder
    Public resourceGifts(countryColors.nNames.GetUpperBound(0)) As Integer
End Module
