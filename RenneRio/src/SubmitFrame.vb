''' <summary>
''' The frame that groups a template's coded items.
''' </summary>
Public Class SubmitFrame
    Inherits GroupBox
End Class
