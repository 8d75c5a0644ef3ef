' Stand-in for the MSChart ActiveX control (AxMSChart20Lib.AxMSChart), a renderer that can't be had
' here: a plain control that keeps the data it is given and draws each series as a line.
Imports System.ComponentModel

Namespace AxMSChart20Lib

    Public Class AxMSChart
        Inherits Control
        Implements ISupportInitialize

        Private Data As Object

        ''' <summary>
        ''' A two-dimensional array: one row per point, column 0 the point's label and each further
        ''' column a series of numbers (cells that are not numbers are left out).
        ''' </summary>
        Public Property ChartData As Object
            Get
                Return Data
            End Get
            Set(ByVal value As Object)
                Data = value
                Invalidate()
            End Set
        End Property

        Public Property DataSource As Object
        Public Property OcxState As Object

        Public Sub New()
            BackColor = Color.White
            DoubleBuffered = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim Table As Array = TryCast(Data, Array)
            If Table Is Nothing OrElse Table.Rank <> 2 Then Exit Sub
            Dim Rows As Integer = Table.GetLength(0), Columns As Integer = Table.GetLength(1)
            ' Values(column, row): the numbers of each series, Double.NaN where a cell holds none.
            Dim Values(Columns - 1, Rows - 1) As Double
            Dim Low As Double = Double.MaxValue, High As Double = Double.MinValue, Number As Double
            For Column As Integer = 1 To Columns - 1
                For Row As Integer = 0 To Rows - 1
                    Dim Cell As Object = Table.GetValue(Row, Column)
                    Values(Column, Row) = Double.NaN
                    If Cell IsNot Nothing AndAlso Double.TryParse(Cell.ToString, Number) Then
                        Values(Column, Row) = Number
                        Low = Math.Min(Low, Number)
                        High = Math.Max(High, Number)
                    End If
                Next
            Next
            If Low > High Then Exit Sub
            If High = Low Then High = Low + 1
            Dim Colours() As Color = {Color.Blue, Color.Green, Color.Red, Color.Orange, Color.Purple}
            Dim Margin As Integer = 10
            Dim Width As Single = Math.Max(1, ClientSize.Width - 2 * Margin), Height As Single = Math.Max(1, ClientSize.Height - 2 * Margin)
            For Column As Integer = 1 To Columns - 1
                Dim Points As New List(Of PointF)
                For Row As Integer = 0 To Rows - 1
                    If Not Double.IsNaN(Values(Column, Row)) Then
                        Points.Add(New PointF(Margin + If(Rows = 1, Width / 2, Width * Row / (Rows - 1)), Margin + Height * CSng((High - Values(Column, Row)) / (High - Low))))
                    End If
                Next
                Using Line As New Pen(Colours((Column - 1) Mod Colours.Length), 2)
                    If Points.Count > 1 Then e.Graphics.DrawLines(Line, Points.ToArray)
                    For Each Point As PointF In Points
                        e.Graphics.DrawEllipse(Line, Point.X - 2, Point.Y - 2, 4, 4)
                    Next
                End Using
            Next
        End Sub
    End Class

End Namespace
