' Stand-in for the GPASS host's COM library NewGpass: an Encounter (consultation) with a patient. Save keeps
' it with the patient (when it is the stand-in's own PatientClass) and appends a line to GPASS_SAVED_OUT.

Namespace NewGpass

    Public Class Encounter

        Public Property EncounterType As EnumEncounterType
        Public Property EncounterDate As Date
        Public Property Patient As Patient
        Public Property Clinician As Clinician
        Public Property Comment As String = ""
        Public Property Comment2 As String = ""

        Public Sub Validate()
            If Patient Is Nothing Then Throw New InvalidOperationException("The encounter has no patient.")
            If EncounterDate = Date.MinValue Then Throw New InvalidOperationException("The encounter has no date.")
        End Sub

        Public Sub Save()
            Validate()
            Dim pat = TryCast(Patient, PatientClass)
            If pat IsNot Nothing AndAlso Not pat.EncounterList.Contains(Me) Then pat.EncounterList.Add(Me)
            Store.AppendSaved("Encounter", "PatientID", Patient.PatientID, "EncounterType", EncounterType, "EncounterDate", EncounterDate,
                              "Clinician", If(Clinician Is Nothing, "", Clinician.Name), "Comment", Comment, "Comment2", Comment2)
        End Sub

    End Class

End Namespace
