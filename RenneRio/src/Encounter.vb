''' <summary>
''' Groups a patient with two free-text comments.
''' </summary>
Public Class Encounter
    Public patient As Patient
    Public Comment, Comment2 As String

End Class
