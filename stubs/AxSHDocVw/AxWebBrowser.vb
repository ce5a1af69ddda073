''' <summary>
''' Stand-in for Internet Explorer's ActiveX web browser control, which cannot run here. It loads no
''' page: it shows the address it was last sent to.
''' </summary>
Public Class AxWebBrowser
    Inherits Label
    Implements System.ComponentModel.ISupportInitialize

    Public Property OcxState As AxHost.State

    Public Sub Navigate(ByVal url As String)
        Text = url
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
