

''' <summary>
''' Connects the program to a NewGpass application object created through COM and keeps the results
''' in shared variables that the other methods read. gGetclinicians or getPatient creates that
''' object as Gpass, and gGetclinicians also sets gUser. Calls must come in order: Gpass must exist
''' before gclinician, gLoadPatient and gLoadHistory, gUser must be set before gSetClinician and
''' gSetSavingInfo, and gCreateEncounter must run before gSetClinician and gSaveEncounter change the
''' same NewEncounter. gLoadHistory walks a patient's clinical events and adds rows to FrmBlank's
''' history and to the PrescribingHistory table, while the flag and registry methods store small
''' settings for each patient or each user.
''' </summary>
Public Module gpasscode



    ''' <summary>
    ''' Replaces the shared NewEncounter with a new encounter built from the shared consult type,
    ''' consult date and the patient held by FrmBlank, and saves it right away. Any earlier
    ''' encounter object is dropped, so gSetClinician and gSaveEncounter must be called after this
    ''' to act on the new one.
    ''' </summary>
    Public Sub gCreateEncounter()

        NewEncounter = New NewGpass.Encounter
        NewEncounter.EncounterType = ConsultType
        NewEncounter.EncounterDate = DateConsult
        NewEncounter.Patient = FrmBlank.p
        NewEncounter.Save()

    End Sub

    ''' <summary>
    ''' Puts the first 255 characters of notes into Comment and the rest into Comment2. For example,
    ''' 300-character notes give part1 as characters 0 to 254, length2 = 300 - 255 = 45, and part2
    ''' as characters 255 to 299. Notes of exactly 255 characters or fewer go wholly into Comment,
    ''' and Comment2 is set to "". The remainder is passed on at its full length. A Nothing notes
    ''' throws on notes.Length before anything is saved.
    ''' </summary>
    Public Sub gSaveEncounter(ByVal notes As String)


        Dim part1 As String
        Dim part2 As String
        Dim length As Integer = 0
        Dim length2 As Integer = 0
        part1 = ""
        part2 = ""
        length = notes.Length
        ' Strictly greater than 255, so the Substring calls always have enough characters and
        ' never go out of range.
        If notes.Length > 255 Then
            length2 = length - 255
            part1 = notes.Substring(0, 255)
            part2 = notes.Substring(255, length2)
        Else
            part1 = notes
        End If
        NewEncounter.Comment = part1
        NewEncounter.Comment2 = part2
        ' Validate and the encounter Save are outside any Try, so their exceptions reach the
        ' caller and the patient save below does not run.
        NewEncounter.Validate()
        NewEncounter.Save()
        ' The patient is saved separately from the encounter. If this save fails, the user sees a
        ' message but the encounter already saved above stays saved.
        Try
            NewEncounter.Patient.Save()
        Catch
            MsgBox("Unable to save TalriVik flags - you may not have permission to update registrations" & vbNewLine & "Please inform your practice manager.")
        End Try


    End Sub

    ''' <summary>
    ''' Sets the encounter's clinician to the clinician whose Name equals name, then records name in
    ''' the registry for the current user. Everything sits in one Try whose Catch is empty, so a
    ''' Nothing NewEncounter, a Nothing gUser or a registry error ends the method quietly with no
    ''' message.
    ''' </summary>
    Public Sub gSetClinician(ByVal name As String)

        Dim pcon As NewGpass.Clinician
        Dim clinicians As NewGpass.GenericCollection
        clinicians = Gpass.Clinicians()
        pcon = New NewGpass.Clinician

        Try


            ' The loop does not stop at a match, so when several clinicians share the name the
            ' last one wins. When none match, the encounter's clinician is left as it was, but the
            ' registry write below still runs.
            For Each pcon In clinicians
                If pcon.Name = name Then
                    NewEncounter.Clinician = pcon
                End If
            Next

            ' Remembers the chosen name under HKCU\talrivik, in a value named by the current user's
            ' ID. gUser must already be set, which gGetclinicians does.
            Dim reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser
            Dim regKey As Microsoft.Win32.RegistryKey
            ' CreateSubKey opens the key if it already exists and creates it otherwise, so the
            ' first call for a user works with no setup step.
            regKey = reg.CreateSubKey("talrivik")
            Try
                regKey.SetValue(gUser.UserID, name)
            Finally
                regKey.Close()
            End Try


        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Creates a fresh Gpass, returns the clinician names in the order the collection gives them,
    ''' and stores the application's current user in gUser. Each call replaces any earlier Gpass
    ''' object.
    ''' </summary>
    Public Function gGetclinicians() As ArrayList
        Dim clin As NewGpass.Clinician
        Dim clinicians As New ArrayList
        Gpass = CreateObject("newgpass.Application")
        Dim glist As NewGpass.GenericCollection
        glist = Gpass.Clinicians()
        For Each clin In glist
            clinicians.Add(clin.Name)
        Next
        ' gUser is set only after the whole list is read, so if enumeration throws, gUser keeps
        ' its earlier value.
        gUser = Gpass.CurrentUser
        Return clinicians
    End Function

    ''' <summary>
    ''' Reads the user ID straight from Gpass instead of from gUser, so it needs only Gpass to be
    ''' set, not a prior call to gGetclinicians.
    ''' </summary>
    Public Function gclinician() As String
        Return Gpass.CurrentUser.UserID
    End Function

    ''' <summary>
    ''' Replaces Gpass with a new application object and returns whatever its BrowsePatients gives,
    ''' typed only as Object.
    ''' </summary>
    Public Function getPatient() As Object
        Gpass = CreateObject("newgpass.Application")

        Return Gpass.BrowsePatients

    End Function

    ''' <summary>
    ''' Runs PatientsQuery2 with command1 to command3 as the first three arguments and command4 in
    ''' both the seventh and eighth positions, leaving the other optional arguments out. A patient
    ''' is returned only when exactly one matches. Zero or several matches give Nothing with no
    ''' message.
    ''' </summary>
    Public Function gLoadPatient(ByVal command1 As String, ByVal command2 As String, ByVal command3 As String, ByVal command4 As String) As Object
        Dim pats As NewGpass.GenericCollection
        Dim pat As NewGpass.Patient = Nothing
        ' The query itself is outside the Try, so its errors reach the caller. The message below
        ' appears only when Count or Item throws, for example when pats is Nothing.
        pats = Gpass.PatientsQuery2(command1, command2, command3, , , , command4, command4, )
        Try
            If pats.Count = 1 Then
                pat = pats.Item(0)
            End If
        Catch
            MsgBox("Unable to identify patient")
            Return Nothing
        End Try
        Return pat
    End Function

    ''' <summary>
    ''' Fills the practice name and telephone from the first premises, then turns each clinical
    ''' event of pat into history rows. When Prescriptions is False it reads ClinicalEventsLite and
    ''' adds no prescription rows. When it is True it reads ClinicalEvents and also fills
    ''' PrescribingHistory. Read-code events always give rows, while values and screening events
    ''' give rows only when CareValues is set. Each event is handled inside its own Try, so one bad
    ''' event is skipped and the loop goes on.
    ''' </summary>
    Public Sub gLoadHistory(ByVal pat As NewGpass.Patient)
        Dim e As NewGpass.ClinicalEvent
        Dim gpevent As NewGpass.GPASSValuesEvent
        Dim hevent As NewGpass.ReadCodeEvent
        Dim sevent As NewGpass.ScreeningEvent
        Dim spriority As String
        Dim slabel As String
        Dim svalue As String
        Dim scode As String
        Dim sinclude As Boolean
        ' The pending low and high INR dates and texts live outside the loop, so a Low INR and a
        ' High INR found in separate events can be paired. Pairing depends on the order in which
        ' the collection returns events.
        Dim inr1 As Date = #1/1/1800#
        Dim inr2 As Date = #1/1/1800#
        Dim inr1t As String = ""
        Dim inr2t As String = ""
        Dim inrr As String
        Dim row As DataRow
        Dim prem As NewGpass.Premises
        Dim premisescollection As NewGpass.GenericCollection

        If pat Is Nothing Then
            Exit Sub
        End If

        inrr = ""

        premisescollection = Gpass.Premises
        prem = Nothing
        Try
            ' Premises are read at index 1. If that lookup throws, prem stays Nothing and
            ' PracticeName and PracticeTel keep their earlier values.
            prem = premisescollection.Item(1)
        Catch ex As Exception
            prem = Nothing

        End Try
        If Not prem Is Nothing Then
            PracticeName = prem.Name
            PracticeTel = prem.Telephone1
        End If
        If Not Prescriptions Then
            For Each e In pat.ClinicalEventsLite
                Try
                    If TypeOf e Is NewGpass.ReadCodeEvent Then
                        Try
                            hevent = e
                            ' Priority goes through CInt. If this conversion or any property read
                            ' throws, that one row is skipped and the checks below still run for
                            ' the same event.
                            FrmBlank.MainInstance.AddHistoryRow(hevent.StartDate, hevent.Date, hevent.ReadCodeDescription, hevent.ReadCodeMeaningExtension, hevent.ReadCode, CInt(hevent.Priority))
                        Catch ex As Exception

                        End Try

                    End If
                    ' Each label is tested on its own, with exact, case-sensitive text, and sets
                    ' scode to a fixed code string. A label that matches none of the tests leaves
                    ' scode empty, so no row is added.
                    If TypeOf e Is NewGpass.GPASSValuesEvent And CareValues Then
                        Try
                            gpevent = e
                            sinclude = False
                            scode = ""
                            spriority = ""
                            If gpevent.ValueLabel = "Weight" Then
                                scode = "22A.."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Height" Then
                                scode = "229.."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Systolic" Then
                                scode = "2469."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Diastolic" Then
                                scode = "246A."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "HbA1c" Then
                                scode = "44TB."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "eGFR" Then
                                scode = "451F."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Creat" Then
                                scode = "44J3."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Tot Chol" Then
                                scode = "44PH."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "HDL" Then
                                scode = "44P5."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Card given" Then
                                scode = "936.."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "INR" Then
                                scode = "11111"
                                sinclude = True
                            End If
                            ' A Low INR stores its day and value. If a High INR is already pending
                            ' for the same day, both are joined into one "Target INR range" row.
                            ' For example, High INR "3.0" on a day followed by Low INR "2.0" on
                            ' that day gives the value "2.0 to 3.0". After the join, all four
                            ' pending variables are reset. On a different day, the new value only
                            ' replaces the pending low and gives no row.
                            If gpevent.ValueLabel = "Low INR" Then
                                inr1 = gpevent.Date.Date
                                inr1t = gpevent.Value
                                If inr2t <> "" Then
                                    If DateTime.Compare(inr1, inr2) = 0 Then
                                        scode = "66Q7."
                                        sinclude = True
                                        inrr = inr1t & " to " & inr2t
                                        ' The joined text and the new label are written onto the
                                        ' event object itself, and the AddHistoryRow call below
                                        ' reads them back from there.
                                        gpevent.Value = inrr
                                        gpevent.ValueLabel = "Target INR range"
                                        inr1t = ""
                                        inr1 = #1/1/1800#
                                        inr2t = ""
                                        inr2 = #1/1/1800#

                                    End If
                                End If

                            End If

                            ' Once a Low INR has been relabelled above, this label test fails, so
                            ' one event is never paired twice. An unpaired High INR stays pending
                            ' and gives no row.
                            If gpevent.ValueLabel = "High INR" Then
                                inr2 = gpevent.Date.Date
                                inr2t = gpevent.Value
                                If inr1t <> "" Then
                                    If DateTime.Compare(inr1, inr2) = 0 Then
                                        scode = "66Q7."
                                        sinclude = True
                                        inrr = inr1t & " to " & inr2t
                                        gpevent.Value = inrr
                                        gpevent.ValueLabel = "Target INR range"
                                        inr1t = ""
                                        inr1 = #1/1/1800#
                                        inr2t = ""
                                        inr2 = #1/1/1800#
                                    End If
                                End If
                            End If

                            If sinclude = False Then
                                scode = ""
                            End If
                            spriority = "2"
                            ' scode is non-empty only when a label matched or an INR pair was
                            ' completed, so every other values event adds nothing.
                            If scode <> "" Then
                                ' The event date fills both date arguments here, and the priority
                                ' is passed as the string "2", not the integer used for read-code
                                ' rows.
                                FrmBlank.MainInstance.AddHistoryRow(gpevent.Date, gpevent.Date, gpevent.ValueLabel, gpevent.Value, scode, spriority)
                            End If
                        Catch

                        End Try
                    End If
                    ' One screening event can add up to four rows, one for each measurement that
                    ' passes its test. Each row uses the event date cut to the day, and an
                    ' exception stops the rest of that event's measurements.
                    If TypeOf e Is NewGpass.ScreeningEvent And CareValues Then
                        Try
                            sevent = e

                            slabel = ""
                            svalue = ""
                            spriority = ""
                            If CLng(sevent.Weight) And sevent.Weight > 0 Then
                                slabel = "Screening - Weight"
                                svalue = "22A.."
                                spriority = "2"
                                FrmBlank.MainInstance.AddHistoryRow(sevent.Date.Date, sevent.Date.Date, slabel, sevent.Weight, svalue, spriority)
                            End If
                            If CLng(sevent.Height) And sevent.Height > 0 Then
                                slabel = "Screening - Height"
                                svalue = "229.."
                                spriority = "2"
                                FrmBlank.MainInstance.AddHistoryRow(sevent.Date.Date, sevent.Date.Date, slabel, sevent.Height, svalue, spriority)
                            End If
                            If sevent.Systolic And sevent.Systolic > 0 Then
                                slabel = "Screening - Systolic"
                                svalue = "2469."
                                spriority = "2"
                                FrmBlank.MainInstance.AddHistoryRow(sevent.Date.Date, sevent.Date.Date, slabel, sevent.Systolic, svalue, spriority)
                            End If
                            If sevent.Diastolic And sevent.Diastolic > 0 Then
                                slabel = "Screening - Diastolic"
                                svalue = "246A."
                                spriority = "2"
                                FrmBlank.MainInstance.AddHistoryRow(sevent.Date.Date, sevent.Date.Date, slabel, sevent.Diastolic, svalue, spriority)
                            End If
                        Catch

                        End Try
                    End If
                Catch

                End Try
            Next
        Else
            ' This branch repeats the event handling above on the full ClinicalEvents collection
            ' and adds prescribed drugs. Any change to the read-code, values, INR or screening
            ' rules must be made in both branches to keep them in step.
            For Each e In pat.ClinicalEvents
                Try
                    If TypeOf e Is NewGpass.ReadCodeEvent Then
                        Try
                            hevent = e
                            FrmBlank.MainInstance.AddHistoryRow(hevent.StartDate, hevent.Date, hevent.ReadCodeDescription, hevent.ReadCodeMeaningExtension, hevent.ReadCode, CInt(hevent.Priority))
                        Catch ex As Exception

                        End Try

                    End If
                    If TypeOf e Is NewGpass.GPASSValuesEvent And CareValues Then
                        Try
                            gpevent = e
                            sinclude = False
                            scode = ""
                            spriority = ""
                            If gpevent.ValueLabel = "Weight" Then
                                scode = "22A.."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Height" Then
                                scode = "229.."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Systolic" Then
                                scode = "2469."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Diastolic" Then
                                scode = "246A."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "HbA1c" Then
                                scode = "44TB."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "eGFR" Then
                                scode = "451F."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Creat" Then
                                scode = "44J3."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Tot Chol" Then
                                scode = "44PH."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "HDL" Then
                                scode = "44P5."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Card given" Then
                                scode = "936.."
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "INR" Then
                                scode = "11111"
                                sinclude = True
                            End If
                            If gpevent.ValueLabel = "Low INR" Then
                                inr1 = gpevent.Date.Date
                                inr1t = gpevent.Value
                                If inr2t <> "" Then
                                    If DateTime.Compare(inr1, inr2) = 0 Then
                                        scode = "66Q7."
                                        sinclude = True
                                        inrr = inr1t & " to " & inr2t
                                        gpevent.Value = inrr
                                        gpevent.ValueLabel = "Target INR range"
                                        inr1t = ""
                                        inr1 = #1/1/1800#
                                        inr2t = ""
                                        inr2 = #1/1/1800#

                                    End If
                                End If

                            End If

                            If gpevent.ValueLabel = "High INR" Then
                                inr2 = gpevent.Date.Date
                                inr2t = gpevent.Value
                                If inr1t <> "" Then
                                    If DateTime.Compare(inr1, inr2) = 0 Then
                                        scode = "66Q7."
                                        sinclude = True
                                        inrr = inr1t & " to " & inr2t
                                        gpevent.Value = inrr
                                        gpevent.ValueLabel = "Target INR range"
                                        inr1t = ""
                                        inr1 = #1/1/1800#
                                        inr2t = ""
                                        inr2 = #1/1/1800#
                                    End If
                                End If
                            End If

                            If sinclude = False Then
                                scode = ""
                            End If
                            spriority = "2"
                            If scode <> "" Then
                                FrmBlank.MainInstance.AddHistoryRow(gpevent.Date, gpevent.Date, gpevent.ValueLabel, gpevent.Value, scode, spriority)
                            End If
                        Catch

                        End Try
                    End If
                    If TypeOf e Is NewGpass.ScreeningEvent And CareValues Then
                        Try
                            sevent = e
                            slabel = ""
                            scode = ""
                            spriority = ""
                            If CLng(sevent.Weight) And sevent.Weight > 0 Then
                                slabel = "Screening - Weight"
                                scode = "22A.."
                                spriority = "2"
                                FrmBlank.MainInstance.AddHistoryRow(sevent.Date.Date, sevent.Date.Date, slabel, sevent.Weight, scode, spriority)
                            End If
                            If CLng(sevent.Height) And sevent.Height > 0 Then
                                slabel = "Screening - Height"
                                scode = "229.."
                                spriority = "2"
                                FrmBlank.MainInstance.AddHistoryRow(sevent.Date.Date, sevent.Date.Date, slabel, sevent.Height, scode, spriority)
                            End If
                            If sevent.Systolic And sevent.Systolic > 0 Then
                                slabel = "Screening - Systolic"
                                scode = "2469."
                                spriority = "2"
                                FrmBlank.MainInstance.AddHistoryRow(sevent.Date.Date, sevent.Date.Date, slabel, sevent.Systolic, scode, spriority)
                            End If
                            If sevent.Diastolic And sevent.Diastolic > 0 Then
                                slabel = "Screening - Diastolic"
                                scode = "246A."
                                spriority = "2"
                                FrmBlank.MainInstance.AddHistoryRow(sevent.Date.Date, sevent.Date.Date, slabel, sevent.Diastolic, scode, spriority)
                            End If
                        Catch

                        End Try
                    End If
                    ' Each prescribed drug becomes one PrescribingHistory row holding a chapter
                    ' code without dots, the date, a combined description, and the acute and
                    ' inactive flags.
                    If TypeOf e Is NewGpass.PrescribedDrug Then
                        Dim pres As NewGpass.PrescribedDrug
                        Dim sscode As String
                        Dim sinactive As Boolean
                        Try
                            pres = e
                            sscode = ""
                            sinactive = False
                            ' NewRow gives a row with the table's columns that is not yet in the
                            ' table. If a column named below is missing, the assignment throws and
                            ' that drug is skipped.
                            row = PrescribingHistory.NewRow()

                            If pres.BNFCode = "00.00.00.0" Then
                                ' Every prefix test in a condition is evaluated, because Or does not
                                ' short-circuit. A drug name shorter than a tested prefix simply
                                ' does not match that prefix.
                                If pres.DrugName.StartsWith("Warfarin", StringComparison.Ordinal) Then
                                    sscode = "0208020"
                                ElseIf pres.DrugName.StartsWith("Balsalazide", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Colazide", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Sulfasalazine", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Salazopyrin", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Mesalazine", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Asacol", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Ipocol", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Mesren", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Pentasa", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Mezavant", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Salofalk", StringComparison.Ordinal) Then
                                    sscode = "0105000"
                                ElseIf pres.DrugName.StartsWith("Amiodarone", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Cordarone", StringComparison.Ordinal) Then
                                    sscode = "0203020"
                                ElseIf pres.DrugName.StartsWith("Amisulpride", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Solian", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Aripiprazole", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Abilify", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Olanzapine", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Zyprexa", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Quetiapine", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Seroquel", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Risperidone", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Risperdal", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Zotepine", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Zoleptil", StringComparison.Ordinal) Then
                                    sscode = "0402010"
                                ElseIf pres.DrugName.StartsWith("Cyclophosphamide", StringComparison.Ordinal) Then
                                    sscode = "0801010"
                                ElseIf pres.DrugName.StartsWith("Mercaptopurine", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Puri-Nethol", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Methotrexate", StringComparison.Ordinal) Then
                                    sscode = "0801030"
                                ElseIf pres.DrugName.StartsWith("Azathioprine", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Imuran", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Mycophenolate", StringComparison.Ordinal) Or pres.DrugName.StartsWith("CellCept", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Myfortic", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Mycophenolic", StringComparison.Ordinal) Then
                                    sscode = "0802010"
                                ElseIf pres.DrugName.StartsWith("Ciclosporin", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Cyclosporin", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Neoral", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Sandimmum", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Tacrolimus", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Prograf", StringComparison.Ordinal) Then
                                    sscode = "0802020"
                                ElseIf pres.DrugName.StartsWith("Interferon Beta", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Avonex", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Rebif", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Betaferon", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Extavia", StringComparison.Ordinal) Then
                                    sscode = "0802040"
                                ElseIf pres.DrugName.StartsWith("Darbepoetin", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Aranesp", StringComparison.Ordinal) Then
                                    sscode = "0901030"
                                ElseIf pres.DrugName.StartsWith("Auranofin", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Ridaura", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Sodium aurothiomalate", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Myocrisin", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Penicillamine", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Distamine", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Hydroxychloroquine", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Plaquenil", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Leflunomide", StringComparison.Ordinal) Or pres.DrugName.StartsWith("Arava", StringComparison.Ordinal) Then
                                    sscode = "1001030"
                                Else : sscode = pres.BNFCode.Replace(".", "")
                                End If

                            Else
                                sscode = pres.BNFCode.Replace(".", "")
                            End If
                            ' Inactive holds the opposite of IsActive: a drug with IsActive False
                            ' is stored with Inactive True.
                            If pres.IsActive = False Then
                                sinactive = True
                            End If

                            row("BNFChapter") = sscode
                            row("Date") = pres.Date
                            ' Name, preparation, dose and frequency are joined with "; ", for
                            ' example "X; tablets; 5mg; daily".
                            row("DrugName") = pres.DrugName + "; " + pres.Preparation + "; " + pres.Dose + "; " + pres.Frequency
                            row("Acute") = pres.IsAcute
                            row("Inactive") = sinactive
                            ' An error while adding the row is caught, so that drug is left out of
                            ' the table and the loop moves on to the next event.
                            Try
                                PrescribingHistory.Rows.Add(row)
                            Catch

                            End Try

                        Catch

                        End Try


                    End If

                Catch

                End Try
            Next

        End If
    End Sub

    ''' <summary>
    ''' The flag is stored in the patient's "talrivik" data under the given name. Returns False, after
    ''' showing a message, when the patient cannot be saved.
    ''' </summary>
    Public Function SetPatientFlag(ByVal pat As NewGpass.Patient, ByVal flag As String, ByVal value As String) As Boolean
        Dim NewFlgEncounter As Object
        NewFlgEncounter = New NewGpass.Encounter
        NewFlgEncounter.EncounterDate = DateConsult
        NewFlgEncounter.Patient = pat
        ' SetOtherData is outside the Try, so an error there reaches the caller instead of giving
        ' False. Only a failed Save gives the message and False.
        pat.SetOtherData("talrivik", flag, value)
        Try
            pat.Save()
        Catch
            MsgBox("Unable to save patient record - you may not have permission")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Reads from the same "talrivik" data that SetPatientFlag writes.
    ''' </summary>
    Public Function GetPatientFlag(ByVal pat As NewGpass.Patient, ByVal flag As String) As String
        Dim NewFlgEncounter As Object
        NewFlgEncounter = New NewGpass.Encounter
        NewFlgEncounter.EncounterDate = DateConsult
        NewFlgEncounter.Patient = pat

        ' Returns whatever GetOtherData gives for this flag name, with no Try, so an error or a
        ' Nothing pat reaches the caller.
        Return pat.GetOtherData("talrivik", flag)

    End Function

    ''' <summary>
    ''' Stores the Boolean under a value named by the user ID followed by "Saving". Because it is a
    ''' Boolean, SetValue writes it as the string "True" or "False". Unlike gSetClinician there is
    ''' no catch, so a Nothing gUser or a registry error reaches the caller.
    ''' </summary>
    Public Sub gSetSavingInfo(ByVal flag As Boolean)

        ' This writes beside gSetClinician's value under HKCU\talrivik, in a value of its own.
        Dim reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = reg.CreateSubKey("talrivik")
        Try
            ' For example, a user ID "jd" writes the value "jdSaving", which keeps it apart from
            ' the plain "jd" value that gSetClinician writes.
            regKey.SetValue(gUser.UserID & "Saving", flag)
        Finally
            regKey.Close()
        End Try


    End Sub

End Module
