''' <summary>
''' Holds one prescribing entry's drug, dose, date and status flags as public fields without logic.
''' </summary>
Public Class PrescribingEvent
    Public BNFChapter As String
    Public PDate As Date
    Public DrugName As String
    Public Preparation As String
    Public Dose As String
    Public Frequency As String
    Public Acute As Boolean
    Public Inactive As Boolean
End Class
