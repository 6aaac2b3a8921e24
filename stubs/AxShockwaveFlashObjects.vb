' Stand-in for the Flash player ActiveX host (AxShockwaveFlashObjects), which cannot run here: a plain
' Control that keeps its Movie and OcxState and plays nothing.
Namespace Global.AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property Movie As String
        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
