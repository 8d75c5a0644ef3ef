' Stand-in for the GPASS host's COM library NewGpass: a patient's clinical events. ClinicalEvent is what
' every event is; ReadCodeEvent, GPASSValuesEvent and ScreeningEvent are interfaces, each with its class;
' PrescribedDrug is a class. Events come from the patient's entries in the data file; a ReadCodeEvent saved
' with an Encounter joins that encounter's patient.

Namespace NewGpass

    Public Interface ClinicalEvent
        Property [Date] As Date
    End Interface

    Public Interface ReadCodeEvent
        Inherits ClinicalEvent
        Property ReadCode As String
        ReadOnly Property ReadCodeDescription As String
        Property ReadCodeMeaningExtension As String
        Property Priority As Integer
        Property StartDate As Date
        Property TermID As String
        Property Encounter As Encounter
        Sub Validate()
        Sub Save()
    End Interface

    Public Class ReadCodeEventClass
        Implements ReadCodeEvent

        Public Property ReadCode As String = "" Implements ReadCodeEvent.ReadCode
        Public Property ReadCodeMeaningExtension As String = "" Implements ReadCodeEvent.ReadCodeMeaningExtension
        Public Property Priority As Integer Implements ReadCodeEvent.Priority
        Public Property StartDate As Date Implements ReadCodeEvent.StartDate
        Public Property [Date] As Date Implements ReadCodeEvent.Date
        Public Property TermID As String = "" Implements ReadCodeEvent.TermID
        Public Property Encounter As Encounter Implements ReadCodeEvent.Encounter

        ''' <summary>The description of ReadCode in the data file's list of terms ("" when it has none).</summary>
        Public ReadOnly Property ReadCodeDescription As String Implements ReadCodeEvent.ReadCodeDescription
            Get
                Return Store.DescribeReadCode(ReadCode)
            End Get
        End Property

        Public Sub Validate() Implements ReadCodeEvent.Validate
            If String.IsNullOrEmpty(ReadCode) Then Throw New InvalidOperationException("The event has no Read code.")
            If Encounter Is Nothing OrElse Encounter.Patient Is Nothing Then Throw New InvalidOperationException("The event " & ReadCode & " has no encounter with a patient.")
        End Sub

        Public Sub Save() Implements ReadCodeEvent.Save
            Validate()
            Dim pat = TryCast(Encounter.Patient, PatientClass)
            If pat IsNot Nothing AndAlso Not pat.Events.Contains(Me) Then pat.Events.Add(Me)
            Store.AppendSaved("ReadCodeEvent", "PatientID", Encounter.Patient.PatientID, "ReadCode", ReadCode, "TermID", TermID,
                              "StartDate", StartDate, "Date", [Date], "Priority", Priority, "ReadCodeMeaningExtension", ReadCodeMeaningExtension)
        End Sub

    End Class

    Public Interface GPASSValuesEvent
        Inherits ClinicalEvent
        Property ValueLabel As String
        Property Value As String
    End Interface

    Public Class GPASSValuesEventClass
        Implements GPASSValuesEvent

        Public Property ValueLabel As String = "" Implements GPASSValuesEvent.ValueLabel
        Public Property Value As String = "" Implements GPASSValuesEvent.Value
        Public Property [Date] As Date Implements GPASSValuesEvent.Date
    End Class

    Public Interface ScreeningEvent
        Inherits ClinicalEvent
        Property Weight As Double
        Property Height As Double
        Property Systolic As Integer
        Property Diastolic As Integer
    End Interface

    Public Class ScreeningEventClass
        Implements ScreeningEvent

        Public Property Weight As Double Implements ScreeningEvent.Weight
        Public Property Height As Double Implements ScreeningEvent.Height
        Public Property Systolic As Integer Implements ScreeningEvent.Systolic
        Public Property Diastolic As Integer Implements ScreeningEvent.Diastolic
        Public Property [Date] As Date Implements ScreeningEvent.Date
    End Class

    Public Class PrescribedDrug
        Implements ClinicalEvent

        Public Property BNFCode As String = ""
        Public Property DrugName As String = ""
        Public Property Preparation As String = ""
        Public Property Dose As String = ""
        Public Property Frequency As String = ""
        Public Property IsActive As Boolean
        Public Property IsAcute As Boolean
        Public Property [Date] As Date Implements ClinicalEvent.Date
    End Class

    ''' <summary>A patient's serial dispensing record: RenneRio only passes it along as a type.</summary>
    Public Class SerialDispensing
    End Class

End Namespace
