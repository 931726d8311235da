' Averages the 1-to-5 trait marks of a single evaluation or fitness report. The marks come either
' from checkbox groups on an open form or from the current row of an OleDb data reader. In each
' method the counter i tallies how many traits carry a mark and j sums those marks; unmarked
' traits are left out rather than counted as zero. The average j / i is returned as a fixed-point
' "f" string in the current culture. The two form-based methods also write a summary into a text
' box on their form: "NOB" when that box is checked, or, when NF_Main holds folder trait totals,
' an average that pools this report's marks with those totals.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Module Procedures

    ''' <summary>
    ''' Reads the seven trait groups on NF_Eval (Prof, Qual, EO, Mil, PA, Team, Lead), each a set of
    ''' five checkboxes worth 1 to 5. No As clause is given, so the caller receives an Object
    ''' holding the formatted string.
    ''' </summary>
    Public Function CalcEvalIndTrait()
        Dim i, j As Integer
        Dim grpavg, rawgrpavg As Double
        i = 0
        j = 0
        grpavg = 0.0
        rawgrpavg = 0.0

        ' Within a group the ElseIf chain stops at the first checked box, so at most one mark per
        ' trait is counted, and the lowest wins if several are checked. With none checked, the
        ' trait adds nothing to i or j.
        If NF_Eval.cbEProf1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_Eval.cbEProf2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_Eval.cbEProf3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_Eval.cbEProf4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_Eval.cbEProf5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_Eval.cbEQual1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_Eval.cbEQual2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_Eval.cbEQual3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_Eval.cbEQual4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_Eval.cbEQual5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_Eval.cbEEO1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_Eval.cbEEO2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_Eval.cbEEO3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_Eval.cbEEO4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_Eval.cbEEO5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_Eval.cbEMil1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_Eval.cbEMil2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_Eval.cbEMil3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_Eval.cbEMil4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_Eval.cbEMil5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_Eval.cbEPA1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_Eval.cbEPA2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_Eval.cbEPA3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_Eval.cbEPA4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_Eval.cbEPA5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_Eval.cbETeam1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_Eval.cbETeam2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_Eval.cbETeam3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_Eval.cbETeam4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_Eval.cbETeam5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_Eval.cbELead1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_Eval.cbELead2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_Eval.cbELead3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_Eval.cbELead4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_Eval.cbELead5.Checked = True Then
            i += 1
            j += 5
        End If

        ' The guard keeps an all-unmarked form from dividing by zero, and grpavg then stays 0.0.
        ' Example: Prof 4, Qual 5, EO 3 and the rest blank give i = 3, j = 12, grpavg = 4.0.
        If i > 0 Then
            grpavg = CDbl(j) / CDbl(i)
        End If

        ' The text box and the return value can differ: "NOB" or the folder-wide figure may be
        ' shown, but grpavg for this form alone is still returned.
        If NF_Eval.cbENOB.Checked = True Then
            NF_Eval.tbESumGrpAvg.Text = "NOB"
        ElseIf (Len(Trim(NF_Main.tbFolderTraitCnt.Text)) > 0) Then
            ' Both NF_Main text boxes must hold whole numbers here, since CInt raises
            ' InvalidCastException on text it cannot convert, including a blank sum box.
            If (CInt(NF_Main.tbFolderTraitCnt.Text) + i) > 0 Then
                ' VB's / yields a Double, so nothing is truncated. Example: folder sum 40 over
                ' count 10, plus this form's j = 12 and i = 3, gives 52 / 13 = 4.0 shown.
                rawgrpavg = (CInt(NF_Main.tbFolderTraitSum.Text) + j) / (CInt(NF_Main.tbFolderTraitCnt.Text) + i)
            End If
            ' If the combined count is not positive, the 0.0 set at the top is what gets shown.
            NF_Eval.tbESumGrpAvg.Text = rawgrpavg.ToString("f")
        Else
            NF_Eval.tbESumGrpAvg.Text = grpavg.ToString("f")
        End If

        Return grpavg.ToString("f")
    End Function
    ''' <summary>
    ''' Follows the same steps as CalcEvalIndTrait, but against NF_FitRep, whose seven groups are
    ''' Prof, EO, MIL, Team, MIS, Lead and TAC. It pools with the same NF_Main folder totals.
    ''' </summary>
    Public Function CalcFitRepIndTrait()
        Dim i, j As Integer
        Dim grpavg, rawgrpavg As Double
        i = 0
        j = 0
        grpavg = 0.0
        rawgrpavg = 0.0

        ' As in the Eval version, the first checked box in each chain sets the mark, and a group
        ' with nothing checked is skipped.
        If NF_FitRep.cbFProf1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_FitRep.cbFProf2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_FitRep.cbFProf3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_FitRep.cbFProf4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_FitRep.cbFProf5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_FitRep.cbFEO1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_FitRep.cbFEO2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_FitRep.cbFEO3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_FitRep.cbFEO4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_FitRep.cbFEO5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_FitRep.cbFMIL1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_FitRep.cbFMIL2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_FitRep.cbFMIL3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_FitRep.cbFMIL4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_FitRep.cbFMIL5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_FitRep.cbFTeam1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_FitRep.cbFTeam2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_FitRep.cbFTeam3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_FitRep.cbFTeam4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_FitRep.cbFTeam5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_FitRep.cbFMIS1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_FitRep.cbFMIS2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_FitRep.cbFMIS3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_FitRep.cbFMIS4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_FitRep.cbFMIS5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_FitRep.cbFLead1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_FitRep.cbFLead2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_FitRep.cbFLead3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_FitRep.cbFLead4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_FitRep.cbFLead5.Checked = True Then
            i += 1
            j += 5
        End If

        If NF_FitRep.cbFTAC1.Checked = True Then
            i += 1
            j += 1
        ElseIf NF_FitRep.cbFTAC2.Checked = True Then
            i += 1
            j += 2
        ElseIf NF_FitRep.cbFTAC3.Checked = True Then
            i += 1
            j += 3
        ElseIf NF_FitRep.cbFTAC4.Checked = True Then
            i += 1
            j += 4
        ElseIf NF_FitRep.cbFTAC5.Checked = True Then
            i += 1
            j += 5
        End If

        ' i is at most 7 here and j at most 35, so whenever any trait is marked the average lies
        ' between 1 and 5.
        If i > 0 Then
            grpavg = CDbl(j) / CDbl(i)
        End If

        ' NOB only changes what is displayed; the returned average is computed the same way
        ' regardless.
        If NF_FitRep.cbFNOB.Checked = True Then
            NF_FitRep.tbFSumGrpAvg.Text = "NOB"
        ElseIf (Len(Trim(NF_Main.tbFolderTraitCnt.Text)) > 0) Then
            If (CInt(NF_Main.tbFolderTraitCnt.Text) + i) > 0 Then
                ' Folder and form marks are pooled before dividing, not averaged as two averages.
                ' Sum 20 over count 5 plus j = 6, i = 2 gives 26 / 7 ≈ 3.71, not (4 + 3) / 2 =
                ' 3.5.
                rawgrpavg = (CInt(NF_Main.tbFolderTraitSum.Text) + j) / (CInt(NF_Main.tbFolderTraitCnt.Text) + i)
            End If
            NF_FitRep.tbFSumGrpAvg.Text = rawgrpavg.ToString("f")
        Else
            NF_FitRep.tbFSumGrpAvg.Text = grpavg.ToString("f")
        End If

        Return grpavg.ToString("f")
    End Function
    ''' <summary>
    ''' Averages the seven Eval trait columns of the reader's current row, matching the traits
    ''' CalcEvalIndTrait reads from the form. The reader must already be on a row, and a column name
    ''' the row lacks makes the indexer throw IndexOutOfRangeException.
    ''' </summary>
    Public Function CalcIndividualEvalTrait(ByVal rs As OleDbDataReader)
        Dim i, j As Integer
        Dim grpavg As Double
        i = 0
        j = 0
        grpavg = 0.0

        ' The DBNull check keeps a null value out of the comparison and the sum below. A null and
        ' a 0 both mean the trait is unmarked, and it is skipped.
        If IsDBNull(rs("PROF")) = False Then
            If rs("PROF") <> 0 Then
                i += 1
                ' The column value is added late-bound into the Integer j, so each column is
                ' expected to hold a numeric mark.
                j += rs("PROF")
            End If
        End If

        If IsDBNull(rs("QUAL")) = False Then
            If rs("QUAL") <> 0 Then
                i += 1
                j += rs("QUAL")
            End If
        End If

        If IsDBNull(rs("EO")) = False Then
            If rs("EO") <> 0 Then
                i += 1
                j += rs("EO")
            End If
        End If

        If IsDBNull(rs("MIL")) = False Then
            If rs("MIL") <> 0 Then
                i += 1
                j += rs("MIL")
            End If
        End If

        If IsDBNull(rs("PA")) = False Then
            If rs("PA") <> 0 Then
                i += 1
                j += rs("PA")
            End If
        End If

        If IsDBNull(rs("TEAM")) = False Then
            If rs("TEAM") <> 0 Then
                i += 1
                j += rs("TEAM")
            End If
        End If

        If IsDBNull(rs("LEAD")) = False Then
            If rs("LEAD") <> 0 Then
                i += 1
                j += rs("LEAD")
            End If
        End If

        ' With every column null or 0, i stays 0 and the zero default is returned. Example: PROF
        ' 3, QUAL 4 and the others null give 7 / 2 = 3.5.
        If i > 0 Then
            grpavg = CDbl(j) / CDbl(i)
        End If
        Return grpavg.ToString("f")

    End Function
    ''' <summary>
    ''' Reader counterpart of CalcFitRepIndTrait, reading PROF, EO, MIL, TEAM, MIS, LEAD and TAC
    ''' from the current row. Nothing is written to any form.
    ''' </summary>
    Public Function CalcIndividualFitRepTrait(ByVal rs As OleDbDataReader)
        Dim i, j As Integer
        Dim grpavg, rawgrpavg As Double
        i = 0
        j = 0
        grpavg = 0.0
        rawgrpavg = 0.0

        If IsDBNull(rs("PROF")) = False Then
            If rs("PROF") <> 0 Then
                i += 1
                j += rs("PROF")
            End If
        End If

        If IsDBNull(rs("EO")) = False Then
            If rs("EO") <> 0 Then
                i += 1
                j += rs("EO")
            End If
        End If

        If IsDBNull(rs("MIL")) = False Then
            If rs("MIL") <> 0 Then
                i += 1
                j += rs("MIL")
            End If
        End If

        If IsDBNull(rs("TEAM")) = False Then
            If rs("TEAM") <> 0 Then
                i += 1
                j += rs("TEAM")
            End If
        End If

        If IsDBNull(rs("MIS")) = False Then
            If rs("MIS") <> 0 Then
                i += 1
                j += rs("MIS")
            End If
        End If

        If IsDBNull(rs("LEAD")) = False Then
            If rs("LEAD") <> 0 Then
                i += 1
                j += rs("LEAD")
            End If
        End If

        If IsDBNull(rs("TAC")) = False Then
            If rs("TAC") <> 0 Then
                i += 1
                j += rs("TAC")
            End If
        End If


        ' Example: all seven columns at 5 give 35 / 7 = 5.0. PROF 2 with TAC 0 and the rest null
        ' gives 2 / 1 = 2.0, since the 0 is not counted.
        If i > 0 Then
            grpavg = CDbl(j) / CDbl(i)
        End If
        Return grpavg.ToString("f")

    End Function

    ''' <summary>
    ''' Reads the same seven columns with the same null and zero handling and averaging as
    ''' CalcIndividualFitRepTrait, so a row gives identical results from either method.
    ''' </summary>
    Public Function CalcIndividualChiefTrait(ByVal rs As OleDbDataReader)
        Dim i, j As Integer
        Dim grpavg, rawgrpavg As Double
        i = 0
        j = 0
        grpavg = 0.0
        rawgrpavg = 0.0

        If IsDBNull(rs("PROF")) = False Then
            If rs("PROF") <> 0 Then
                i += 1
                j += rs("PROF")
            End If
        End If

        If IsDBNull(rs("EO")) = False Then
            If rs("EO") <> 0 Then
                i += 1
                j += rs("EO")
            End If
        End If

        If IsDBNull(rs("MIL")) = False Then
            If rs("MIL") <> 0 Then
                i += 1
                j += rs("MIL")
            End If
        End If

        If IsDBNull(rs("TEAM")) = False Then
            If rs("TEAM") <> 0 Then
                i += 1
                j += rs("TEAM")
            End If
        End If

        If IsDBNull(rs("MIS")) = False Then
            If rs("MIS") <> 0 Then
                i += 1
                j += rs("MIS")
            End If
        End If

        If IsDBNull(rs("LEAD")) = False Then
            If rs("LEAD") <> 0 Then
                i += 1
                j += rs("LEAD")
            End If
        End If

        If IsDBNull(rs("TAC")) = False Then
            If rs("TAC") <> 0 Then
                i += 1
                j += rs("TAC")
            End If
        End If

        ' Only marked traits enter the divisor: marks 4, 4 and 5 with four empty traits give 13 /
        ' 3 ≈ 4.33 rather than 13 / 7.
        If i > 0 Then
            grpavg = CDbl(j) / CDbl(i)
        End If
        Return grpavg.ToString("f")

    End Function
End Module
