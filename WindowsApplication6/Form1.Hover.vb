Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub myToolTip_Hover(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        'Updates the Status Bar with text showing which unit is under the mouse
        'If there is no unit there, it displays the owner of the land terr
        '  that is there. I was able to save screen space by using
        '  a status bar instead of a tooltip.

        'First, verify that the mouse is over a point on the main map.
        'The locations for the map and dialog box are hard-coded.
        If System.Windows.Forms.Control.MousePosition.X - map.Left - Me.DesktopBounds.Left > 0 AndAlso _
          System.Windows.Forms.Control.MousePosition.X - map.Left - Me.DesktopBounds.Left < Common.referenceMap.Width AndAlso _
          System.Windows.Forms.Control.MousePosition.Y - map.Top - Me.DesktopBounds.Top - 175 > 0 AndAlso _
          System.Windows.Forms.Control.MousePosition.Y - map.Top - Me.DesktopBounds.Top - 175 < Common.referenceMap.Height Then

            'Now that we know the mouse is over the map, find the pixel of
            '  the position:
            Dim X As Integer
            Dim Y As Integer
            X = System.Windows.Forms.Control.MousePosition.X - map.Left - Me.DesktopBounds.Left
            Y = System.Windows.Forms.Control.MousePosition.Y - map.Top - Me.DesktopBounds.Top - 175

            'Now get the color of the pixel from the unit map.

            Dim currPix As System.Drawing.Color
            ' The bounds check above uses referenceMap, so unitMap must be at least as large.
            currPix = Common.unitMap.GetPixel(X, Y)

            ' Black on the unit map means no unit.
            If currPix.R <> 0 OrElse currPix.B <> 0 OrElse currPix.G <> 0 Then
                'We have a unit, not a country. Display which unit it is.

                Dim nFound As Boolean = False
                Dim cnt As Integer = 0

                While Not nFound AndAlso cnt <= countryColors.nColors.GetUpperBound(0)
                    If countryColors.nColors(cnt)(0) = currPix.R AndAlso _
                    countryColors.nColors(cnt)(1) = currPix.G AndAlso _
                    countryColors.nColors(cnt)(2) = currPix.B Then
                        nFound = True
                    Else
                        cnt += 1
                    End If
                End While

                ' With no matching color, the panel keeps its previous text.
                If nFound Then
                    sBar.Panels(2).Text = "Unit: " & countryColors.dispNames(cnt)
                End If

            Else
                'There's no unit there; display the terr's owner

                Dim currTerr As System.Drawing.Color
                Dim geoTerrName As String

                currTerr = Common.referenceMap.GetPixel(X, Y)

                ' Red is the low byte and blue the high byte of the territory index, and green is
                ' ignored. For example, R=10 and B=1 give 266.
                geoTerrName = Common.terr((currTerr.R + currTerr.B * 256))

                ' If red and blue are both zero, the panel text is left unchanged.
                If currTerr.R <> 0 OrElse currTerr.B <> 0 Then

                    'If the mouse is hovering over a sea territory, just
                    '  clear the text. Otherwise show who owns it.
                    If ((currTerr.B * 256) + currTerr.R) <= regions.territoryRegions.GetUpperBound(0) + 1 Then
                        ' Territory name gives its index in pnames, which gives the owner in
                        ' tInfo, whose index in nNames picks the display name.
                        sBar.Panels(2).Text = "Territory: " & countryColors.dispNames(Array.IndexOf(countryColors.nNames, tInfo(Array.IndexOf(Common.Names.pnames, geoTerrName)).owner))
                    Else
                        sBar.Panels(2).Text = ""
                    End If

                End If
            End If

        Else
            sBar.Panels(2).Text = ""
        End If

        map.Refresh()

    End Sub

End Class
