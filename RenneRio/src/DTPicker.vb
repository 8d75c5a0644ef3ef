' Provides a DateTimePicker whose background can be recoloured, by painting its own BackColor when
' Windows asks the control to erase its background.
Imports System.Windows.Forms
Imports System.Drawing
Public Class DTPicker
    Inherits DateTimePicker

#Region "Private Fields"

    Dim _BackColor As Color = SystemColors.Window

#End Region

#Region "Public Properties"

    Public Overrides Property BackColor() As Color
        Get
            Return _BackColor
        End Get
        Set(ByVal value As Color)
            ' The colour is only used when the next erase message arrives, so Invalidate forces
            ' that repaint to show the new colour straight away.
            _BackColor = value
            Invalidate()
        End Set
    End Property

#End Region


#Region "Constructor"

    Sub New()
        MyBase.Format = DateTimePickerFormat.Long
        Me.Width = 130
        Me.FontHeight = 25
        ' This goes through the override above, so it sets _BackColor to White and also
        ' invalidates the control.
        Me.BackColor = Color.White
    End Sub

#End Region


#Region "Private Routines"

    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = &H14 Then  ' respond to the WM_ERASEBKGND message
            Dim panel As Graphics = Graphics.FromHdc(m.WParam)  ' get the target DC passed with the message
            Using fill As New SolidBrush(_BackColor)
                panel.FillRectangle(fill, ClientRectangle)  ' fill the entire control
            End Using
            panel.Dispose()
            ' Returning without calling MyBase.WndProc keeps the default erase from painting over
            ' this fill.
            Return
        End If
        MyBase.WndProc(m)
    End Sub

#End Region

End Class
