Imports System.Data.SqlClient
Imports NewGpass
Imports RenneRio
Partial Public Class Diabetes
    Inherits FrmBlank

    ''' <summary>
    ''' Sorts the coded history from Main.ClinicalHistory into themed lists, charts and the summary
    ''' grid, adds ACE and statin prescriptions from Main.PrescribingHistory, then derives the flags
    ''' that grey out or highlight summary rows. Rows are added to Histgrid and HistGridX without
    ''' clearing, so each call appends.
    ''' </summary>
    Private Sub Show_History()
        ' Counter indexes the clinical rows here and is reused later as the row index for both
        ' HistGridX loops. Those loops run only from 0 to 24, so they stay far inside the Short
        ' range that limits this first loop.
        Dim Counter As Short
        ' Only rows admitted by this filter reach the loop. A code tested in any branch below has
        ' no effect unless it is listed here or matches one of the LIKE prefixes. Sorting by
        ' startdate desc hands entries over newest first, which is the order the history lists,
        ' the charts and PopArray3 receive them.
        Dim Records() As DataRow = Main.ClinicalHistory.Select("readcode in('8Hj0.','R1103', 'R110.', 'R1100', '46N1.', 'C10EK', 'C10FL', 'K190X', 'Kyu5G', 'K08yA', 'C10EL', 'C10FM','3128.', '3129.', '312E.', '312F.', '312G.', '58C1.', '68A7.', '2BB', '68A8.', '68AD.', '8HBD.', '8HBG.', '9N1v.', '9N2e.', '8I6F.', '8I3X.', '9N2U.', '9N2V.', '9N2f.', '9NNC.', '9OLD.', '9m0A.','1D1B.','1ABJ.','229..','22A..','22N0.','2469.','246A.','8BL0.','8I3Y.','137R.','137S.','1371.','1381.','1382.','1383.','1384.','1385.','6896.','8CA41','8CA40','6798.','6792.','8CAL.','24EB.','24EA.','24FB.','24FA.','29BB.','29B9.','29BC.','29BA.','46W..','46TD.','46TC.','46N1.','46N4.','8B6B.', '8I28.', '8I3D.', '8I64.', '8I74.', 'U60C4', '14LM.', 'ZV14D', 'TJC77', 'TJC78', 'TJC79','8B6E.', '8I2H.', '8I3P.', '8I6C.', '8I75.', 'U60CB', '14LN.', 'ZV14E','44TB.','8BL2.','44J3.','451F.','451E.','8I63.','8I27.','8I3C.','U60CA','8I76.','8BL1.','44OE.','44P..','44PK.','44PH.','44PJ.','44P5.','414..','66AR.','8B3V.','8B3S.','6719.','9h41.','9h42.','677A.','E2273','1D711','68A7.', '68A8.','65E20', '65ED0', '65ED.', '65E..', '14LJ.', 'U60K4', '8I2F.', '9OX5.','8I2F0', '9OX51', 'ZV14F', '68NE.', '8I6D0','G20..','G30z.','792..','G3z..','G64z.','G61..','G66..','G73z.','K050.','M271.','G73z.','7L062','7NB31','7L064','7L07.','7L08.','7L062','7L064','7L07.','7NB32','F490z','F420.','F421.','F4202', '44lD.', '44P..', '42c..')or readcode like 'C10%'or readcode like '9i%'or readcode like'9S%'or readcode like'66A%'or readcode like '22K%'or readcode like '4671%' or readcode like '42W%' or readcode like '467%' or readcode like '136%' or readcode like '2BB%' or readcode like '2G4%' or readcode like '2G5%'", "startdate desc")
        ' Prescription is only created after the clinical loop has finished. It then serves every
        ' BNF chapter 2 row in turn, in the same way that rhistory serves the clinical rows.
        Dim Prescription As PrescribingEvent
        ' Rcount is an Integer, so the prescription loop converts its upper bound without the
        ' Short limit that applies to Counter in the clinical loop.
        Dim Rcount As Integer
        ' One ReadCodeEvent instance is created before the loop and refilled on each pass.
        ' PopHist, PopArray3 and the chart calls are handed its field values as arguments for the
        ' current row.
        Dim rhistory As New RenneRio.ReadCodeEvent
        ' GetUpperBound is -1 for an empty result, so the loop is skipped. Counter is Short, so
        ' the conversion throws an OverflowException if more than 32,768 rows match.
        For Counter = 0 To CType(Records.GetUpperBound(0), Short)
            ' rhistory is one object reused for every row, so each field is reset before reading.
            ' Without this, a null column would keep the previous row's value.
            rhistory.StartDate = #1/1/1800#
            ' DateRecorded is reset along with StartDate because the pre-1900 fallback copies it
            ' into StartDate. A value left over from the previous row would otherwise date this
            ' one.
            rhistory.DateRecorded = #1/1/1800#
            rhistory.ReadCode = ""
            rhistory.ReadCodeDescription = ""
            rhistory.ReadCodeMeaningExtension = ""
            rhistory.Value = 0
            ' Each column is fetched by name, so ClinicalHistory must carry StartDate,
            ' DateRecorded, ReadCode, ReadCodeDescription and ReadCodeMeaningExtension, or the
            ' DataRow indexer throws. The Short counter is widened to Integer before it indexes
            ' the array.
            If Not IsDBNull(Records(CType(Counter, Integer))("StartDate")) Then rhistory.StartDate = CType(Records(CType(Counter, Integer))("StartDate"), Date)
            ' DateRecorded must be read before the pre-1900 check further down, because that check
            ' copies it into StartDate. A row with a null StartDate is therefore listed under the
            ' date it was recorded.
            If Not IsDBNull(Records(CType(Counter, Integer))("DateRecorded")) Then rhistory.DateRecorded = CType(Records(CType(Counter, Integer))("DateRecorded"), Date)
            ' The tests below compare at most the first five characters, so a longer code is
            ' classified by its first five. For example, a value of "C10EK1" is compared as
            ' "C10EK" and lands in the C10 and urine branches.
            If Not IsDBNull(Records(CType(Counter, Integer))("ReadCode")) Then rhistory.ReadCode = CType(Records(CType(Counter, Integer))("ReadCode"), String)
            ' The description is the text shown for coded states in the themed lists and in
            ' Histgrid. It is also the value handed to most summary rows that record a state
            ' rather than a reading.
            If Not IsDBNull(Records(CType(Counter, Integer))("ReadCodeDescription")) Then rhistory.ReadCodeDescription = CType(Records(CType(Counter, Integer))("ReadCodeDescription"), String)
            ' The meaning extension carries the text of a measurement. It is what the BP, HbA1c
            ' and cholesterol charts receive, and it is the value passed to the measurement
            ' summary rows such as BMI, systolic and eGFR.
            If Not IsDBNull(Records(CType(Counter, Integer))("ReadCodeMeaningExtension")) Then rhistory.ReadCodeMeaningExtension = CType(Records(CType(Counter, Integer))("ReadCodeMeaningExtension"), String)
            ' A start date before 1900, including the 1800 default left by a null StartDate, falls
            ' back to DateRecorded. If both are null, the entry keeps 1/1/1800.
            If rhistory.StartDate < #1/1/1900# Then rhistory.StartDate = rhistory.DateRecorded
            ' Every branch below calls Substring(0, 5), which throws on a code shorter than five
            ' characters. "ZZZZZ" keeps those calls in range and matches none of the branches.
            If rhistory.ReadCode.Length < 5 Then rhistory.ReadCode = "ZZZZZ"
            ' The branches are separate If blocks rather than ElseIf, so one code can land in
            ' several lists and add several Histgrid rows. For example, "C10EK" is added here
            ' under the C10 prefix and again in the urine branch.
            If rhistory.ReadCode.Substring(0, 3) = "C10" Then
                ' Every Histgrid.Rows.Add in this loop passes date, description and meaning
                ' extension in that order. Every PopHist call passes the target list followed by
                ' the same three values, so a new branch should keep this shape.
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(DiagnosisHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            'Locus of care 
            If rhistory.ReadCode.Substring(0, 5) = "66AP." Or rhistory.ReadCode.Substring(0, 5) = "66AQ." Then
                ' 66AP. and 66AQ. are not in the explicit filter list; they reach the loop through
                ' the '66A%' prefix. They are filed with the diagnosis entries and also fill
                ' summary row 3.
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(DiagnosisHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' Management (general, specialism, provision of leaflets/ reading materials/ information) 
            If rhistory.ReadCode.Substring(0, 5) = "66A3." Or rhistory.ReadCode.Substring(0, 5) = "66A4." Or rhistory.ReadCode.Substring(0, 5) = "66A5." Or rhistory.ReadCode.Substring(0, 5) = "66AV." Or rhistory.ReadCode.Substring(0, 5) = "66As." Then
                ' These management codes also arrive through the '66A%' prefix and go to
                ' DiagnosisHist. The same five codes fill summary row 4 through a single PopArray3
                ' call.
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(DiagnosisHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            'Ethnicity
            If rhistory.ReadCode.Substring(0, 2) = "9i" Or rhistory.ReadCode.Substring(0, 2) = "9S" Then
                ' The test uses two-character prefixes, so any code starting 9i or 9S that the
                ' filter admits lands here whatever its remaining characters. The same two
                ' patterns fill summary row 2.
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(DiagnosisHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            'Height
            If rhistory.ReadCode.Substring(0, 5) = "229.." Or rhistory.ReadCode.Substring(0, 5) = "22A.." Or rhistory.ReadCode.Substring(0, 3) = "22K" Or rhistory.ReadCode.Substring(0, 5) = "22N0." Then
                ' 229.., 22A.. and 22N0. are named in the filter list, while every 22K code
                ' arrives through the '22K%' prefix. All of them go to ObsHist, which also
                ' receives the blood pressure entries.
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(ObsHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                'weight
                'waist
                'BMI
            End If
            ' BP
            If rhistory.ReadCode.Substring(0, 5) = "2469." Or rhistory.ReadCode.Substring(0, 5) = "246A." Or rhistory.ReadCode.Substring(0, 5) = "8BL0." Or rhistory.ReadCode.Substring(0, 5) = "8I3Y." Then
                ' 8BL0. and 8I3Y. share this branch with the two reading codes, so they appear in
                ' ObsHist and Histgrid. Only the reading codes are charted; the other two fill
                ' summary rows 28 and 29 instead.
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(ObsHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                ' Systolic and diastolic readings are separate coded entries, so each goes to the
                ' chart as its own series, "S" or "D", with the reading taken from the meaning
                ' extension text.
                If rhistory.ReadCode.Substring(0, 5) = "2469." Then addToBPchart(rhistory.ReadCodeMeaningExtension, rhistory.StartDate, "S")
                ' The chart call receives the raw meaning extension text and the start date. A
                ' reading whose extension column was null is therefore passed as an empty string,
                ' the reset default.
                If rhistory.ReadCode.Substring(0, 5) = "246A." Then addToBPchart(rhistory.ReadCodeMeaningExtension, rhistory.StartDate, "D")
            End If
            'Smoking
            'Smoking cessation
            'Alcohol consumption
            If rhistory.ReadCode.Substring(0, 3) = "137" Then
                ' The test uses the three-character prefix 137, but the filter has no '137%'
                ' pattern. Only 137R., 137S. and 1371. from the explicit list can reach this
                ' branch and summary row 5.
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(LifestyleHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' 1381. to 1385. are each named in the filter list and go to LifestyleHist. None of
            ' them is passed to any PopArray3 call.
            If rhistory.ReadCode.Substring(0, 5) = "1381." Or rhistory.ReadCode.Substring(0, 5) = "1382." Or rhistory.ReadCode.Substring(0, 5) = "1383." Or rhistory.ReadCode.Substring(0, 5) = "1384." Or rhistory.ReadCode.Substring(0, 5) = "1385." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(LifestyleHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' Every 136 code comes in through the '136%' prefix. 6896. shares this branch, so it
            ' is listed among the lifestyle entries, and it separately fills summary row 30.
            If rhistory.ReadCode.Substring(0, 3) = "136" Or rhistory.ReadCode.Substring(0, 5) = "6896." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(LifestyleHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' The three 66At codes match the '66A%' prefix rather than the explicit list; the rest
            ' are named there. Of this group, only 8CAL. feeds a summary row, row 6, and it passes
            ' its meaning extension.
            If rhistory.ReadCode.Substring(0, 5) = "8CA41" Or rhistory.ReadCode.Substring(0, 5) = "8CA40" Or rhistory.ReadCode.Substring(0, 5) = "6798." Or rhistory.ReadCode.Substring(0, 5) = "6792." Or rhistory.ReadCode.Substring(0, 5) = "8CAL." Or rhistory.ReadCode.Substring(0, 5) = "66At." Or rhistory.ReadCode.Substring(0, 5) = "66At0" Or rhistory.ReadCode.Substring(0, 5) = "66At1" Or rhistory.ReadCode.Substring(0, 5) = "8Hj0." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(LifestyleHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If

            ' Pulse codes for both feet share FootHist. The split into left (24FB., 24FA.) and
            ' right (24EB., 24EA.) exists only in summary rows 8 and 9.
            If rhistory.ReadCode.Substring(0, 5) = "24EB." Or rhistory.ReadCode.Substring(0, 5) = "24EA." Or rhistory.ReadCode.Substring(0, 5) = "24FB." Or rhistory.ReadCode.Substring(0, 5) = "24FA." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(FootHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If

            ' Sensation codes for both feet also share FootHist. 29BC. and 29BA. feed the left
            ' sensation row 10, and 29BB. and 29B9. feed the right row 11.
            If rhistory.ReadCode.Substring(0, 5) = "29BB." Or rhistory.ReadCode.Substring(0, 5) = "29B9." Or rhistory.ReadCode.Substring(0, 5) = "29BC." Or rhistory.ReadCode.Substring(0, 5) = "29BA." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(FootHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If

            ' 2G5E. to 2G5H. and 2G5e. are the right-foot risk codes and 2G5I. to 2G5L. and 2G5d.
            ' the left, matching summary rows 13 and 12.
            If rhistory.ReadCode.Substring(0, 5) = "2G5E." Or rhistory.ReadCode.Substring(0, 5) = "2G5F." Or rhistory.ReadCode.Substring(0, 5) = "2G5G." Or rhistory.ReadCode.Substring(0, 5) = "2G5H." Or rhistory.ReadCode.Substring(0, 5) = "2G5e." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(FootHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            If rhistory.ReadCode.Substring(0, 5) = "2G5I." Or rhistory.ReadCode.Substring(0, 5) = "2G5J." Or rhistory.ReadCode.Substring(0, 5) = "2G5K." Or rhistory.ReadCode.Substring(0, 5) = "2G5L." Or rhistory.ReadCode.Substring(0, 5) = "2G5d." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(FootHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If

            ' All these codes are named in the filter list and go to UrineHist. The R110, C10E,
            ' C10F and K codes and 46N1. also fill summary row 21. 46TC., 46TD. and 44lD. fill row
            ' 20, 44lD. also fills row 41, and 46W.. fills row 34.
            If rhistory.ReadCode.Substring(0, 5) = "46W.." Or rhistory.ReadCode.Substring(0, 5) = "46TC." Or _
               rhistory.ReadCode.Substring(0, 5) = "46N1." Or rhistory.ReadCode.Substring(0, 5) = "R1103" Or _
               rhistory.ReadCode.Substring(0, 5) = "R110." Or rhistory.ReadCode.Substring(0, 5) = "C10EK" Or _
               rhistory.ReadCode.Substring(0, 5) = "C10FL" Or rhistory.ReadCode.Substring(0, 5) = "K190X" Or _
               rhistory.ReadCode.Substring(0, 5) = "Kyu5G" Or rhistory.ReadCode.Substring(0, 5) = "K08yA" Or _
               rhistory.ReadCode.Substring(0, 5) = "C10EL" Or _
               rhistory.ReadCode.Substring(0, 5) = "C10FM" Or rhistory.ReadCode.Substring(0, 5) = "R1100" Or _
               rhistory.ReadCode.Substring(0, 5) = "44lD." Or rhistory.ReadCode.Substring(0, 5) = "46TD." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(UrineHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' The filter admits every 467 code through '467%', but only the seven listed here
            ' reach UrineHist. Any other 467 code, such as 4677., passes the filter and lands in
            ' no list. Of these seven, only 4674. to 4676. and 4678. fill summary row 25.
            If rhistory.ReadCode.Substring(0, 5) = "4671." Or rhistory.ReadCode.Substring(0, 5) = "4672." Or rhistory.ReadCode.Substring(0, 5) = "4673." Or rhistory.ReadCode.Substring(0, 5) = "4674." Or rhistory.ReadCode.Substring(0, 5) = "4675." Or rhistory.ReadCode.Substring(0, 5) = "4676." Or rhistory.ReadCode.Substring(0, 5) = "4678." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(UrineHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' ACE inhibitor codes go to ACEHist. 8I64. is filed here, but it is not among the
            ' codes passed for summary row 22, so it never sets that row.
            If rhistory.ReadCode.Substring(0, 5) = "8B6B." Or rhistory.ReadCode.Substring(0, 5) = "8I28." Or rhistory.ReadCode.Substring(0, 5) = "8I3D." Or rhistory.ReadCode.Substring(0, 5) = "8I64." Or rhistory.ReadCode.Substring(0, 5) = "8I74." Or rhistory.ReadCode.Substring(0, 5) = "U60C4" Or rhistory.ReadCode.Substring(0, 5) = "14LM." Or rhistory.ReadCode.Substring(0, 5) = "ZV14D" Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(ACEHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' TJC77 to TJC79 are named in the filter list. They also fill summary row 22 through
            ' its second PopArray3 call, which shares the row number with the first.
            If rhistory.ReadCode.Substring(0, 5) = "TJC77" Or rhistory.ReadCode.Substring(0, 5) = "TJC78" Or rhistory.ReadCode.Substring(0, 5) = "TJC79" Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(ACEHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If

            ' Angiotensin II codes go to the same ACEHist list as the ACE inhibitor codes, so only
            ' summary rows 22 and 23 tell the two apart. 8I6C. is filed here but is not passed for
            ' row 23.
            If rhistory.ReadCode.Substring(0, 5) = "8B6E." Or rhistory.ReadCode.Substring(0, 5) = "8I6C." Or rhistory.ReadCode.Substring(0, 5) = "8I2H." Or rhistory.ReadCode.Substring(0, 5) = "8I3P." Or rhistory.ReadCode.Substring(0, 5) = "U60CB" Or rhistory.ReadCode.Substring(0, 5) = "8I75." Or rhistory.ReadCode.Substring(0, 5) = "14LN." Or rhistory.ReadCode.Substring(0, 5) = "ZV14E" Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(ACEHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' 42W codes arrive through '42W%', and 42c.. and the others through the explicit list.
            ' 44TB. fills the HbA1c row 17 like the 42W codes. 8BL2. fills row 32, 44J3. row 31,
            ' and 451F. and 451E. row 19.
            If rhistory.ReadCode.Substring(0, 5) = "44TB." Or rhistory.ReadCode.Substring(0, 5) = "8BL2." Or rhistory.ReadCode.Substring(0, 5) = "44J3." Or rhistory.ReadCode.Substring(0, 5) = "451F." Or rhistory.ReadCode.Substring(0, 5) = "451E." Or rhistory.ReadCode.Substring(0, 3) = "42W" Or rhistory.ReadCode.Substring(0, 3) = "42c" Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(BloodHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                ' Only 42W5. values are charted. The HbA1c chart therefore holds readings from the
                ' one code that later gets the mmol/mol suffix, while the other HbA1c codes appear
                ' only in the lists and row 17.
                If rhistory.ReadCode.Substring(0, 5) = "42W5." Then
                    addToHbA1cchart(rhistory.ReadCodeMeaningExtension, rhistory.StartDate)
                End If
            End If
            ' Statin status codes share BloodHist with the cholesterol codes. The statin codes
            ' also fill summary row 33, and 44P5. fills the Serum HDL row 40.
            If rhistory.ReadCode.Substring(0, 5) = "8I63." Or rhistory.ReadCode.Substring(0, 5) = "8I27." Or rhistory.ReadCode.Substring(0, 5) = "8I3C." Or rhistory.ReadCode.Substring(0, 5) = "U60CA" Or rhistory.ReadCode.Substring(0, 5) = "44PJ." Or rhistory.ReadCode.Substring(0, 5) = "8I76." Or rhistory.ReadCode.Substring(0, 5) = "8BL1." Or rhistory.ReadCode.Substring(0, 5) = "44PH." Or rhistory.ReadCode.Substring(0, 5) = "44P5." Or rhistory.ReadCode.Substring(0, 5) = "44P.." Or rhistory.ReadCode.Substring(0, 5) = "44PK." Or rhistory.ReadCode.Substring(0, 5) = "44OE." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(BloodHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                ' These five codes are the Total Cholesterol row's codes. HDL (44P5.) and the
                ' statin codes in this block go to BloodHist but not to the chart.
                If rhistory.ReadCode.Substring(0, 5) = "44PH." Or rhistory.ReadCode.Substring(0, 5) = "44PJ." Or rhistory.ReadCode.Substring(0, 5) = "44PK." Or rhistory.ReadCode.Substring(0, 5) = "44OE." Or rhistory.ReadCode.Substring(0, 5) = "44P.." Then
                    'load the chart
                    addToCholchart(rhistory.ReadCodeMeaningExtension, rhistory.StartDate)

                End If
            End If

            ' 414.. is named in the filter list and goes to BloodHist. No PopArray3 call lists it.
            If rhistory.ReadCode.Substring(0, 5) = "414.." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(BloodHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' 66AR. arrives through '66A%' and also passes its meaning extension to summary row
            ' 24. 8B3V., 8B3S. and 6719. appear only in ManagementHist and Histgrid.
            If rhistory.ReadCode.Substring(0, 5) = "66AR." Or rhistory.ReadCode.Substring(0, 5) = "8B3V." Or rhistory.ReadCode.Substring(0, 5) = "8B3S." Or rhistory.ReadCode.Substring(0, 5) = "6719." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(ManagementHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' 9h41. and 9h42. are named in the filter list, and the same two codes fill the
            ' exception reporting row 37.
            If rhistory.ReadCode.Substring(0, 5) = "9h41." Or rhistory.ReadCode.Substring(0, 5) = "9h42." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(ExceptionHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' 66Av. reaches this branch through '66A%', and the other five are named in the filter
            ' list. No PopArray3 call lists any code of this group.
            If rhistory.ReadCode.Substring(0, 5) = "677A." Or rhistory.ReadCode.Substring(0, 5) = "E2273" Or rhistory.ReadCode.Substring(0, 5) = "1D711" Or rhistory.ReadCode.Substring(0, 5) = "1D1B." Or rhistory.ReadCode.Substring(0, 5) = "1ABJ." Or rhistory.ReadCode.Substring(0, 5) = "66Av." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(SexualHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            'retinopathy
            If rhistory.ReadCode.Substring(0, 5) = "68A7." Or rhistory.ReadCode.Substring(0, 5) = "68A8." Or rhistory.ReadCode.Substring(0, 5) = "9N2e." Or rhistory.ReadCode.Substring(0, 5) = "8I6F." Or rhistory.ReadCode.Substring(0, 5) = "3128." Or rhistory.ReadCode.Substring(0, 5) = "3129." Or rhistory.ReadCode.Substring(0, 5) = "312E." Or rhistory.ReadCode.Substring(0, 5) = "312F." Or rhistory.ReadCode.Substring(0, 5) = "312G." Or rhistory.ReadCode.Substring(0, 5) = "58C1." Or rhistory.ReadCode.Substring(0, 5) = "68AD." Or rhistory.ReadCode.Substring(0, 5) = "8HBD." Or rhistory.ReadCode.Substring(0, 5) = "8HBG." Or rhistory.ReadCode.Substring(0, 5) = "9N1v." Or rhistory.ReadCode.Substring(0, 5) = "9N2U." Or rhistory.ReadCode.Substring(0, 5) = "9N2V." Or rhistory.ReadCode.Substring(0, 5) = "9N2f." Or rhistory.ReadCode.Substring(0, 5) = "9NNC." Or rhistory.ReadCode.Substring(0, 5) = "9OLD." Or rhistory.ReadCode.Substring(0, 5) = "9m0A." Or rhistory.ReadCode.Substring(0, 5) = "8I3X." Or rhistory.ReadCode.Substring(0, 3) = "2BB" Then
                ' Every 2BB code enters through '2BB%' and is taken by the three-character test,
                ' while the remaining codes are named individually. The same set of codes, split
                ' over three calls, fills summary row 35.
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(RetinalHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' Flu vacc
            If rhistory.ReadCode.Substring(0, 5) = "65ED." Or rhistory.ReadCode.Substring(0, 5) = "65E.." Or rhistory.ReadCode.Substring(0, 5) = "14LJ." Or rhistory.ReadCode.Substring(0, 5) = "8I2F." Or rhistory.ReadCode.Substring(0, 5) = "9OX5." Or rhistory.ReadCode.Substring(0, 5) = "9OX51" Or rhistory.ReadCode.Substring(0, 5) = "8I2F0" Or rhistory.ReadCode.Substring(0, 5) = "65E20" Or rhistory.ReadCode.Substring(0, 5) = "65ED0" Or rhistory.ReadCode.Substring(0, 5) = "U60K4" Or rhistory.ReadCode.Substring(0, 5) = "ZV14F" Or rhistory.ReadCode.Substring(0, 5) = "68NE." Or rhistory.ReadCode.Substring(0, 5) = "8I6D0" Then
                ' The same flu codes, split over two PopArray3 calls, also fill summary row 36.
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(RetinalHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' Every code here goes to CardioHist, but only G20.., G30z., G3z.. and G66.. are
            ' passed for summary row 38. 792.., G64z., G61.. and G73z. appear only in the lists
            ' and Histgrid.
            If rhistory.ReadCode.Substring(0, 5) = "G20.." Or rhistory.ReadCode.Substring(0, 5) = "G30z." Or rhistory.ReadCode.Substring(0, 5) = "792.." Or rhistory.ReadCode.Substring(0, 5) = "G3z.." Or rhistory.ReadCode.Substring(0, 5) = "G64z." Or rhistory.ReadCode.Substring(0, 5) = "G61.." Or rhistory.ReadCode.Substring(0, 5) = "G66.." Or rhistory.ReadCode.Substring(0, 5) = "G73z." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(CardioHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' K050. is the only code that gets its own Histgrid row on the way into RenalHist.
            If rhistory.ReadCode.Substring(0, 5) = "K050." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(RenalHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' No Histgrid row is added here because R1103 and R1100 already added one in the urine
            ' branch; this only copies them into RenalHist.
            If rhistory.ReadCode.Substring(0, 5) = "R1103" Or rhistory.ReadCode.Substring(0, 5) = "R1100" Then
                PopHist(RenalHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' This group goes to FeetHist. 7L062, 7L064 and 7L07. also set Amputee in the check
            ' below, while M271. and 7L08. do not.
            If rhistory.ReadCode.Substring(0, 5) = "M271." Or rhistory.ReadCode.Substring(0, 5) = "7L062" Or rhistory.ReadCode.Substring(0, 5) = "7L064" Or rhistory.ReadCode.Substring(0, 5) = "7L07." Or rhistory.ReadCode.Substring(0, 5) = "7L08." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(FeetHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' G73z. already added its Histgrid row in the cardiovascular branch, so this only
            ' copies it into FeetHist.
            If rhistory.ReadCode.Substring(0, 5) = "G73z." Then
                PopHist(FeetHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If
            ' Any of these codes sets Amputee, which later replaces the foot examination rows 8 to
            ' 13 with "Not required". 2G42. to 2G47. reach here through the '2G4%' filter.
            If rhistory.ReadCode.Substring(0, 5) = "7L062" Or rhistory.ReadCode.Substring(0, 5) = "7L064" Or rhistory.ReadCode.Substring(0, 5) = "7L07." Or rhistory.ReadCode.Substring(0, 5) = "2G42." Or rhistory.ReadCode.Substring(0, 5) = "2G44." Or rhistory.ReadCode.Substring(0, 5) = "2G46." Or rhistory.ReadCode.Substring(0, 5) = "2G43." Or rhistory.ReadCode.Substring(0, 5) = "2G45." Or rhistory.ReadCode.Substring(0, 5) = "2G47." Then
                Amputee = True
            End If

            ' 2BBQ. and 2BBJ. also matched the 2BB retinal branch above. Each therefore adds two
            ' Histgrid rows and appears in both RetinalHist and EyesHist.
            If rhistory.ReadCode.Substring(0, 5) = "F490z" Or rhistory.ReadCode.Substring(0, 5) = "F420." Or rhistory.ReadCode.Substring(0, 5) = "F421." Or rhistory.ReadCode.Substring(0, 5) = "F4202" Or rhistory.ReadCode.Substring(0, 5) = "2BBQ." Or rhistory.ReadCode.Substring(0, 5) = "2BBJ." Then
                Histgrid.Rows.Add(rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
                PopHist(EyesHist, rhistory.StartDate, rhistory.ReadCodeDescription, rhistory.ReadCodeMeaningExtension)
            End If

            ' The first argument is the summary row. Each call takes at most eight codes, so rows
            ' needing more (2, 20, 21, 22, 35, 36) are filled by repeated calls with the same row
            ' number. Measurements pass the meaning extension as text, coded states pass the
            ' description, and row 7 passes both.
            PopArray3(1, rhistory.ReadCode, "Diagnosis (most recent)", rhistory.StartDate, rhistory.ReadCodeDescription, "C10", "", "", "", "", "", "", "")
            PopArray3(2, rhistory.ReadCode, "Ethnicity", rhistory.StartDate, rhistory.ReadCodeDescription, "9i", "", "", "", "", "", "", "")
            PopArray3(2, rhistory.ReadCode, "Ethnicity", rhistory.StartDate, rhistory.ReadCodeDescription, "9S", "", "", "", "", "", "", "")
            PopArray3(3, rhistory.ReadCode, "Locus of care", rhistory.StartDate, rhistory.ReadCodeDescription, "66AP.", "66AQ.", "", "", "", "", "", "")
            PopArray3(4, rhistory.ReadCode, "Current treatment", rhistory.StartDate, rhistory.ReadCodeDescription, "66A5.", "66AV.", "66A3.", "66A4.", "66As.", "", "", "")
            ' Row 5 receives the description of the smoking code. The smoking checks after the
            ' loop search that text for "Never" and "Ex".
            PopArray3(5, rhistory.ReadCode, "Smoking status", rhistory.StartDate, rhistory.ReadCodeDescription, "137", "", "", "", "", "", "", "")
            ' Row 6 receives the meaning extension of 8CAL., not its description. The smoking
            ' checks after the loop can then overwrite it with "Not required" or clear it.
            PopArray3(6, rhistory.ReadCode, "Smoking cessation advice", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "8CAL.", "", "", "", "", "", "", "")
            ' Row 7 joins the description and extension with a space. A description "D" with
            ' extension "3 units" gives "D 3 units", and an empty extension leaves a trailing
            ' space after the description.
            PopArray3(7, rhistory.ReadCode, "Alcohol consumption", rhistory.StartDate, rhistory.ReadCodeDescription & " " & rhistory.ReadCodeMeaningExtension, "136", "", "", "", "", "", "", "")
            PopArray3(8, rhistory.ReadCode, "Left foot pulses", rhistory.StartDate, rhistory.ReadCodeDescription, "24FB.", "24FA.", "", "", "", "", "", "")
            PopArray3(9, rhistory.ReadCode, "Right foot pulses", rhistory.StartDate, rhistory.ReadCodeDescription, "24EB.", "24EA.", "", "", "", "", "", "")
            PopArray3(10, rhistory.ReadCode, "Left foot sensation", rhistory.StartDate, rhistory.ReadCodeDescription, "29BC.", "29BA.", "", "", "", "", "", "")
            PopArray3(11, rhistory.ReadCode, "Right foot sensation", rhistory.StartDate, rhistory.ReadCodeDescription, "29BB.", "29B9.", "", "", "", "", "", "")
            PopArray3(12, rhistory.ReadCode, "Left foot risk category", rhistory.StartDate, rhistory.ReadCodeDescription, "2G5I.", "2G5J.", "2G5K.", "2G5L.", "2G5d.", "", "", "")
            PopArray3(13, rhistory.ReadCode, "Right foot risk category", rhistory.StartDate, rhistory.ReadCodeDescription, "2G5E.", "2G5F.", "2G5G.", "2G5H.", "2G5e.", "", "", "")
            ' Row 14 takes the meaning extension of any 22K code as its BMI text.
            PopArray3(14, rhistory.ReadCode, "BMI", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "22K", "", "", "", "", "", "", "")
            PopArray3(15, rhistory.ReadCode, "Systolic", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "2469.", "", "", "", "", "", "", "")
            PopArray3(16, rhistory.ReadCode, "Diastolic", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "246A.", "", "", "", "", "", "", "")
            ' Row 17 uses all eight code slots. 42W5. is the code that later selects the mmol/mol
            ' suffix and the 59 target; the others select "%" and the 7.5 target.
            PopArray3(17, rhistory.ReadCode, "HbA1c", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "42W..", "42W1.", "42W2.", "42W3.", "42W4.", "42c..", "44TB.", "42W5.")
            ' The Total Cholesterol row lists the same five codes that are sent to the cholesterol
            ' chart, so the chart and the row draw on one code set.
            PopArray3(18, rhistory.ReadCode, "Total Cholesterol", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "44PH.", "44PJ.", "44PK.", "44OE.", "44P..", "", "", "")
            PopArray3(19, rhistory.ReadCode, "eGFR", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "451F.", "451E.", "", "", "", "", "", "")
            ' Row 20 is filled over two calls; 46N4. is alone in the second, with its meaning
            ' extension as the value.
            PopArray3(20, rhistory.ReadCode, "Urinary microalbumin result", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "46TC.", "46TD.", "44lD.", "", "", "", "", "")
            PopArray3(20, rhistory.ReadCode, "Urinary microalbumin result", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "46N4.", "", "", "", "", "", "", "")
            ' Row 21 stores descriptions because the albumin checks after the loop search that
            ' text for "[D]" and "normal".
            PopArray3(21, rhistory.ReadCode, "Albumin excretion stage", rhistory.StartDate, rhistory.ReadCodeDescription, "R1103", "R110.", "R1100", "46N1.", "C10EK", "C10FL", "K190X", "Kyu5G")
            PopArray3(21, rhistory.ReadCode, "Albumin excretion stage", rhistory.StartDate, rhistory.ReadCodeDescription, "K08yA", "C10EL", "C10FM", "", "", "", "", "")
            PopArray3(22, rhistory.ReadCode, "ACE inhibitor use", rhistory.StartDate, rhistory.ReadCodeDescription, "8B6B.", "8I28.", "8I3D.", "8I74.", "U60C4", "14LM.", "ZV14D", "")
            PopArray3(22, rhistory.ReadCode, "ACE inhibitor use", rhistory.StartDate, rhistory.ReadCodeDescription, "TJC77", "TJC78", "TJC79", "", "", "", "", "")
            ' Row 23 is searched for "prophylaxis" by the albuminuria checks after the loop, just
            ' as row 22 is.
            PopArray3(23, rhistory.ReadCode, "Angiotensin II use", rhistory.StartDate, rhistory.ReadCodeDescription, "8B6E.", "8I2H.", "8I3P.", "8I75.", "U60CB", "14LN.", "ZV14E", "")
            PopArray3(24, rhistory.ReadCode, "Management plan", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "66AR.", "", "", "", "", "", "", "")
            PopArray3(25, rhistory.ReadCode, "Dipstick result", rhistory.StartDate, rhistory.ReadCodeDescription, "4674.", "4675.", "4676.", "4678.", "", "", "", "")
            ' Rows 25 and above never reach HistGridX. Row 26 is still used: its value is read
            ' after the loop to fill the RCHeight box.
            PopArray3(26, rhistory.ReadCode, "Height", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "229..", "", "", "", "", "", "", "")
            PopArray3(27, rhistory.ReadCode, "Weight", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "22A..", "", "", "", "", "", "", "")
            ' Rows 28, 29, 30, 32 and 34 pass an empty string in place of a description or meaning
            ' extension.
            PopArray3(28, rhistory.ReadCode, "Max BP therapy", rhistory.StartDate, "", "8BL0.", "", "", "", "", "", "", "")
            PopArray3(29, rhistory.ReadCode, "BP refused", rhistory.StartDate, "", "8I3Y.", "", "", "", "", "", "", "")
            PopArray3(30, rhistory.ReadCode, "Depression screening", rhistory.StartDate, "", "6896.", "", "", "", "", "", "", "")
            PopArray3(31, rhistory.ReadCode, "Serum creatinine", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "44J3.", "", "", "", "", "", "", "")
            PopArray3(32, rhistory.ReadCode, "Max diabetes therapy", rhistory.StartDate, "", "8BL2.", "", "", "", "", "", "", "")
            PopArray3(33, rhistory.ReadCode, "Statin status", rhistory.StartDate, rhistory.ReadCodeDescription, "8I63.", "8I27.", "8I3C.", "U60CA", "8I76.", "8BL1.", "", "")
            PopArray3(34, rhistory.ReadCode, "Microalbumin test done", rhistory.StartDate, "", "46W..", "", "", "", "", "", "", "")
            ' Retinal screening needs three calls with row number 35 to cover its codes; the last
            ' call leaves two slots empty.
            PopArray3(35, rhistory.ReadCode, "Retinal screening", rhistory.StartDate, rhistory.ReadCodeDescription, "3128.", "3129.", "312E.", "312F.", "312G.", "58C1.", "68A7.", "2BB")
            PopArray3(35, rhistory.ReadCode, "Retinal screening", rhistory.StartDate, rhistory.ReadCodeDescription, "68A8.", "68AD.", "8HBD.", "8HBG.", "9N1v.", "9N2e.", "8I6F.", "8I3X.")

            PopArray3(35, rhistory.ReadCode, "Retinal screening", rhistory.StartDate, rhistory.ReadCodeDescription, "9N2U.", "9N2V.", "9N2f.", "9NNC.", "9OLD.", "9m0A.", "", "")
            ' Flu vaccination fills row 36 over two calls. The first uses all eight slots and the
            ' second takes the remaining five codes.
            PopArray3(36, rhistory.ReadCode, "Flu vacc", rhistory.StartDate, rhistory.ReadCodeDescription, "65E20", "65ED0", "65ED.", "65E..", "14LJ.", "U60K4", "8I2F.", "9OX5.")
            PopArray3(36, rhistory.ReadCode, "Flu vacc", rhistory.StartDate, rhistory.ReadCodeDescription, "8I2F0", "9OX51", "ZV14F", "68NE.", "8I6D0", "", "", "")
            PopArray3(37, rhistory.ReadCode, "Exception reporting", rhistory.StartDate, rhistory.ReadCodeDescription, "9h41.", "9h42.", "", "", "", "", "", "")
            PopArray3(38, rhistory.ReadCode, "Cardiovascular complications", rhistory.StartDate, rhistory.ReadCodeDescription, "G20..", "G30z.", "G3z..", "G66..", "", "", "", "")
            PopArray3(39, rhistory.ReadCode, "Waist circumference", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "22N0.", "", "", "", "", "", "", "")
            PopArray3(40, rhistory.ReadCode, "Serum HDL", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "44P5.", "", "", "", "", "", "", "")
            ' Row 41 is the highest summary row filled here. 44lD. is also offered to row 20, so
            ' one protein/creatinine entry can feed both rows.
            PopArray3(41, rhistory.ReadCode, "Protein/creatinine ratio", rhistory.StartDate, rhistory.ReadCodeMeaningExtension, "44lD.", "", "", "", "", "", "", "")

        Next
        ' Only BNF chapter 2 items are read, newest first. Records is reused for the
        ' prescriptions.
        Records = Main.PrescribingHistory.Select("BNFChapter like '02%'", "date desc")
        Prescription = New PrescribingEvent
        ' An empty prescription result has an upper bound of -1, so the loop body never runs and
        ' no ACEs or Statins entries are added.
        For Rcount = 0 To CType(Records.GetUpperBound(0), Integer)
            ' Prescription is reused for every row like rhistory, so its fields are reset before
            ' each read.
            Prescription.PDate = #1/1/1800#
            Prescription.BNFChapter = ""
            Prescription.DrugName = ""
            ' Prescription rows are read by column name, so PrescribingHistory must carry Date,
            ' BNFChapter and DrugName columns.
            If Not IsDBNull(Records(Rcount)("Date")) Then Prescription.PDate = CType(Records(Rcount)("Date"), Date)
            If Not IsDBNull(Records(Rcount)("BNFChapter")) Then Prescription.BNFChapter = CType(Records(Rcount)("BNFChapter"), String)
            If Not IsDBNull(Records(Rcount)("DrugName")) Then Prescription.DrugName = CType(Records(Rcount)("DrugName"), String)
            ' Substring needs BNFChapter to be at least six characters; a shorter value, including
            ' the empty default left by a null, throws here. "020505" items go to ACEs and "0212"
            ' items to Statins; other chapter 2 items are skipped.
            If Prescription.BNFChapter.Substring(0, 6) = "020505" Then PopHist(ACEs, Prescription.PDate, Prescription.DrugName, "")
            ' For example, a chapter "02050501" gives "020505" and goes to ACEs, and "02120000"
            ' gives "0212" and goes to Statins. Only the drug name and date are passed, with an
            ' empty third value.
            If Prescription.BNFChapter.Substring(0, 4) = "0212" Then PopHist(Statins, Prescription.PDate, Prescription.DrugName, "")
        Next

        'smoking status - no smoking required if non-smoker
        If GridArray3(5, 2) = "" Or GridArray3(5, 2).Contains("Never") Or GridArray3(5, 2).Contains("Ex") Then GridArray3(6, 2) = "Not required" : NonSmoker = True
        ' The line above already marked an empty smoking status "Not required" and set NonSmoker.
        ' This clears the text again but leaves NonSmoker True, so row 6 is still greyed. "Ex"
        ' matches any status text containing those two letters.
        If GridArray3(5, 2) = "" Then
            GridArray3(6, 2) = ""
        End If

        ' Column 3 of GridArray3 is searched for the recorded code, while column 2 holds the
        ' displayed value. The normal or abnormal flag follows which code is present; an empty row
        ' leaves both flags False.
        If GridArray3(8, 3) <> "" Then
            ' Only 24FB. counts as a normal left pulse. Any other text in column 3, such as 24FA.,
            ' sets the abnormal flag, and this block never sets both flags.
            If GridArray3(8, 3).Contains("24FB.") Then
                LPulseNorm = True
            Else
                LPulseAbnorm = True
            End If
        End If
        If GridArray3(9, 3) <> "" Then
            ' For the right pulse, 24EB. sets the normal flag and any other recorded code sets the
            ' abnormal flag.
            If GridArray3(9, 3).Contains("24EB.") Then
                RPulseNorm = True
            Else
                RPulseAbnorm = True
            End If
        End If
        If GridArray3(10, 3) <> "" Then
            ' For left foot sensation, 29BC. is the normal code and anything else in the row is
            ' treated as abnormal.
            If GridArray3(10, 3).Contains("29BC.") Then
                LSensNorm = True
            Else
                LSensAbnorm = True
            End If
        End If
        If GridArray3(11, 3) <> "" Then
            ' For right foot sensation, 29BB. is the normal code and anything else in the row is
            ' treated as abnormal.
            If GridArray3(11, 3).Contains("29BB.") Then
                RSensNorm = True
            Else
                RSensAbnorm = True
            End If
        End If
        ' Only 2G5J. (left) and 2G5F. (right) set moderate risk, and only 2G5K. and 2G5G. set high
        ' risk below. The other risk codes set no flag.
        If GridArray3(12, 3) <> "" Then
            If GridArray3(12, 3).Contains("2G5J.") Then
                LModRisk = True
            End If
        End If
        If GridArray3(13, 3) <> "" Then
            If GridArray3(13, 3).Contains("2G5F.") Then
                RModRisk = True
            End If
        End If

        ' Moderate and high risk are tested in separate blocks. A row whose column 3 contained
        ' both codes would therefore set both flags for that foot.
        If GridArray3(12, 3) <> "" Then
            If GridArray3(12, 3).Contains("2G5K.") Then
                LHighRisk = True
            End If
        End If
        If GridArray3(13, 3) <> "" Then
            If GridArray3(13, 3).Contains("2G5G.") Then
                RHighRisk = True
            End If
        End If

        ' A 42W5. value of "48" becomes "48 (mmol/mol)", while any other HbA1c code turns "7" into
        ' "7 (%)". Because the suffix is added first, GetScore later receives the text with the
        ' unit attached.
        If GridArray3(17, 3) <> "" Then
            If GridArray3(17, 3).Contains("42W5.") Then
                GridArray3(17, 2) = GridArray3(17, 2) & " (mmol/mol)"
                NewHbA1c = True
            Else
                GridArray3(17, 2) = GridArray3(17, 2) & " (%)"
                ' OldHbA1c is set here, but the threshold choice below tests only NewHbA1c.
                OldHbA1c = True
            End If
        End If

        ' "[D]" in the albumin excretion text sets Albuminuria, which later decides whether rows
        ' 22 and 23 are greyed.
        If GridArray3(21, 2) <> "" Then
            If GridArray3(21, 2).Contains("[D]") Then
                Albuminuria = True
            End If
        End If
        ' Contains is case-sensitive, so only lower-case "normal" marks the ACE inhibitor and
        ' Angiotensin II rows as not required.
        If GridArray3(21, 2) <> "" Then
            If GridArray3(21, 2).Contains("normal") Then
                GridArray3(22, 2) = "Not required - urine protein normal" : GridArray3(23, 2) = "Not required - urine protein normal"
            End If
        End If
        ' The ACE check runs first and overwrites row 23, so the Angiotensin II check then never
        ' finds "prophylaxis" there. When both rows mention it, only row 23 becomes "Not required"
        ' and A2Use stays False.
        If Albuminuria = True Then
            ' Column 1 of the row must be non-empty before its column 2 text is searched for
            ' "prophylaxis".
            If GridArray3(22, 1) <> "" Then
                If GridArray3(22, 2).Contains("prophylaxis") Then
                    ' ACEUse makes the grid loop grey the Angiotensin II row 23.
                    GridArray3(23, 2) = "Not required - treated with ACE inhibitors" : ACEUse = True
                End If
            End If
            If GridArray3(23, 1) <> "" Then
                If GridArray3(23, 2).Contains("prophylaxis") Then
                    GridArray3(22, 2) = "Not required - treated with Angiotensin II" : A2Use = True
                End If
            End If
        End If

        ' Targets are strict comparisons: a systolic of 140 is not flagged, 141 is. Diastolic
        ' flags above 80 and cholesterol above 5.
        If GridArray3(15, 2) <> "" Then
            ' The number GetScore returns for the row text is what gets compared. If it returns
            ' 141, Systolic is set and the value cell of row 15 turns red; 140 leaves it unmarked.
            SystolicV = GetScore(GridArray3(15, 2))
            If SystolicV > 140 Then
                Systolic = True
            End If
        End If
        If GridArray3(16, 2) <> "" Then
            ' A returned 81 sets Diastolic and reddens row 16's value cell; 80 does not.
            DiastolicV = GetScore(GridArray3(16, 2))
            If DiastolicV > 80 Then
                Diastolic = True
            End If
        End If
        If GridArray3(17, 2) <> "" Then
            HbA1cV = GetScore(GridArray3(17, 2))
            ' With the mmol/mol code, 60 is flagged and 59 is not. Otherwise the percentage target
            ' applies, so 8 is flagged and 7 is not.
            If NewHbA1c Then
                If HbA1cV > 59 Then
                    HbA1c = True
                End If
            Else
                If HbA1cV > 7.5 Then
                    HbA1c = True
                End If
            End If
        End If
        If GridArray3(18, 2) <> "" Then
            CholesterolV = GetScore(GridArray3(18, 2))
            ' A returned 6 sets Cholesterol and reddens row 18's value cell; 5 does not.
            If CholesterolV > 5 Then
                Cholesterol = True
            End If
        End If
        If GridArray3(26, 2) <> "" Then
            ' RCHeight is filled only when row 26 has text. The box turns light yellow and shows
            ' the GetScore result converted to a string, not the original row text.
            HeightV = GetScore(GridArray3(26, 2))
            RCHeight.vTextBox.BackColor = Color.LightYellow
            RCHeight.vTextBox.Text = CType(HeightV, String)
        End If
        ' NoBMI is not assigned in this method, so its value on entry decides whether RCBMI is
        ' disabled.
        If NoBMI Then
            RCBMI.Enabled = False
        End If
        ' This runs after the foot flags were derived from column 3, so those flags still reflect
        ' the recorded codes. Only the displayed text of rows 8 to 13 is replaced.
        If Amputee Then
            GridArray3(8, 2) = "Not required - Amputee"
            GridArray3(9, 2) = "Not required - Amputee" : GridArray3(10, 2) = "Not required - Amputee"
            GridArray3(11, 2) = "Not required - Amputee" : GridArray3(12, 2) = "Not required - Amputee"
            GridArray3(13, 2) = "Not required - Amputee"
        End If

        ' RCChecks runs after the GridArray3 text and every flag above have been set, and before
        ' HistGridX is filled.
        RCChecks()
        ' The grid gets 25 rows, 0 to 24; summary rows 25 and above are filled above but not
        ' copied into this grid. Row 0 has no PopArray3 call and is shaded like a header.
        For Counter = 0 To 24
            ' Rows.Add with no arguments adds a blank row. On a repeat call the grid gains 25 more
            ' blank rows, but the fill loop below writes values only into rows 0 to 24, so the
            ' extra rows stay empty.
            HistGridX.Rows.Add()
        Next
        ' Every style statement below is repeated on each of the 25 passes with the same result;
        ' only the three value assignments depend on Counter. Grid columns 1 to 3 show GridArray3
        ' columns 0 to 2, and column 3 is not shown. Each CurrentCell assignment moves the grid's
        ' current cell, so it ends on the last cell set.
        For Counter = 0 To 24
            With HistGridX
                ' Row 0 is shaded across all four of its cells.
                .CurrentCell = .Rows(0).Cells(0)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                ' For Counter = 15, this writes GridArray3(15, 0), (15, 1) and (15, 2) into cells
                ' 1, 2 and 3 of row 15. Cell 0 receives no GridArray3 value in any row.
                .CurrentCell = .Rows(Counter).Cells(1)
                .CurrentCell.Value = GridArray3(Counter, 0)
                .CurrentCell = .Rows(Counter).Cells(2)
                .CurrentCell.Value = GridArray3(Counter, 1)
                .CurrentCell = .Rows(Counter).Cells(3)
                .CurrentCell.Value = GridArray3(Counter, 2)
                ' Rows 15 to 18 (systolic, diastolic, HbA1c, total cholesterol) are shaded as the
                ' key measures. The red marking further down touches only their value column.
                .CurrentCell = .Rows(15).Cells(0)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(15).Cells(1)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(15).Cells(2)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(15).Cells(3)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(16).Cells(0)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(16).Cells(1)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(16).Cells(2)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(16).Cells(3)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(17).Cells(0)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(17).Cells(1)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(17).Cells(2)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(17).Cells(3)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(18).Cells(0)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(18).Cells(1)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(18).Cells(2)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(18).Cells(3)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                ' Without albuminuria, the ACE inhibitor and Angiotensin II rows are greyed as not
                ' required.
                If Albuminuria = False Then
                    .CurrentCell = .Rows(22).Cells(1)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(22).Cells(2)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(22).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(23).Cells(1)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(23).Cells(2)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(23).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Gray
                End If
                ' Row 6 is greyed whenever NonSmoker is True. That covers an empty smoking status
                ' as well as text containing "Never" or "Ex".
                If NonSmoker = True Then
                    .CurrentCell = .Rows(6).Cells(1)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(6).Cells(2)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(6).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Gray
                End If
                ' Prophylactic ACE inhibitor use greys the Angiotensin II row, and A2Use below
                ' greys the ACE inhibitor row.
                If ACEUse Then
                    .CurrentCell = .Rows(23).Cells(1)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(23).Cells(2)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(23).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Gray
                End If
                If A2Use Then
                    .CurrentCell = .Rows(22).Cells(1)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(22).Cells(2)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(22).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Gray
                End If
                ' These four flags are set True in this method only when a non-empty reading
                ' exceeds its target. An empty summary row therefore never turns them on here.
                If Systolic Then
                    .CurrentCell = .Rows(15).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Red
                End If
                If Diastolic Then
                    .CurrentCell = .Rows(16).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Red
                End If
                If HbA1c Then
                    .CurrentCell = .Rows(17).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Red
                End If

                If Cholesterol Then
                    .CurrentCell = .Rows(18).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Red
                End If
                ' Greying changes only the colour of cells 1 to 3, as every grey marking in this
                ' loop does; cell 0 of rows 8 to 13 keeps its default colour.
                If Amputee Then
                    .CurrentCell = .Rows(8).Cells(1)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(8).Cells(2)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(8).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(9).Cells(1)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(9).Cells(2)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(9).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(10).Cells(1)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(10).Cells(2)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(10).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(11).Cells(1)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(11).Cells(2)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(11).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(12).Cells(1)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(12).Cells(2)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(12).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(13).Cells(1)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(13).Cells(2)
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(13).Cells(3)
                    .CurrentCell.Style.ForeColor = Color.Gray
                End If
            End With
        Next
    End Sub

End Class
