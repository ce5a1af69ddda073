Option Strict Off
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    'All these Drag/drops and Global variables and etc is for the D&D (add it to all three projects)
    Private phase As String 'current phase

    Private Sub myLoadShips_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        ' Outside the "landmoves" phase Effect is left unset, so the drop is refused.
        If phase = "landmoves" Then
            e.Effect = DragDropEffects.Move
        End If
    End Sub

    Private Sub myTerritoryHandler_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        ' The map takes every dragged unit; myTerritoryHandler_DragDrop decides where it may stop.
        e.Effect = DragDropEffects.Move
    End Sub
End Class
