' Stand-in for the ActiveX wrapper of the Windows web-browser control, a renderer that
' this machine does not have: a plain control that holds what Form1 sets on it and shows nothing.
Public Class AxWebBrowser
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Public ContainingControl As System.Windows.Forms.ContainerControl
    Public OcxState As System.Windows.Forms.AxHost.State
    Public Shadows RightToLeft As Boolean

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
