' Fills a drug-misuse review form from a patient's coded records. Show_History walks clinical
' history rows for a fixed set of read codes, newest first. It adds matches to Histgrid, records
' dates and flags in form-level fields, and passes each row to PopArray3 with a slot number. A
' second pass over 8BA9. prescribing-regime rows keeps the latest one or two regimes; their
' semicolon-separated text is parsed into the drug, dose and frequency controls, and the latest
' patient-contract text is split on '&' into the contract fields. Later steps read GridArray3
' slots back to set flags, decide from the latest start and stop codes whether treatment is
' current, and write GridArray3's first 30 slots into HistGridX with shading and greyed rows.
' PopHist appends regime entries to RegimeHist from both passes.
Imports RenneRio.Main
Imports RenneRio
Imports Microsoft.VisualBasic.Compatibility
Imports System.Data.SqlClient
Imports RenneRio.FileIO
Imports System.Data.Common
Imports Microsoft.Office.Interop
Imports System.ComponentModel
Imports System.Math
Imports System.Runtime.InteropServices.Marshal

Partial Public Class Drugmisuse
    Inherits RenneRio.FrmBlank

    ''' <summary>
    ''' The later steps read values set by the earlier loops (Contract, drug1, drug2, the PCR dates
    ''' and GridArray3), so the blocks below must keep their order. The HistGridX fill at the end
    ''' assumes that grid had no rows before the call.
    ''' </summary>
    Private Sub Show_History()

        Dim FoundRows() As DataRow
        ' Sorting on startdate desc puts the newest record first. The loop relies on this wherever
        ' only the first match is kept, as for Contract below and drug1 in the regime pass. Codes
        ' in this list that no branch below tests, such as 65W4., 43M.. or 8BA9., add nothing to
        ' Histgrid.
        FoundRows = ClinicalHistory.Select("readcode in('8CE..', '8HR1.','68N1.','679K.','9k5..','43k1.','9No5.','ZV02B', '9121.', '9k50.', '9G2..', '13c2.','13cJ.', '13c0.', '388k.', '44qB.', '44q9.', '46Q..', '8I6..','8CA..', '8I3p.','43C3.','43C2.','8I3..', '43M..','2J21.','2J23.','65W4.','41C..','68N1.','8I3u.','43B..','43B2.','A703.','65W5.','8I3v.','6829.','43X4.','43X3.','43h3.','8I3q.','8I3r.','65F1.','65F2.','65F3.','65F4.','65F6.','65FA.','65FB.','65MD.','65ME.','65MF.','65MG.','43b..','8BA9.','8BIu.', '9HC2.', '8CM..', '9K...', '13IX.', '13WZ.','8Hk5.', '8B3C.', '8B3U.','14b0.','14b1.','14b2.','68Nm.','68No.', '67H3.', 'A707X', '9kR..', '4JQC.','4JQD.', '4JQE.','4JQF.')", "startdate desc")

        ' A single ReadCodeEvent is reused for every row, so each iteration first puts back the
        ' defaults. Without that, a null column would keep the previous row's value.
        Dim misuse As New ReadCodeEvent

        ' X is shared by the clinical loop, the regime loop and the two 0 to 29 loops at the end.
        Dim X As Int16
        ' Any exception inside this loop ends processing of all remaining rows and is swallowed.
        ' The later steps then run on whatever the rows before it had set.
        Try
            ' With no matching rows, GetUpperBound(0) is -1 and the loop body never runs.
            For X = 0 To FoundRows.GetUpperBound(0)

                ' 1 Jan 1800 is the placeholder for a missing date. The later checks compare
                ' PCRPosDate, PCRNegDate and LastPCRDate with this same value.
                misuse.StartDate = #1/1/1800#
                misuse.DateRecorded = #1/1/1800#
                misuse.ReadCode = ""
                misuse.ReadCodeDescription = ""
                misuse.ReadCodeMeaningExtension = ""

                If IsDBNull(FoundRows(X).Item("StartDate")) = False Then
                    misuse.StartDate = FoundRows(X).Item("StartDate")
                End If
                If IsDBNull(FoundRows(X).Item("DateRecorded")) = False Then
                    misuse.DateRecorded = FoundRows(X).Item("DateRecorded")
                End If
                If IsDBNull(FoundRows(X).Item("ReadCode")) = False Then
                    misuse.ReadCode = FoundRows(X).Item("ReadCode")
                End If
                If IsDBNull(FoundRows(X).Item("ReadCodeDescription")) = False Then
                    misuse.ReadCodeDescription = FoundRows(X).Item("ReadCodeDescription")
                End If
                If IsDBNull(FoundRows(X).Item("ReadCodeMeaningExtension")) = False Then
                    misuse.ReadCodeMeaningExtension = FoundRows(X).Item("ReadCodeMeaningExtension")
                End If
                ' A start date before 1900, including the placeholder, is replaced by the recorded
                ' date. If both columns were null, the start date stays 1 Jan 1800.
                If misuse.StartDate < #1/1/1900# Then
                    misuse.StartDate = misuse.DateRecorded
                End If

                ' Codes shorter than five characters become ZZZZZ, so every Substring(0, 5) below
                ' has enough characters and matches none of the listed codes.
                If misuse.ReadCode.Length < 5 Then
                    misuse.ReadCode = "ZZZZZ"
                End If

                ' Each If below tests the code on its own, so one code can reach several blocks.
                ' For instance, 43h3. is shown under Hep C testing, updates the PCR dates, and is
                ' checked again in the chronic-infection block.
                If misuse.ReadCode.Substring(0, 5) = "9k5.." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                If misuse.ReadCode.Substring(0, 5) = "9121." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                If misuse.ReadCode.Substring(0, 5) = "9k50." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                If misuse.ReadCode.Substring(0, 5) = "9G2.." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                'patient contract consent
                If misuse.ReadCode.Substring(0, 5) = "8BIu." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                    ' Contract is only filled while empty, so the first 8BIu. row met supplies the
                    ' text parsed in the contracts block further down; under the date-descending
                    ' sort that is the newest row.
                    If Contract = "" Then
                        Contract = misuse.ReadCodeMeaningExtension
                    End If
                End If

                'injecting status
                If misuse.ReadCode.Substring(0, 5) = "13c2." Or misuse.ReadCode.Substring(0, 5) = "13cJ." Or misuse.ReadCode.Substring(0, 5) = "13c0." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                If misuse.ReadCode.Substring(0, 5) = "44qB." Or misuse.ReadCode.Substring(0, 5) = "44q9." Or misuse.ReadCode.Substring(0, 5) = "46Q.." Or misuse.ReadCode.Substring(0, 5) = "8B3C." Or misuse.ReadCode.Substring(0, 5) = "9K..." Or misuse.ReadCode.Substring(0, 5) = "9No5." Or misuse.ReadCode.Substring(0, 5) = "8I6.." Or misuse.ReadCode.Substring(0, 5) = "679K." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                ' 8B3U. rows are also appended to RegimeHist through PopHist. Because this loop
                ' runs before the prescribing-regime pass, these entries take the earlier free
                ' rows of that array.
                If misuse.ReadCode.Substring(0, 5) = "8B3U." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                    'pop regime history grid

                    PopHist(RegimeHist, misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                'chrisos
                If misuse.ReadCode.Substring(0, 5) = "388k." Or misuse.ReadCode.Substring(0, 5) = "9HC2." Or misuse.ReadCode.Substring(0, 5) = "8CM.." Or misuse.ReadCode.Substring(0, 5) = "13IX." Or misuse.ReadCode.Substring(0, 5) = "13WZ." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                'bbv's discussed
                If misuse.ReadCode.Substring(0, 5) = "8CA.." Or misuse.ReadCode.Substring(0, 5) = "67H3." Or misuse.ReadCode.Substring(0, 5) = "A707X" Or misuse.ReadCode.Substring(0, 5) = "9kR.." Or misuse.ReadCode.Substring(0, 5) = "8CE.." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                'Hiv
                If misuse.ReadCode.Substring(0, 5) = "8I3p." Or misuse.ReadCode.Substring(0, 5) = "43C3." Or misuse.ReadCode.Substring(0, 5) = "43C2." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                'hepatitis a infection
                If misuse.ReadCode.Substring(0, 5) = "2J21." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                'hep B infection
                If misuse.ReadCode.Substring(0, 5) = "43B2." Or misuse.ReadCode.Substring(0, 5) = "ZV02B" Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                'hep C testing
                If misuse.ReadCode.Substring(0, 5) = "8I3v." Or misuse.ReadCode.Substring(0, 5) = "6829." Or misuse.ReadCode.Substring(0, 5) = "43X4." Or misuse.ReadCode.Substring(0, 5) = "43X3." Or misuse.ReadCode.Substring(0, 5) = "43h3." Or misuse.ReadCode.Substring(0, 5) = "4JQC." Or misuse.ReadCode.Substring(0, 5) = "4JQD." Or misuse.ReadCode.Substring(0, 5) = "8Hk5." Or misuse.ReadCode.Substring(0, 5) = "43k1." Or misuse.ReadCode.Substring(0, 5) = "4JQE." Or misuse.ReadCode.Substring(0, 5) = "4JQF." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                    ' Only the PCR codes 43h3., 4JQC. and 4JQD. move the PCR dates, each kept as
                    ' the latest date seen. A 43h3. whose extension contains 'pos' counts as
                    ' positive, one containing 'neg' as negative; 4JQD. is always positive and
                    ' 4JQC. always negative. Example: 43h3. 'Positive' on 3 Feb 2020, then 4JQC.
                    ' on 9 Sep 2021, leave PCRPosDate at 3 Feb 2020 and PCRNegDate at 9 Sep 2021.
                    If misuse.ReadCode.Substring(0, 5) = "43h3." Or misuse.ReadCode.Substring(0, 5) = "4JQC." Or misuse.ReadCode.Substring(0, 5) = "4JQD." Then
                        If misuse.StartDate.Date > LastPCRDate Then LastPCRDate = misuse.StartDate.Date
                        If misuse.ReadCodeMeaningExtension.ToLower.Contains("pos") Or misuse.ReadCode.Substring(0, 5) = "4JQD." Then
                            If misuse.StartDate.Date > PCRPosDate Then
                                PCRPosDate = misuse.StartDate.Date
                            End If
                        End If
                        If misuse.ReadCodeMeaningExtension.ToLower.Contains("neg") Or misuse.ReadCode.Substring(0, 5) = "4JQC." Then
                            If misuse.StartDate.Date > PCRNegDate Then
                                PCRNegDate = misuse.StartDate.Date
                            End If
                        End If

                    End If


                    ' AntibodyPosDate keeps the latest 43X3. date. After the loops it is compared
                    ' with LastPCRDate to choose between an antigen and a PCR test.
                    If misuse.ReadCode.Substring(0, 5) = "43X3." Then
                        If misuse.StartDate.Date > AntibodyPosDate Then
                            AntibodyPosDate = misuse.StartDate.Date
                        End If
                    End If
                End If

                'hep B immunisation
                If misuse.ReadCode.Substring(0, 5) = "8I3r." Or misuse.ReadCode.Substring(0, 5) = "65F1." Or misuse.ReadCode.Substring(0, 5) = "65F2." Or misuse.ReadCode.Substring(0, 5) = "65F3." Or misuse.ReadCode.Substring(0, 5) = "65F4." Or misuse.ReadCode.Substring(0, 5) = "43b.." Or misuse.ReadCode.Substring(0, 5) = "14b0." Or misuse.ReadCode.Substring(0, 5) = "14b1." Or misuse.ReadCode.Substring(0, 5) = "14b2." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                If misuse.ReadCode.Substring(0, 5) = "8I3q." Or misuse.ReadCode.Substring(0, 5) = "65FA." Or misuse.ReadCode.Substring(0, 5) = "65FB." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                If misuse.ReadCode.Substring(0, 5) = "65MD." Or misuse.ReadCode.Substring(0, 5) = "65ME." Or misuse.ReadCode.Substring(0, 5) = "65MF." Or misuse.ReadCode.Substring(0, 5) = "65MG." Or misuse.ReadCode.Substring(0, 5) = "68Nm." Or misuse.ReadCode.Substring(0, 5) = "68No." Or misuse.ReadCode.Substring(0, 5) = "68N1." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                'hiv test and hep c positive to fail

                If misuse.ReadCode.Substring(0, 5) = "43C3." Or misuse.ReadCode.Substring(0, 5) = "ZV02B" Or misuse.ReadCode.Substring(0, 5) = "A707X" Or misuse.ReadCode.Substring(0, 5) = "43h3." Or misuse.ReadCode.Substring(0, 5) = "4JQD." Or misuse.ReadCode.Substring(0, 5) = "4JQF." Or misuse.ReadCode.Substring(0, 5) = "43k1." Then
                    If misuse.ReadCode.Substring(0, 5) = "43h3." Then
                        If misuse.ReadCodeMeaningExtension <> "" Then
                            If misuse.ReadCodeMeaningExtension.ToLower.Contains("pos") Then
                                PopArray3(34, misuse.ReadCode, "Chronic", misuse.StartDate, misuse.ReadCodeMeaningExtension, "43h3.")
                                Chronic = True
                            End If
                        End If

                    ElseIf misuse.ReadCode.Substring(0, 5) = "43k1." Then
                        If misuse.ReadCodeMeaningExtension <> "" Then
                            If misuse.ReadCodeMeaningExtension.ToLower.Contains("pos") Then
                                PopArray3(34, misuse.ReadCode, "Chronic", misuse.StartDate, misuse.ReadCodeMeaningExtension, "43k1.")
                                Chronic = True
                            End If
                        End If

                    Else

                        PopArray3(34, misuse.ReadCode, "Chronic", misuse.StartDate, misuse.ReadCodeDescription, "A707X", "43C3.", "ZV02B", "4JQD.", "4JQF.")
                        Chronic = True
                    End If
                End If


                'ecg referral
                If misuse.ReadCode.Substring(0, 5) = "8HR1." Then
                    Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                End If

                'drug misuse nes, last drug misuse consultation, tox screen, BBV PREV
                PopArray3(2, misuse.ReadCode, "Drug misuse - NES commenced (On)", misuse.StartDate, misuse.ReadCodeMeaningExtension, "9k5..")
                PopArray3(3, misuse.ReadCode, "Last drug misuse consultation", misuse.StartDate, "", "9No5.")
                PopArray3(4, misuse.ReadCode, "Toxicology test", misuse.StartDate, "", "44qB.", "44q9.", "46Q..")
                ' These calls run for every row, whatever its code; each receives the row's code
                ' and the list of codes it was written for. Slot 5 is spread over three calls, and
                ' slots 9, 17, 20, 24, 25 and 27 are likewise passed in more than one call. Each
                ' call chooses whether the description, the meaning extension or an empty text
                ' goes with its codes.
                PopArray3(5, misuse.ReadCode, "Hep B immunisation", misuse.StartDate, misuse.ReadCodeDescription, "65F1.", "65F2.", "65F3.", "65F4.", "65MD.", "65ME.", "14b0.", "14b1.")
                PopArray3(5, misuse.ReadCode, "Hep B immunisation", misuse.StartDate, misuse.ReadCodeDescription, "65MF.", "65MG.", "8I3r.", "43b..", "65F6.", "43B2.", "68Nm.", "14b2.")
                PopArray3(5, misuse.ReadCode, "Hep B immunisation", misuse.StartDate, misuse.ReadCodeDescription, "68N1.")
                PopArray3(7, misuse.ReadCode, "Injecting status", misuse.StartDate, misuse.ReadCodeDescription, "13c2.", "13cJ.", "13c0.")
                PopArray3(8, misuse.ReadCode, "BBV prevention discussed", misuse.StartDate, "", "8CA..", "67H3.")
                PopArray3(9, misuse.ReadCode, "Hep C testing", misuse.StartDate, misuse.ReadCodeDescription, "8I3v.", "6829.", "43X4.", "43X3.", "4JQC.", "4JQD.", "4JQE.", "4JQF.")
                ' For slot 9, 43h3. and 43k1. pass their meaning extension, while the other Hep C
                ' codes in the call above pass the description.
                PopArray3(9, misuse.ReadCode, "Hep C testing", misuse.StartDate, misuse.ReadCodeMeaningExtension, "43h3.", "43k1.")
                PopArray3(11, misuse.ReadCode, "BBV Review", misuse.StartDate, misuse.ReadCodeMeaningExtension, "9kR..")
                PopArray3(12, misuse.ReadCode, "BBV referral status at time of review", misuse.StartDate, misuse.ReadCodeMeaningExtension, "9kR..")
                PopArray3(14, misuse.ReadCode, "SMR", misuse.StartDate, "", "9G2..")
                PopArray3(15, misuse.ReadCode, "Christo inventory", misuse.StartDate, misuse.ReadCodeMeaningExtension, "388k.")
                PopArray3(16, misuse.ReadCode, "Patient contract", misuse.StartDate, misuse.ReadCodeMeaningExtension, "8BIu.")
                PopArray3(17, misuse.ReadCode, "Superv meth consumption", misuse.StartDate, misuse.ReadCodeMeaningExtension, "8B3C.")
                PopArray3(17, misuse.ReadCode, "Superv meth consumption", misuse.StartDate, misuse.ReadCodeDescription, "8I6..")
                PopArray3(18, misuse.ReadCode, "Drug amnesty form", misuse.StartDate, "", "9K...")
                PopArray3(20, misuse.ReadCode, "Dependent children", misuse.StartDate, "", "13IX.")
                ' 13IX. appears in both slot 20 calls, once with an empty text and once with the
                ' meaning extension. The check after the loops replaces slot 20's text anyway when
                ' GridArray3(20, 3) contains 13IX.
                PopArray3(20, misuse.ReadCode, "Dependent children", misuse.StartDate, misuse.ReadCodeMeaningExtension, "13IX.", "13WZ.")
                PopArray3(21, misuse.ReadCode, "Recovery plan agreed", misuse.StartDate, "", "9HC2.")
                PopArray3(22, misuse.ReadCode, "HIV status", misuse.StartDate, misuse.ReadCodeDescription, "8I3p.", "43C3.", "43C2.")
                PopArray3(23, misuse.ReadCode, "Hep C antibody status", misuse.StartDate, misuse.ReadCodeDescription, "43X4.", "43X3.", "8I3v.", "6829.")
                PopArray3(24, misuse.ReadCode, "Hep C antigen status", misuse.StartDate, misuse.ReadCodeMeaningExtension, "43k1.")
                PopArray3(24, misuse.ReadCode, "Hep C antigen status", misuse.StartDate, misuse.ReadCodeDescription, "4JQE.", "4JQF.")
                PopArray3(25, misuse.ReadCode, "Hep C PCR status", misuse.StartDate, misuse.ReadCodeMeaningExtension, "43h3.")
                PopArray3(25, misuse.ReadCode, "Hep C PCR status", misuse.StartDate, misuse.ReadCodeDescription, "4JQC.", "4JQD.")
                PopArray3(26, misuse.ReadCode, "Chronic Hep B", misuse.StartDate, misuse.ReadCodeMeaningExtension, "ZV02B")
                PopArray3(27, misuse.ReadCode, "Hep A immunisation", misuse.StartDate, misuse.ReadCodeDescription, "65FA.", "65FB.", "65MD.", "65ME.", "65MF.", "65MG.")
                PopArray3(27, misuse.ReadCode, "Hep A immunisation", misuse.StartDate, misuse.ReadCodeDescription, "8I3q.", "2J21.", "68No.", "68N1.")
                PopArray3(28, misuse.ReadCode, "Sexual health discussion", misuse.StartDate, "", "679K.")
                PopArray3(29, misuse.ReadCode, "Drug misuse - NES completed (Off)", misuse.StartDate, misuse.ReadCodeMeaningExtension, "9k50.")
                PopArray3(30, misuse.ReadCode, "Care plan copy", misuse.StartDate, "", "8CM..")
                PopArray3(31, misuse.ReadCode, "Hep A infection", misuse.StartDate, "", "2J21.")
                PopArray3(32, misuse.ReadCode, "Hep B infection", misuse.StartDate, "", "43B2.")
                PopArray3(33, misuse.ReadCode, "Not registered", misuse.StartDate, "", "9121.")
                PopArray3(35, misuse.ReadCode, "Med review", misuse.StartDate, "", "8B3U.")
                PopArray3(36, misuse.ReadCode, "ECG referral", misuse.StartDate, "", "8HR1.")
                PopArray3(37, misuse.ReadCode, "BBV prev leaflet", misuse.StartDate, "", "8CE..")

            Next
        Catch ex As Exception

        End Try

        ' The regime pass reads only 8BA9. rows from PrescribingRegime, newest first. It has no
        ' Try, so an exception here leaves the method.
        FoundRows = PrescribingRegime.Select("readcode in('8BA9.')", "startdate desc")
        Dim LastdrugDate As Date
        ' firsttime is False only while the first 8BA9. row is handled, so drug2 is never taken
        ' from the row that set drug1.
        Dim firsttime As Boolean = False

        For X = 0 To FoundRows.GetUpperBound(0)

            misuse.StartDate = #1/1/1800#
            misuse.DateRecorded = #1/1/1800#
            misuse.ReadCode = ""
            misuse.ReadCodeDescription = ""
            misuse.ReadCodeMeaningExtension = ""

            If IsDBNull(FoundRows(X).Item("StartDate")) = False Then
                misuse.StartDate = FoundRows(X).Item("StartDate")
            End If
            If IsDBNull(FoundRows(X).Item("DateRecorded")) = False Then
                misuse.DateRecorded = FoundRows(X).Item("DateRecorded")
            End If
            If IsDBNull(FoundRows(X).Item("ReadCode")) = False Then
                misuse.ReadCode = FoundRows(X).Item("ReadCode")
            End If
            If IsDBNull(FoundRows(X).Item("ReadCodeDescription")) = False Then
                misuse.ReadCodeDescription = FoundRows(X).Item("ReadCodeDescription")
            End If
            If IsDBNull(FoundRows(X).Item("ReadCodeMeaningExtension")) = False Then
                misuse.ReadCodeMeaningExtension = FoundRows(X).Item("ReadCodeMeaningExtension")
            End If
            If misuse.StartDate < #1/1/1900# Then
                misuse.StartDate = misuse.DateRecorded
            End If

            If misuse.ReadCode.Length < 5 Then
                misuse.ReadCode = "ZZZZZ"
            End If

            If misuse.ReadCode.Substring(0, 5) = "8BA9." Then
                ' drug1 takes the newest regime's meaning extension and its date, and is only set
                ' while empty. drug2 then takes the next row with that same start date, so two
                ' regimes recorded together fill both drug slots. Example: rows dated 10 Mar, 10
                ' Mar and 2 Feb give drug1 and drug2 from the two 10 Mar rows; with 10 Mar and 2
                ' Feb only, drug2 stays empty.
                If drug1 = "" Then
                    drug1 = misuse.ReadCodeMeaningExtension
                    LastdrugDate = misuse.StartDate
                End If

                If firsttime = True Then
                    If drug2 = "" Then
                        If LastdrugDate = misuse.StartDate Then
                            drug2 = misuse.ReadCodeMeaningExtension
                        End If

                    End If

                End If
                firsttime = True
                ' Every 8BA9. row, not just the first two, goes to Histgrid, RegimeHist and slot
                ' 19.
                Histgrid.Rows.Add(misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                'pop regime history grid
                PopHist(RegimeHist, misuse.StartDate, misuse.ReadCodeDescription, misuse.ReadCodeMeaningExtension)
                PopArray3(19, misuse.ReadCode, "Prescribing regime", misuse.StartDate, "", "8BA9.")

            End If

        Next

        ' One Try covers both regime parses, and the drug2 block sits inside the drug1 block. An
        ' exception in drug1's parse therefore leaves drug2's controls unset too, and drug2 is
        ' never parsed when drug1 is empty.
        Try


            If drug1 <> "" Then
                ' The regime text is read by position after splitting on ';': part 0 for the
                ' action and drug, part 1 for the dose, part 2 for the dispensing frequency.
                splitdrug1 = Split(drug1, ";")
                If splitdrug1.Length > 0 Then
                    ' These Ifs are independent, so if the part holds several action words, the
                    ' last match in the order Started, Adjusted, Stopped, Unchanged (index 1 to 4)
                    ' wins. The back colour is set even when none matched.
                    If splitdrug1(0).Contains("Started") = True Then
                        RcCStart1.ComboBox1.SelectedIndex = 1
                    End If

                    If splitdrug1(0).Contains("Adjusted") = True Then
                        RcCStart1.ComboBox1.SelectedIndex = 2
                    End If

                    If splitdrug1(0).Contains("Stopped") = True Then
                        RcCStart1.ComboBox1.SelectedIndex = 3
                    End If

                    If splitdrug1(0).Contains("Unchanged") = True Then
                        RcCStart1.ComboBox1.SelectedIndex = 4
                    End If
                    RcCStart1.ComboBox1.BackColor = Color.LightYellow

                    ' Drug names are tried in order, and the first match picks index 1 to 5. Any
                    ' other text is shown as free text in TxtOther1.
                    If splitdrug1(0).Contains("Methadone") = True Then
                        CmboDrug1.SelectedIndex = 1
                        CmboDrug1.BackColor = Color.LightYellow
                    ElseIf splitdrug1(0).Contains("Dihydrocodeine") = True Then
                        CmboDrug1.SelectedIndex = 2
                        CmboDrug1.BackColor = Color.LightYellow
                    ElseIf splitdrug1(0).Contains("Diazepam") = True Then
                        CmboDrug1.SelectedIndex = 3
                        CmboDrug1.BackColor = Color.LightYellow
                    ElseIf splitdrug1(0).Contains("Suboxone") = True Then
                        CmboDrug1.SelectedIndex = 4
                        CmboDrug1.BackColor = Color.LightYellow
                    ElseIf splitdrug1(0).Contains("Naltrexone") = True Then
                        CmboDrug1.SelectedIndex = 5
                        CmboDrug1.BackColor = Color.LightYellow
                    Else
                        Dim other As String = ""
                        ' The first eight characters are dropped before the rest is shown. A first
                        ' part shorter than eight characters makes Remove throw, which ends the
                        ' whole Try.
                        other = splitdrug1(0).Remove(0, 8)
                        TxtOther1.Text = other : TxtOther1.BackColor = Color.LightYellow
                    End If
                    If splitdrug1.Length > 1 Then
                        If splitdrug1(1).Contains("Daily") = True Then
                            Dim nowt As String = ""
                            Dim L As Integer = 0 : L = splitdrug1(1).Length

                            ' The last six characters are cut off the dose part. Example: '30 mg
                            ' Daily' has length 11, and Remove(5, 6) leaves '30 mg'. A dose part
                            ' without 'Daily' leaves TxtDose1 unchanged.
                            nowt = splitdrug1(1).Remove(L - 6, 6)
                            TxtDose1.Text = nowt
                            TxtDose1.BackColor = Color.LightYellow

                        End If
                    End If


                    If splitdrug1.Length > 2 Then
                        ' The frequency is read only when the third part mentions 'Dispensed'. The
                        ' keyword Ifs are independent, so the last match in the order Daily, 3 x,
                        ' 2 x, Weekly, Fortn, Monthly sets ComboFreq1's index 1 to 6.
                        If splitdrug1(2).Contains("Dispensed") = True Then
                            If splitdrug1(2).Contains("Daily") = True Then
                                ComboFreq1.SelectedIndex = 1
                            End If
                            If splitdrug1(2).Contains("3 x") = True Then
                                ComboFreq1.SelectedIndex = 2
                            End If
                            If splitdrug1(2).Contains("2 x") = True Then
                                ComboFreq1.SelectedIndex = 3
                            End If
                            If splitdrug1(2).Contains("Weekly") = True Then
                                ComboFreq1.SelectedIndex = 4
                            End If
                            If splitdrug1(2).Contains("Fortn") = True Then
                                ComboFreq1.SelectedIndex = 5
                            End If
                            If splitdrug1(2).Contains("Monthly") = True Then
                                ComboFreq1.SelectedIndex = 6
                            End If

                            ComboFreq1.BackColor = Color.LightYellow
                        End If
                    End If
                End If

                ' drug2 is parsed by the same rules into the second set of controls.
                If drug2 <> "" Then
                    splitdrug2 = Split(drug2, ";")
                    If splitdrug2.Length > 0 Then
                        If splitdrug2(0).Contains("Started") = True Then
                            RcCStart2.ComboBox1.SelectedIndex = 1
                        End If

                        If splitdrug2(0).Contains("Adjusted") = True Then
                            RcCStart2.ComboBox1.SelectedIndex = 2
                        End If

                        If splitdrug2(0).Contains("Stopped") = True Then
                            RcCStart2.ComboBox1.SelectedIndex = 3
                        End If

                        If splitdrug2(0).Contains("Unchanged") = True Then
                            RcCStart2.ComboBox1.SelectedIndex = 4
                        End If
                        RcCStart2.ComboBox1.BackColor = Color.LightYellow

                        If splitdrug2(0).Contains("Methadone") = True Then
                            CmboDrug2.SelectedIndex = 1
                            CmboDrug2.BackColor = Color.LightYellow
                        ElseIf splitdrug2(0).Contains("Dihydrocodeine") = True Then
                            CmboDrug2.SelectedIndex = 2
                            CmboDrug2.BackColor = Color.LightYellow
                        ElseIf splitdrug2(0).Contains("Diazepam") = True Then
                            CmboDrug2.SelectedIndex = 3
                            CmboDrug2.BackColor = Color.LightYellow
                        ElseIf splitdrug2(0).Contains("Suboxone") = True Then
                            CmboDrug2.SelectedIndex = 4
                            CmboDrug2.BackColor = Color.LightYellow
                        ElseIf splitdrug2(0).Contains("Naltrexone") = True Then
                            CmboDrug2.SelectedIndex = 5
                            CmboDrug2.BackColor = Color.LightYellow
                        Else

                            Dim other As String = ""
                            other = splitdrug2(0).Remove(0, 8)
                            TxtOther2.Text = other : TxtOther2.BackColor = Color.LightYellow
                        End If
                        If splitdrug2.Length > 1 Then
                            If splitdrug2(1).Contains("Daily") = True Then
                                Dim nowt As String = ""
                                Dim L As Integer = 0 : L = splitdrug2(1).Length
                                nowt = splitdrug2(1).Remove(L - 6, 6)
                                TxtDose2.Text = nowt
                                TxtDose2.BackColor = Color.LightYellow
                            End If
                        End If

                        If splitdrug2.Length > 2 Then
                            If splitdrug2(2).Contains("Dispensed") = True Then
                                If splitdrug2(2).Contains("Daily") = True Then
                                    ComboFreq2.SelectedIndex = 1
                                End If
                                If splitdrug2(2).Contains("3 x") = True Then
                                    ComboFreq2.SelectedIndex = 2
                                End If
                                If splitdrug2(2).Contains("2 x") = True Then
                                    ComboFreq2.SelectedIndex = 3
                                End If
                                If splitdrug2(2).Contains("Weekly") = True Then
                                    ComboFreq2.SelectedIndex = 4
                                End If
                                If splitdrug2(2).Contains("Fortn") = True Then
                                    ComboFreq2.SelectedIndex = 5
                                End If
                                If splitdrug2(2).Contains("Monthly") = True Then
                                    ComboFreq2.SelectedIndex = 6
                                End If

                                ComboFreq2.BackColor = Color.LightYellow
                            End If
                        End If
                    End If
                End If
            End If
        Catch

        End Try

        'contracts
        Dim contract1, contract2 As String
        Try

            If Contract <> "" Then

                ' The first part loses a fixed lead of 23 characters when it starts with '- ' and
                ' 21 otherwise (two more for that two-character lead), and is then trimmed. A part
                ' too short for Substring or Remove throws, and the empty Catch leaves the
                ' contract fields unset from that point.
                splitcontract = Split(Contract, "&")
                If splitcontract.Length > 0 Then
                    contract1 = ""
                    If splitcontract(0).Substring(0, 2) = "- " Then
                        contract1 = splitcontract(0).Remove(0, 23)
                        contract1 = contract1.Trim
                    Else
                        contract1 = splitcontract(0).Remove(0, 21)
                        contract1 = contract1.Trim
                    End If

                    ' ClinicalSystem decides which control gets the text: the combo box for GPASS,
                    ' the text box for VISION. For any other value the contract is parsed but not
                    ' shown.
                    If ClinicalSystem = Systems.GPASS Then
                        CmboContract1.Text = contract1
                        CmboContract1.BackColor = Color.LightYellow
                    End If


                    If ClinicalSystem = Systems.VISION Then
                        TxtContract1.Text = contract1
                        TxtContract1.BackColor = Color.LightYellow
                    End If

                End If
                If splitcontract.Length > 1 Then
                    contract2 = ""
                    ' The second part only loses its first character before trimming; parts after
                    ' the second are ignored.
                    contract2 = splitcontract(1).Remove(0, 1)
                    contract2 = contract2.Trim

                    If ClinicalSystem = Systems.GPASS Then
                        CmboContract2.Text = contract2
                        CmboContract2.BackColor = Color.LightYellow
                    End If

                    If ClinicalSystem = Systems.VISION Then
                        TxtContract2.Text = contract2
                        TxtContract2.BackColor = Color.LightYellow
                    End If

                End If

            End If


        Catch
        End Try

        ' Slot 4 is the one the toxicology codes were passed to. Its second column is assigned
        ' straight to the date picker, outside any Try; today's date is used when it is empty.
        If GridArray3(4, 1) <> "" Then
            DateTimePicker2.Value = GridArray3(4, 1) : DateTimePicker2.BackColor = Color.LightYellow
        Else
            DateTimePicker2.Value = Today
        End If

        ' RCChecks runs at this point: after the record passes and the form fields are filled, and
        ' before the flags below are worked out.
        RCChecks()
        Dim ROW As DataRow
        'reset drug misuse hist
        FoundRows = ClinicalHistory.Select("readcode = '9k5..'", "startdate desc")
        Dim FoundOff() As DataRow
        FoundOff = ClinicalHistory.Select("readcode = '9k50.'", "startdate desc")

        ' Treatment counts as current when the newest 9k5.. start is on or after the newest 9k50.
        ' stop. The loop walks the starts newest first and stops at the first one before the last
        ' stop; FurthestOn keeps the oldest start seen until then. Example: starts on 5 May, 1 Mar
        ' and 1 Jan with a stop on 1 Apr give CurrentlyOn True and FurthestOn 5 May.
        CurrentlyOn = False
        Dim LastOn As Date
        Dim LastOff As Date
        Dim FurthestOn As Date

        If FoundOff.Length > 0 Then
            ' Only the newest stop record is read. With no stop record, or a null date on it,
            ' LastOff keeps its default and every start is counted.
            If IsDBNull(FoundOff(0).Item("startdate")) = False Then LastOff = FoundOff(0).Item("startdate")

        End If


        For Each ROW In FoundRows
            ' Rows with a null start date are skipped rather than treated as placeholders.
            If IsDBNull(ROW.Item("startdate")) = True Then Continue For
            LastOn = ROW.Item("startdate")
            If LastOn < LastOff Then Exit For
            CurrentlyOn = True
            If LastOn < FurthestOn Or FurthestOn = #12:00:00 AM# Then FurthestOn = LastOn

        Next
        ' A PCR negative later than the latest PCR positive sets PCRChanged and appends the
        ' earlier positive date to slot 25's text. Both dates must differ from the 1 Jan 1800
        ' placeholder.
        If PCRNegDate <> #1/1/1800# And PCRPosDate <> #1/1/1800# Then
            If PCRNegDate > PCRPosDate Then
                PCRChanged = True
                GridArray3(25, 2) = GridArray3(25, 2) & " (Previously PCR positive " & PCRPosDate & ")"
            End If
        End If

        ' Injecting status comes from the codes in slot 7's fourth column: 13cJ. or 13c2. set
        ' NotInj, and 13c0. sets Injecting. An empty slot 7 text sets Unknown.
        If GridArray3(7, 2) <> "" Then

            If GridArray3(7, 3).Contains("13cJ.") = True Or GridArray3(7, 3).Contains("13c2.") = True Then
                NotInj = True
            End If
            If GridArray3(7, 3).Contains("13c0.") = True Then
                Injecting = True
            End If

        Else
            Unknown = True
        End If

        ' BBV referral status (slot 12) is cleared unless the BBV review (slot 11) had text. Slot
        ' 11's text is then always cleared, so this test has to come before that line.
        If GridArray3(11, 2) = "" Then
            GridArray3(12, 1) = "" : GridArray3(12, 2) = ""
        End If
        GridArray3(11, 2) = ""

        'superv meth not required
        If GridArray3(17, 1) <> "" Then
            ' 8I6.. among slot 17's codes sets MethNotReq, which greys row 17 of HistGridX below.
            If GridArray3(17, 3).Contains("8I6..") = True Then
                MethNotReq = True
            End If
        End If
        If GridArray3(20, 1) <> "" Then
            ' A 13IX. record replaces slot 20's text with a fixed sentence and sets Dependents,
            ' which turns row 20's last cell red below.
            If GridArray3(20, 3).Contains("13IX.") = True Then
                GridArray3(20, 2) = "Child / children lives with patient"
                Dependents = True
            End If
        End If
        If GridArray3(23, 2) <> "" Then
            ' A 43X3. record in slot 23 chooses the next Hep C test. It is antigen when no PCR
            ' date is recorded or the last PCR predates the latest positive antibody, and PCR
            ' otherwise. Example: antibody positive on 1 Jun 2022 with the last PCR on 1 Jan 2022
            ' gives DoAntig; a PCR on 1 Jul 2022 would give DoPCR.
            If GridArray3(23, 3).Contains("43X3.") = True Then
                If LastPCRDate <> #1/1/1800# Then
                    If LastPCRDate < AntibodyPosDate Then
                        DoAntig = True
                    Else : DoPCR = True
                    End If
                Else : DoAntig = True
                End If
            End If
        End If

        ' An antigen status text containing 'neg' after lower-casing also calls for a PCR.
        If GridArray3(24, 2) <> "" And GridArray3(24, 2).ToLower.Contains("neg") Then DoPCR = True
        If GridArray3(26, 1) <> "" Then ChronicHepB = True

        ' The green ticks are set only while treatment is current. Each tests whether its slot's
        ' date column is filled, with slot 26 going through ChronicHepB. The up-to-date tick also
        ' needs 68N1. among slot 27's codes.
        If CurrentlyOn = True Then
            If ChronicHepB = True Then
                RCChronicHepB.LblStatus.Image = My.Resources.Resources.green_tick__3_
            End If
            If GridArray3(33, 1) <> "" Then
                RCNotReg.LblStatus.Image = My.Resources.Resources.green_tick__3_

            End If

            If GridArray3(35, 1) <> "" Then
                RCMedReview.LblStatus.Image = My.Resources.Resources.green_tick__3_

            End If

            If GridArray3(36, 1) <> "" Then
                RCECG.LblStatus.Image = My.Resources.Resources.green_tick__3_

            End If

            If GridArray3(37, 1) <> "" Then
                RCBBVPrevention.LblStatus.Image = My.Resources.Resources.green_tick__3_

            End If

            If GridArray3(27, 1) <> "" Then
                If GridArray3(27, 3).Contains("68N1.") = True Then
                    RCUpToDate.LblStatus.Image = My.Resources.Resources.green_tick__3_
                End If
            End If


        End If


        ' Slot 10 becomes a note row. With a chronic record and no PCR change, it quotes slot 34's
        ' text and date; after a PCR change, it gives the earlier positive date. Without Chronic,
        ' the no-record message is used even if PCRChanged was set.
        If Chronic = True Then
            If PCRChanged = False Then

                GridArray3(10, 1) = "Note:" : GridArray3(10, 2) = GridArray3(34, 2) & " recorded on " & GridArray3(34, 1)
            Else : GridArray3(10, 1) = "Note:" : GridArray3(10, 2) = "Previously PCR positive (" & PCRPosDate & "), most recent result PCR negative"
            End If
        Else : GridArray3(10, 1) = "Note:" : GridArray3(10, 2) = "No record of HIV OR chronic infection"
        End If


        If GridArray3(27, 2) <> "" Then
            ' String.Contains is case-sensitive, so only a lower-case 'combined' in slot 27's text
            ' sets CombinedImm.
            If GridArray3(27, 2).Contains("combined") = True Then
                CombinedImm = True
            End If
        End If
        If GridArray3(27, 3) <> "" Then
            ' 8I3q. among slot 27's codes sets HepADeclind, and 8I3r. among slot 5's codes sets
            ' HepBDeclind.
            If GridArray3(27, 3).Contains("8I3q.") = True Then
                HepADeclind = True
            End If
        End If
        If GridArray3(5, 3) <> "" Then
            If GridArray3(5, 3).Contains("8I3r.") = True Then
                HepBDeclind = True
            End If
        End If


        ' Thirty rows are added on every call. The fill below writes to rows 0 to 29, which are
        ' these rows only when HistGridX started empty.
        For X = 0 To 29
            HistGridX.Rows.Add()
        Next


        For X = 0 To 29
            ' Columns 0 to 2 of each slot go into cells 1 to 3, so slot X shows on row X; cell 0
            ' gets no value.
            HistGridX.CurrentCell = HistGridX.Rows(X).Cells(1) : HistGridX.CurrentCell.Value = GridArray3(X, 0)
            HistGridX.CurrentCell = HistGridX.Rows(X).Cells(2) : HistGridX.CurrentCell.Value = GridArray3(X, 1)
            HistGridX.CurrentCell = HistGridX.Rows(X).Cells(3) : HistGridX.CurrentCell.Value = GridArray3(X, 2)

            'shade in mandatory items
            HistGridX.CurrentCell = HistGridX.Rows(1).Cells(0) : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            ' The styling uses fixed row numbers rather than X, so every pass applies the same
            ' styles. Rows 1, 6, 10 and 13 are shaded with blue label text; row 10 also has blue
            ' text in all its cells and its note centred.
            HistGridX.CurrentCell = HistGridX.Rows(1).Cells(1) : HistGridX.CurrentCell.Style.ForeColor = Color.Blue : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            HistGridX.CurrentCell = HistGridX.Rows(1).Cells(2) : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            HistGridX.CurrentCell = HistGridX.Rows(1).Cells(3) : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue

            HistGridX.CurrentCell = HistGridX.Rows(6).Cells(0) : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            HistGridX.CurrentCell = HistGridX.Rows(6).Cells(1) : HistGridX.CurrentCell.Style.ForeColor = Color.Blue : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            HistGridX.CurrentCell = HistGridX.Rows(6).Cells(2) : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            HistGridX.CurrentCell = HistGridX.Rows(6).Cells(3) : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            'Misc
            HistGridX.CurrentCell = HistGridX.Rows(10).Cells(0) : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            HistGridX.CurrentCell = HistGridX.Rows(10).Cells(1) : HistGridX.CurrentCell.Style.ForeColor = Color.Blue : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            HistGridX.CurrentCell = HistGridX.Rows(10).Cells(2) : HistGridX.CurrentCell.Style.ForeColor = Color.Blue : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue : HistGridX.CurrentCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            HistGridX.CurrentCell = HistGridX.Rows(10).Cells(3) : HistGridX.CurrentCell.Style.ForeColor = Color.Blue : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            'ncsp
            HistGridX.CurrentCell = HistGridX.Rows(13).Cells(0) : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            HistGridX.CurrentCell = HistGridX.Rows(13).Cells(1) : HistGridX.CurrentCell.Style.ForeColor = Color.Blue : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            HistGridX.CurrentCell = HistGridX.Rows(13).Cells(2) : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue
            HistGridX.CurrentCell = HistGridX.Rows(13).Cells(3) : HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue

            ' Rows 11 and 12 (BBV review and referral status) are greyed when there is no chronic
            ' record or the PCR result changed. Row 9 (Hep C testing) is greyed only for a chronic
            ' record with no PCR change.
            If Chronic = False Or PCRChanged = True Then
                HistGridX.CurrentCell = HistGridX.Rows(11).Cells(1) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                HistGridX.CurrentCell = HistGridX.Rows(11).Cells(2) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                HistGridX.CurrentCell = HistGridX.Rows(11).Cells(3) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                HistGridX.CurrentCell = HistGridX.Rows(12).Cells(1) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                HistGridX.CurrentCell = HistGridX.Rows(12).Cells(2) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                HistGridX.CurrentCell = HistGridX.Rows(12).Cells(3) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
            End If

            If Chronic = True Then
                If PCRChanged = False Then
                    HistGridX.CurrentCell = HistGridX.Rows(9).Cells(1) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                    HistGridX.CurrentCell = HistGridX.Rows(9).Cells(2) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                    HistGridX.CurrentCell = HistGridX.Rows(9).Cells(3) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                End If

            End If
            If MethNotReq = True Then
                HistGridX.CurrentCell = HistGridX.Rows(17).Cells(1) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                HistGridX.CurrentCell = HistGridX.Rows(17).Cells(2) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                HistGridX.CurrentCell = HistGridX.Rows(17).Cells(3) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
            End If
            ' Rows 24 (antigen) and 25 (PCR) keep their normal colour only for the test chosen
            ' above; a record that chose neither leaves both greyed.
            If DoAntig = False Then
                HistGridX.CurrentCell = HistGridX.Rows(24).Cells(1) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                HistGridX.CurrentCell = HistGridX.Rows(24).Cells(2) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                HistGridX.CurrentCell = HistGridX.Rows(24).Cells(3) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
            End If
            If DoPCR = False Then
                HistGridX.CurrentCell = HistGridX.Rows(25).Cells(1) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                HistGridX.CurrentCell = HistGridX.Rows(25).Cells(2) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
                HistGridX.CurrentCell = HistGridX.Rows(25).Cells(3) : HistGridX.CurrentCell.Style.ForeColor = Color.Gray
            End If
            If Dependents = True Then
                HistGridX.CurrentCell = HistGridX.Rows(20).Cells(3) : HistGridX.CurrentCell.Style.ForeColor = Color.Red
            End If

        Next

        ' Histgrid is sorted descending on its first column once both passes have added their
        ' rows, so entries from both tables end up interleaved by the start date each Rows.Add put
        ' there.
        Histgrid.Sort(Histgrid.Columns(0), System.ComponentModel.ListSortDirection.Descending)

    End Sub 'End Show history

    ''' <summary>
    ''' Name is taken as Object and indexed late-bound, so the array is passed through untyped. It
    ''' is called from both record passes, and the clinical pass runs first, so its 8B3U. entries
    ''' take the earlier rows. Each pass adds its rows newest first.
    ''' </summary>
    Private Sub PopHist(ByRef Name As Object, ByVal rcdate As Date, ByVal rcdescription As String, ByVal rccomments As String)
        Dim I As Integer
        For I = 0 To 20
            ' A row with no date counts as free. Entries go into the first of 21 rows, and when
            ' all are taken the entry is dropped. Name must be a two-dimensional array with at
            ' least 21 rows and 3 columns.
            If Name(I, 0) = "" Then
                Name(I, 0) = rcdate
                Name(I, 1) = rcdescription
                Name(I, 2) = rccomments
                Exit For
            End If
        Next I

    End Sub


End Class 'End of Main Class
