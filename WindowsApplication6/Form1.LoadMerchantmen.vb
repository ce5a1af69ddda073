' Loads a land unit dropped onto a merchant ship during the land-move phase, but only if the ship
' has the same owner, is a single ship, and lies in a sea zone listed as adjacent to the unit's
' territory. The ship counts its cargo by unit type and stores troops in shipcargo slots 0 and 1
' and a general in slot 2. A loaded unit is moved onto the ship, its territories are set to the
' ship's sea zone, and it is linked back to the ship by reference, name and slot. Option Strict
' Off lets the untyped sender and dragging objects be read through late binding.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub myLoadMerchantmen_dragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If phase = "landmoves" Then
            If sender.owner = dragging.owner Then
                If sender.number = 1 Then
                    ' A ship that has not moved has no end zone yet, so its start zone is used for
                    ' the adjacency test and as the unit's new location.
                    If sender.endcountry = "" Then sender.endcountry = sender.startcountry
                    ' IndexOf returns -1 when the unit's start territory is missing from the
                    ' adjacency list of the ship's sea zone, and then nothing is loaded.
                    If Array.IndexOf(Moves.moveRefs.seaReference(Array.IndexOf(Common.Names.snames, sender.endcountry)), dragging.startcountry) > -1 Then
                        If dragging.unitType = "infantry" AndAlso dragging.number = 1 Then
                            ' The first infantry loads only onto an empty ship and takes slot 0.
                            If sender.infantry = 0 AndAlso sender.calvary = 0 AndAlso sender.knight = 0 AndAlso sender.artillery = 0 Then
                                sender.infantry = 1 : sender.shipcargo(0) = dragging
                                dragging.left = sender.left : dragging.top = sender.top : dragging.startcountry = sender.endcountry : dragging.endcountry = sender.endcountry
                                dragging.ship = sender : dragging.shipname = sender.name : dragging.cargoPosition = 0
                            ElseIf sender.infantry = 1 AndAlso sender.calvary = 0 AndAlso sender.knight = 0 AndAlso sender.artillery = 0 Then
                                ' A second infantry loads only when the ship holds exactly one
                                ' infantry and nothing else. It takes slot 1 and is drawn 30
                                ' pixels to the right, and any third infantry is ignored.
                                sender.infantry = 2 : sender.shipcargo(1) = dragging
                                dragging.left = sender.left + 30 : dragging.top = sender.top : dragging.startcountry = sender.endcountry : dragging.endcountry = sender.endcountry
                                dragging.ship = sender : dragging.shipname = sender.name : dragging.cargoPosition = 1
                            End If
                        ElseIf dragging.unitType = "calvary" AndAlso dragging.number = 1 Then
                            ' Cavalry, knights and artillery each fill the whole ship, so they
                            ' load only when every troop count is zero.
                            If sender.calvary = 0 AndAlso sender.infantry = 0 AndAlso sender.knight = 0 AndAlso sender.artillery = 0 Then
                                sender.calvary = 1 : sender.shipcargo(0) = dragging
                                dragging.left = sender.left : dragging.top = sender.top : dragging.startcountry = sender.endcountry : dragging.endcountry = sender.endcountry
                                dragging.ship = sender : dragging.shipname = sender.name : dragging.cargoPosition = 0
                            End If
                        ElseIf dragging.unitType = "knight" AndAlso dragging.number = 1 Then
                            If sender.calvary = 0 AndAlso sender.infantry = 0 AndAlso sender.knight = 0 AndAlso sender.artillery = 0 Then
                                sender.knight = 1 : sender.shipcargo(0) = dragging
                                dragging.left = sender.left : dragging.top = sender.top : dragging.startcountry = sender.endcountry : dragging.endcountry = sender.endcountry
                                dragging.ship = sender : dragging.shipname = sender.name : dragging.cargoPosition = 0
                            End If
                        ElseIf dragging.unitType = "artillery" AndAlso dragging.number = 1 Then
                            If sender.calvary = 0 AndAlso sender.infantry = 0 AndAlso sender.knight = 0 AndAlso sender.artillery = 0 Then
                                sender.artillery = 1 : sender.shipcargo(0) = dragging
                                dragging.left = sender.left : dragging.top = sender.top : dragging.startcountry = sender.endcountry : dragging.endcountry = sender.endcountry
                                dragging.ship = sender : dragging.shipname = sender.name : dragging.cargoPosition = 0
                            End If
                        ElseIf dragging.unitType = "general" AndAlso sender.general = 0 Then
                            ' A general loads whatever troops are aboard, as long as no general
                            ' is. Its number is stored as the ship's general count, and it sits 30
                            ' pixels below the ship.
                            sender.general = dragging.number : sender.shipcargo(2) = dragging
                            dragging.left = sender.left : dragging.top = sender.top + 30 : dragging.startcountry = sender.endcountry : dragging.endcountry = sender.endcountry
                            dragging.ship = sender : dragging.shipname = sender.name : dragging.cargoPosition = 2
                        End If
                    End If
                End If
            End If
        End If
    End Sub
End Class
