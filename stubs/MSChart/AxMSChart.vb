' Stand-in for the MSChart ActiveX control (AxMSChart20Lib.AxMSChart), a renderer that can't be had
' here: a plain control that keeps the data it is given.
Imports System.ComponentModel

Namespace AxMSChart20Lib

    Public Class AxMSChart
        Inherits Control
        Implements ISupportInitialize

        Public Property ChartData As Object
        Public Property DataSource As Object
        Public Property OcxState As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
