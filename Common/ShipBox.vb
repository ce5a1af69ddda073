''' <summary>
''' A ship or fleet on the map. shipCargo holds the carried units in slots 0 to 2; the counts say
''' how many of each kind are aboard, and general holds the general's count.
''' </summary>
Public Class ShipBox
    Inherits PictureBox

    Public owner As String
    Public unitType As String
    Public number As Integer
    Public build As Integer
    Public startCountry As String
    Public endCountry As String
    Public endx As Integer
    Public endy As Integer
    Public shipCargo(2) As UnitBox
    Public infantry As Integer
    Public calvary As Integer
    Public knight As Integer
    Public artillery As Integer
    Public general As Integer
End Class
