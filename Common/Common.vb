' Holds shared module-level state (two bitmaps and a string array) and two value structures: one
' for minimum and maximum X/Y bounds, one for per-record fields.
Imports System.Drawing

Public Module Common
    Public unitMap As Bitmap
    Public referenceMap As Bitmap
    Public terr() As String
End Module

Public Structure pointsOfInterest
    Public lowestX As Integer
    Public largestX As Integer
    Public lowestY As Integer
    Public largestY As Integer
End Structure

''' <summary>
''' As a structure, a new terrBox starts with zero integers, False flags and Nothing strings.
''' </summary>
Public Structure terrBox
    Public fort As Integer
    Public resources As Integer
    Public port As Boolean
    Public name As String
    Public label As String
    Public owner As String
    Public inc As Boolean
    Public core As String
    Public xLabelCoord As Integer
    Public yLabelCoord As Integer
    Public totPurchased As Integer
    Public econDev As Boolean
    Public buyCity As Boolean
    Public buyPort As Boolean
    Public newInc As Boolean
    Public giftTo As String
End Structure
