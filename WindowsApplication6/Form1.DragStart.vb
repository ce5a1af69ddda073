' Handles mouse-down and drop events for unit and ship boxes on Panel1, keeping the box being
' dragged in a shared field. A left-button press in an allowed phase stores the box in dragging
' and starts a drag. Drop handlers on ship boxes then read that field to load an infantry or a
' general as cargo. A right-button press splits one unit off a stack into a new box, named from
' per-type counters that both nextName and the ship split code advance. Calls on sender and
' dragging are late-bound, so property names must exist on the box classes at run time.
Imports Common
Imports Moves
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Box last picked up by a left-button drag start. It is untyped so it can hold a unit box or a
    ''' ship box, and the drop handler reads it to learn what was dropped.
    ''' </summary>
    Dim dragging
    ''' <summary>
    ''' Per-type counters appended to new box names. They start at zero, so the first split of a
    ''' type gets suffix 0, and every use increments them.
    ''' </summary>
    Dim shipofthelineCounter As Integer
    Dim merchantmenCounter As Integer
    Dim frigateCounter As Integer
    Dim calvaryCounter As Integer
    Dim artilleryCounter As Integer
    Dim generalCounter As Integer
    Dim infantryCounter As Integer
    Dim knightCounter As Integer

    ''' <summary>
    ''' Accepts a land unit dropped on a ship of the line during land moves. The ship must have the
    ''' same owner as the dragged unit and must hold exactly one ship. Cargo slot 0 takes a single
    ''' infantry and slot 1 takes a general; if the slot is occupied, the drop is ignored without
    ''' notice.
    ''' </summary>
    Private Sub myLoadShipoftheline_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If phase = "landmoves" Then
            If sender.owner = dragging.owner Then
                If sender.number = 1 Then
                    ' A ship that has not been moved has no destination, so its start country is
                    ' used as the place where cargo boards.
                    If sender.endcountry = "" Then
                        sender.endcountry = sender.startcountry
                    End If
                    ' Boarding is allowed only if the unit's country appears in the sea reference
                    ' list for the ship's sea. That list is found by the sea's position in
                    ' Names.snames.
                    If Array.IndexOf(moveRefs.seaReference(Array.IndexOf(Names.snames, sender.endcountry)), dragging.startcountry) > -1 Then
                        If dragging.unittype = "infantry" Then
                            ' Only a lone infantry can board, so a stack must be split first.
                            If dragging.number = 1 Then
                                If sender.infantry = 0 Then
                                    sender.infantry = 1
                                    sender.shipcargo(0) = dragging
                                    dragging.left = sender.left
                                    dragging.top = sender.top
                                    ' The unit now sits at the ship's location, so its start and
                                    ' end country both take the ship's end country. The ship and
                                    ' shipname fields link the unit back to its carrier.
                                    dragging.startcountry = sender.endcountry
                                    dragging.endcountry = sender.endcountry
                                    dragging.ship = sender
                                    dragging.shipname = sender.name
                                    dragging.cargoPosition = 0

                                End If
                            End If
                        ElseIf dragging.unittype = "general" Then
                            If sender.general = 0 Then
                                ' The general field stores the dragged count rather than a flag.
                                ' The general is drawn 30 pixels below the ship so it does not
                                ' cover the infantry.
                                sender.general = dragging.number
                                sender.shipcargo(1) = dragging
                                dragging.left = sender.left
                                dragging.top = sender.top + 30
                                dragging.startcountry = sender.endcountry
                                dragging.endcountry = sender.endcountry
                                dragging.ship = sender
                                dragging.shipname = sender.name
                                dragging.cargoPosition = 1
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mouse-down on a ship box during naval moves; it responds only for the player's own nation.
    ''' </summary>
    Private Sub myShipHandler_DragStart(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If phase = "navalmoves" Then
            If sender.owner = FORMREF.nation Then
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    dragging = sender
                    ' DoDragDrop runs the whole drag before it returns, so bringtofront takes
                    ' effect after the drop.
                    sender.DoDragDrop(sender, DragDropEffects.All)
                    sender.bringtofront()
                ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                    ' The right button splits one ship off a stack; a box holding a single ship
                    ' cannot be split.
                    If sender.number > 1 Then
                        Dim newSplit As New ShipBox()
                        Panel1.Controls.Add(newSplit)
                        newSplit.Left = sender.left + 10
                        newSplit.Top = sender.top + 8
                        ' The new box starts with its end coordinates equal to its own position.
                        newSplit.endx = newSplit.Left
                        newSplit.endy = newSplit.Top
                        newSplit.Width = sender.width
                        newSplit.Height = sender.height
                        newSplit.number = 1
                        newSplit.BackColor = sender.backcolor
                        newSplit.unitType = sender.unittype
                        newSplit.startCountry = sender.startCountry
                        newSplit.endCountry = sender.endCountry
                        newSplit.owner = sender.owner
                        ' Merchantmen and ships of the line become drop targets for cargo.
                        ' Frigates get a name but no drop handlers.
                        If newSplit.unitType = "merchantmen" Then
                            newSplit.Name = "merchantmen" & merchantmenCounter
                            merchantmenCounter += 1
                            AddHandler newSplit.DragDrop, AddressOf myLoadMerchantmen_dragDrop
                            AddHandler newSplit.DragEnter, AddressOf myLoadShips_DragEnter
                            newSplit.AllowDrop = True
                        ElseIf newSplit.unitType = "shipoftheline" Then
                            newSplit.Name = "shipoftheline" & shipofthelineCounter
                            shipofthelineCounter += 1
                            AddHandler newSplit.DragDrop, AddressOf myLoadShipoftheline_DragDrop
                            AddHandler newSplit.DragEnter, AddressOf myLoadShips_DragEnter
                            newSplit.AllowDrop = True
                        ElseIf newSplit.unitType = "frigate" Then
                            newSplit.Name = "frigate" & frigateCounter
                            frigateCounter += 1

                        End If
                        AddHandler newSplit.MouseDown, AddressOf myShipHandler_DragStart
                        ' For example, a stack of 3 frigates becomes 2 here, and the new box shows
                        ' 1.
                        sender.number -= 1
                        Dim unitTypes As String() = {"shipoftheline", "frigate", "merchantmen"}
                        Dim unitImages As Image() = {shipoftheline.Image, frigate.Image, merchantmen.Image}
                        Dim theFont As Font
                        theFont = New Font("Times New Roman", 8, FontStyle.Bold)
                        Dim labels As Object() = {units.shipofthelinelbl, units.frigatelbl, units.merchantmenlbl}
                        Dim brush As New SolidBrush(Color.Black)
                        Dim i As Long
                        ' Redraws both images from the base picture of the matching type. The
                        ' count is written at the label coordinates held for that type in units.
                        For i = 0 To unitTypes.GetUpperBound(0)
                            If sender.unittype = unitTypes(i) Then
                                Dim shipimage As New Bitmap(unitImages(i))
                                Dim g As Graphics = Graphics.FromImage(shipimage)
                                Dim newShip As New Bitmap(unitImages(i))
                                Dim ng As Graphics = Graphics.FromImage(newShip)
                                g.DrawString(sender.number, theFont, brush, labels(i)(0), labels(i)(1))
                                ng.DrawString("1", theFont, brush, labels(i)(0), labels(i)(1))
                                sender.image = shipimage
                                newSplit.Image = newShip
                                g.Dispose() : ng.Dispose()
                            End If
                        Next
                        theFont.Dispose() : brush.Dispose()
                        newSplit.Visible = True
                        newSplit.BringToFront()
                        ' Copies the stack's region so the new box has the same outline.
                        newSplit.Region = sender.region
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Left button drags one of the player's own land units in the unstack and land move phases. Right
    ''' button, in the unstack phase, splits one unit off a stack.
    ''' </summary>
    Private Sub myUnitHandler_DragStart(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Only the current nation's units respond; boxes with any other owner ignore clicks.
        If sender.owner = FORMREF.nation Then
            If e.Button = Windows.Forms.MouseButtons.Left AndAlso (phase = "unstack" Or phase = "landmoves") Then
                dragging = sender
                sender.DoDragDrop(sender, DragDropEffects.All)
                sender.bringtofront()
            ElseIf e.Button = Windows.Forms.MouseButtons.Right AndAlso phase = "unstack" AndAlso sender.number > 1 Then
                Dim newSplit As New UnitBox()
                Panel1.Controls.Add(newSplit)
                newSplit.Left = sender.left + 10
                newSplit.Top = sender.top + 8
                newSplit.Size = sender.size
                newSplit.number = 1
                newSplit.BackColor = sender.backcolor
                newSplit.unitType = sender.unittype
                newSplit.startCountry = sender.startCountry
                newSplit.endCountry = sender.endCountry
                newSplit.owner = sender.owner
                ' The split unit keeps the stack's build value.
                newSplit.build = sender.build
                newSplit.Name = nextName(newSplit.unitType)
                newSplit.Region = sender.region
                AddHandler newSplit.MouseDown, AddressOf myUnitHandler_DragStart
                sender.number -= 1
                ' Both boxes are repainted, so the stack shows its reduced count and the new box
                ' shows 1.
                paintLandUnits(sender, sender.number)
                paintLandUnits(newSplit, 1)
                newSplit.Visible = True
                newSplit.BringToFront()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A unique name for a new land unit or ship of this type, such as infantry3.
    ''' </summary>
    Private Function nextName(ByVal unitType As String) As String
        ' Reads the counter for the type and then increments it, so successive calls return
        ' infantry0, infantry1 and so on.
        Select Case unitType
            Case "calvary" : nextName = unitType & calvaryCounter : calvaryCounter += 1
            Case "artillery" : nextName = unitType & artilleryCounter : artilleryCounter += 1
            Case "general" : nextName = unitType & generalCounter : generalCounter += 1
            Case "infantry" : nextName = unitType & infantryCounter : infantryCounter += 1
            Case "knight" : nextName = unitType & knightCounter : knightCounter += 1
            Case "shipoftheline" : nextName = unitType & shipofthelineCounter : shipofthelineCounter += 1
            Case "frigate" : nextName = unitType & frigateCounter : frigateCounter += 1
            ' Any type not listed, merchantmen included, uses the merchantmen counter.
            Case Else : nextName = unitType & merchantmenCounter : merchantmenCounter += 1
        End Select
    End Function

End Class
