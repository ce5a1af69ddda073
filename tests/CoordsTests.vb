''' <summary>
''' Checks that createTerrRegions paints each region into the 3240 by 2385 reference bitmap under an
''' id that Common.terr turns back into that region's name. For each sample name, the pixel at the
''' centre of its POI bounding box is read back as an id. A sea's index k counts on past the end of
''' pnames. Land ids must not exceed the territoryRegions count, sea ids must, and the corner pixel
''' must stay fully transparent.
''' </summary>
Public Class CoordsTests

    <Fact>
    Public Sub RegionPixelsResolveToTheirOwnNames()
        Dim territoryRegions() As Drawing2D.GraphicsPath = Nothing
        Dim POI() As Common.pointsOfInterest = Nothing
        Dim referenceMap As New Bitmap(3240, 2385)
        Coords.cRegions.createTerrRegions(territoryRegions, referenceMap, POI)
        ' Red is the low byte and blue the high byte of the region's id, as the map window reads it.
        For Each region As String In {"gundvan", "barcelona", "verde", "barents"}
            Dim k As Integer = Array.IndexOf(Common.Names.pnames, region)
            If k < 0 Then k = Common.Names.pnames.Length + Array.IndexOf(Common.Names.snames, region)
            Dim pixel As Color = referenceMap.GetPixel((POI(k).lowestX + POI(k).largestX) \ 2, (POI(k).lowestY + POI(k).largestY) \ 2)
            Dim id As Integer = pixel.R + pixel.B * 256
            Assert.Equal(region, Common.terr(id))
            Assert.Equal(k < Common.Names.pnames.Length, id <= territoryRegions.GetUpperBound(0) + 1)
        Next
        Assert.Equal(Color.FromArgb(0, 0, 0, 0), referenceMap.GetPixel(0, 0))
    End Sub
End Class
