''' <summary>
''' A land unit on the map. cargoPosition is its slot on a ship (0 to 2) while it is carried, and ""
''' once it has landed.
''' </summary>
Public Class UnitBox
    Inherits PictureBox

    Public owner As String
    Public unitType As String
    Public number As Integer
    Public build As Integer
    Public startCountry As String
    Public endCountry As String
    Public beachland As Integer
    Public ship As ShipBox
    Public shipname As String
    Public cargoPosition As String
End Class
