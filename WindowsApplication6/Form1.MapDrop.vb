' Handles a unit being dropped on the map: the cursor position is mapped through a hidden
' reference bitmap to a territory name, and the move is accepted only if that territory is
' reachable under the rules for the current phase and unit type. An accepted move repositions the
' unit's control under the cursor, records its destination and, for ships, moves their cargo too.
' The handler relies on the form-level state `phase`, `dragging`, `moveRefs`, `mapInfo` and
' `diplomacy`, and on `dragging` being set before the drop.
Imports System.Drawing.Drawing2D
Imports System.Media
Imports System.Xml
Imports Common
Imports Moves

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub myTerritoryHandler_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        Dim pixel As Color
        Dim territoryName As String
        ' Converts the screen cursor position into coordinates on the reference bitmap by
        ' subtracting the form's desktop origin, the map control's offset and a fixed vertical
        ' offset.
        pixel = referenceMap.GetPixel(MousePosition.X - map.Left - Me.DesktopBounds.Left, MousePosition.Y - map.Top - Me.DesktopBounds.Top - 175)
        ' Each territory is colour-coded in the reference bitmap, with red as the low byte and
        ' blue as the high byte of an index into `terr`; green is ignored. For example, R=10 and
        ' B=1 give index 266.
        territoryName = terr(pixel.R + (pixel.B * 256))
        If phase = "landmoves" Then
            ' Foot units may move to one adjacent territory, listed in `oneReference` for their
            ' starting land territory.
            If dragging.unittype = "infantry" Or dragging.unittype = "artillery" Or dragging.unittype = "multi" Then
                If Array.IndexOf(pnames, dragging.startcountry) > -1 Then
                    If Array.IndexOf(moveRefs.oneReference(Array.IndexOf(pnames, dragging.startcountry)), territoryName) > -1 Then
                        ' The drop effect is set to None and the control is moved by hand to the
                        ' cursor, so an accepted move shows up as the unit's new position.
                        e.Effect = DragDropEffects.None
                        dragging.Left = MousePosition.X - Me.DesktopBounds.Left - 16
                        dragging.Top = MousePosition.Y - Me.DesktopBounds.Top - 195
                        dragging.endcountry = territoryName
                        ' A `beachland` of 0 marks an overland move.
                        dragging.beachland = 0
                        dragging = 0
                    End If
                ElseIf Array.IndexOf(snames, dragging.endcountry) > -1 Then
                    If Array.IndexOf(moveRefs.seaReference(Array.IndexOf(snames, dragging.endcountry)), territoryName) > -1 Then
                        If dragging.ship.startcountry = dragging.ship.endcountry Then
                            ' Frees the ship's cargo slot the unit occupied before the unit is
                            ' detached from the ship.
                            dragging.ship.shipcargo(dragging.cargoposition) = Nothing
                            e.Effect = DragDropEffects.None
                            dragging.Left = MousePosition.X - Me.DesktopBounds.Left - 16
                            dragging.Top = MousePosition.Y - Me.DesktopBounds.Top - 195
                            dragging.endcountry = territoryName
                            dragging.beachland = 1
                            dragging.ship = Nothing
                            dragging.cargoposition = ""
                            dragging = Nothing
                        End If
                    Else
                        ' A drop on a territory that doesn't border the sea zone clears the drag
                        ' without moving the unit.
                        dragging = Nothing
                    End If
                End If
            ElseIf dragging.unittype = "calvary" Or dragging.unittype = "general" Or dragging.unittype = "knight" Then
                If Array.IndexOf(pnames, dragging.startcountry) > -1 Then
                    Dim siege As Integer = 0
                    Dim walled As Integer = 0
                    Dim xNodeList As XmlNodeList
                    Dim xNode As XmlNode
                    ' Siege is only checked when the target is neither the start nor adjacent to
                    ' it. Otherwise `siege` stays 0 and only the `twoReference` test applies.
                    If Not dragging.startcountry = territoryName Then
                        If Array.IndexOf(moveRefs.oneReference(Array.IndexOf(pnames, dragging.startcountry)), territoryName) <= -1 Then
                            siege = 1
                            ' For each neighbour of the start that also borders the target, the
                            ' land units stationed there are looked up in the game XML. A unit
                            ' whose nation has diplomacy 2 opens that path. A neighbour holding no
                            ' unit with diplomacy 0 or 1 also opens it. So `siege` stays 1 only if
                            ' every connecting neighbour has a unit with diplomacy 0 or 1 and none
                            ' with diplomacy 2. For example, if the one connecting neighbour B
                            ' holds a single unit with diplomacy 1, the move is refused; if B is
                            ' empty, it is allowed.
                            For x As Integer = 0 To moveRefs.oneReference(Array.IndexOf(pnames, dragging.startcountry)).GetUpperBound(0)
                                ' `walled` is reset for each neighbour, so one blocked path does
                                ' not block the others.
                                walled = 0
                                If Array.IndexOf(moveRefs.oneReference(Array.IndexOf(pnames, moveRefs.oneReference(Array.IndexOf(pnames, dragging.startcountry))(x))), territoryName) > -1 Then
                                    xNodeList = mapInfo.SelectNodes("gameInfo/landUnits/unit[@location=" & Chr(34) & moveRefs.oneReference(Array.IndexOf(pnames, dragging.startcountry))(x) & Chr(34) & "]")
                                    For Each xNode In xNodeList
                                        If diplomacy(Array.IndexOf(nNames, xNode.Attributes("nation").Value)) = 2 Then
                                            siege = 0
                                        ElseIf diplomacy(Array.IndexOf(nNames, xNode.Attributes("nation").Value)) = 1 Or diplomacy(Array.IndexOf(nNames, xNode.Attributes("nation").Value)) = 0 Then
                                            walled = 1
                                        End If
                                    Next
                                    If walled = 0 Then
                                        siege = 0
                                    End If
                                End If
                            Next
                        End If
                    End If
                    If Array.IndexOf(moveRefs.twoReference(Array.IndexOf(pnames, dragging.startcountry)), territoryName) > -1 Then
                        If siege = 0 Then
                            e.Effect = DragDropEffects.None
                            dragging.Left = MousePosition.X - Me.DesktopBounds.Left - 16
                            dragging.Top = MousePosition.Y - Me.DesktopBounds.Top - 195
                            dragging.endcountry = territoryName
                            dragging.beachland = 0
                            dragging = 0
                        End If
                    End If
                ElseIf Array.IndexOf(snames, dragging.endcountry) > -1 Then
                    If Array.IndexOf(moveRefs.seaReference(Array.IndexOf(snames, dragging.endcountry)), territoryName) > -1 Then
                        If dragging.ship.startcountry = dragging.ship.endcountry Then
                            dragging.ship.shipcargo(dragging.cargoposition) = Nothing
                            e.Effect = DragDropEffects.None
                            dragging.Left = MousePosition.X - Me.DesktopBounds.Left - 16
                            dragging.Top = MousePosition.Y - Me.DesktopBounds.Top - 195
                            dragging.endcountry = territoryName
                            dragging.beachland = 1
                            dragging.ship = Nothing
                            dragging.cargoposition = ""
                            dragging = 0
                        End If
                    Else
                        dragging = 0
                    End If
                End If
            End If

        ElseIf phase = "unstack" Then
            ' During unstacking a unit may only be moved within its own territory, so only its
            ' position changes.
            If dragging.startCountry = territoryName Then
                e.Effect = DragDropEffects.None
                dragging.Left = MousePosition.X - Me.DesktopBounds.Left - 16
                dragging.Top = MousePosition.Y - Me.DesktopBounds.Top - 195
            End If
        ElseIf phase = "navalmoves" Then
            ' Ships of the line and merchantmen reach the sea zones in `threeReference`, or may
            ' stay in their zone.
            If dragging.unittype = "shipoftheline" Or dragging.unittype = "merchantmen" Then
                If Array.IndexOf(moveRefs.threeReference(Array.IndexOf(snames, dragging.startcountry)), territoryName) > -1 Or territoryName = dragging.startcountry Then
                    e.Effect = DragDropEffects.None
                    dragging.Left = MousePosition.X - Me.DesktopBounds.Left - 16
                    dragging.Top = MousePosition.Y - Me.DesktopBounds.Top - 195
                    ' Each of the three cargo slots that is occupied follows the ship to its new
                    ' zone. The slots are laid out at offsets (0,0), (35,0) and (0,30) from the
                    ' ship's position.
                    If dragging.shipcargo(0) IsNot Nothing Then
                        dragging.shipcargo(0).left = dragging.left
                        dragging.shipcargo(0).top = dragging.top
                        dragging.shipcargo(0).endcountry = territoryName
                    End If
                    If dragging.shipcargo(1) IsNot Nothing Then
                        dragging.shipcargo(1).left = dragging.left + 35
                        dragging.shipcargo(1).top = dragging.top
                        dragging.shipcargo(1).endcountry = territoryName
                    End If
                    If dragging.shipcargo(2) IsNot Nothing Then
                        dragging.shipcargo(2).left = dragging.left
                        dragging.shipcargo(2).top = dragging.top + 30
                        dragging.shipcargo(2).endcountry = territoryName
                    End If
                    dragging.endcountry = territoryName
                    dragging = 0
                End If
            ElseIf dragging.unittype = "frigate" Then
                ' Frigates use their own range table, `fourReference`, or may stay in their zone.
                ' They carry no cargo here.
                If Array.IndexOf(moveRefs.fourReference(Array.IndexOf(snames, dragging.startcountry)), territoryName) > -1 Or territoryName = dragging.startcountry Then
                    e.Effect = DragDropEffects.None
                    dragging.Left = MousePosition.X - Me.DesktopBounds.Left - 16
                    dragging.Top = MousePosition.Y - Me.DesktopBounds.Top - 195
                    dragging.endcountry = territoryName
                    dragging = 0
                End If
            End If
        End If
    End Sub
End Class
