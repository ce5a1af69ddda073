''' <summary>
''' Builds the outlines that the map window hit-tests and paints. A region's id is its land index
''' + 1, or 307 + its sea index, and it is painted on referenceMap as the colour R = id Mod 256,
''' G = 0, B = id \ 256, so that terr(R + B * 256) is its name and colour 0 is no region.
''' </summary>
Public Class cRegions

    ''' <summary>
    ''' Unit outlines in the order the map window indexes them: calvary, artillery, general,
    ''' infantry, knight, then shipoftheline, frigate, merchantmen.
    ''' </summary>
    Public Shared Sub createUnitRegions(ByRef unitRegions() As Drawing2D.GraphicsPath)
        Dim sizes As Size() = {New Size(32, 32), New Size(32, 32), New Size(33, 37), New Size(33, 37), New Size(33, 37), New Size(41, 55), New Size(49, 37), New Size(49, 37)}
        ReDim unitRegions(sizes.GetUpperBound(0))
        For i As Integer = 0 To sizes.GetUpperBound(0)
            unitRegions(i) = New Drawing2D.GraphicsPath
            unitRegions(i).AddRectangle(New Rectangle(New Point(0, 0), sizes(i)))
        Next
    End Sub

    ''' <summary>
    ''' territoryRegions gets the land outlines; POI the bounding boxes of the land regions followed
    ''' by the seas.
    ''' </summary>
    Public Shared Sub createTerrRegions(ByRef territoryRegions() As Drawing2D.GraphicsPath, ByVal referenceMap As Bitmap, ByRef POI() As Common.pointsOfInterest)
        ReDim territoryRegions(cc.GetUpperBound(0))
        ReDim POI(cc.Length + sc.GetUpperBound(0))
        ReDim Common.terr(POI.Length)
        Dim draw As Graphics = Graphics.FromImage(referenceMap)
        draw.SmoothingMode = Drawing2D.SmoothingMode.None
        For i As Integer = 0 To POI.GetUpperBound(0)
            Dim outline As Object
            If i < cc.Length Then
                outline = cc(i)
                Common.terr(i + 1) = Common.Names.pnames(i)
            Else
                outline = sc(i - cc.Length)
                Common.terr(i + 1) = Common.Names.snames(i - cc.Length)
            End If
            Dim points(outline.GetUpperBound(0)) As Point
            For p As Integer = 0 To points.GetUpperBound(0)
                points(p) = New Point(outline(p)(0), outline(p)(1))
            Next
            Dim path As New Drawing2D.GraphicsPath
            path.AddPolygon(points)
            If i < cc.Length Then territoryRegions(i) = path
            Dim box As RectangleF = path.GetBounds()
            POI(i).lowestX = box.Left
            POI(i).largestX = box.Right
            POI(i).lowestY = box.Top
            POI(i).largestY = box.Bottom
            draw.FillPath(New SolidBrush(Color.FromArgb((i + 1) Mod 256, 0, (i + 1) \ 256)), path)
        Next
        draw.Dispose()
    End Sub
End Class
