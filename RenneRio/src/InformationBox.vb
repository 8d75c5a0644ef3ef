''' <summary>
''' Dialog that shows a heading and body passed to its constructor, then on load places the button
''' under the body text and resizes the window around it.
''' </summary>
Public Class InformationBox

    Private a_heading As String = ""
    Private a_body As String = ""
    Private Const Gap As Short = 16

    Public Sub New(ByVal Heading As String, ByVal Body As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        a_heading = Heading
        a_body = Body
    End Sub

    Private Sub InformationBox_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = a_heading
        Me.LblBody.Text = a_body

        ' The button's top sits Gap pixels below the label, so a label bottom of 80 puts the
        ' button at y = 96.
        Me.Button1.Location = New System.Drawing.Point(169, Me.LblBody.Bottom + Gap)

        ' Keeps the width and ends the client area Gap pixels below the button.
        Me.ClientSize = New System.Drawing.Size(Me.ClientSize.Width, Me.Button1.Bottom + Gap)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

End Class
