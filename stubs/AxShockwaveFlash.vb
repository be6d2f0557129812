' Stand-in for the Flash ActiveX player (AxShockwaveFlashObjects), a host control that cannot be
' had here. It is a plain control that keeps the Movie address it is given and plays nothing.
Namespace Global.AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property Movie As String

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
