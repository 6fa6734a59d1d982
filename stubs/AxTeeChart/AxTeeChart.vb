' Stand-in for AxTeeChart, the wrappers of an ActiveX charting control (the chart and its
' toolbar) that can't be had here. Plain controls, not AxHost subclasses, since Mono's AxHost can't
' create a handle: they hold the members that the designer sets and draw nothing.

Public Class AxStandIn
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>Stand-in for the chart.</summary>
Public Class AxTChart
    Inherits AxStandIn
End Class

''' <summary>Stand-in for the chart's toolbar.</summary>
Public Class AxTeeCommander
    Inherits AxStandIn
End Class
