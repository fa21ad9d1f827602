' Converts each row of the first Excel table into a REKENING child row linked to one new
' GROOTBOEKREKENINGEN parent row. Target fields come from the column each LabelDropDown on the
' "Grootboekrekeningen" tab has selected, cleaned by MainForm.cleanUpData.
Imports LabelDropDown

Public Class KingGrootboekrekeningen
    Public Shared Sub matchGROOTBOEKREKENINGFields()
        Dim newGrootboekRow As KING_GROOTBOEKREKENINGEN.GROOTBOEKREKENINGENRow = MainForm.dsKING_GROOTBOEKREKENINGEN.GROOTBOEKREKENINGEN.NewGROOTBOEKREKENINGENRow()
        ' The parent is added before the loop so its Id can link every child row.
        MainForm.dsKING_GROOTBOEKREKENINGEN.GROOTBOEKREKENINGEN.AddGROOTBOEKREKENINGENRow(newGrootboekRow)
        Dim regelnummer As Integer = 1
        For Each row As DataRow In MainForm.excelDataSet.Tables(0).Rows
            Dim subrecord As KING_GROOTBOEKREKENINGEN.REKENINGRow = MainForm.dsKING_GROOTBOEKREKENINGEN.REKENING.NewREKENINGRow()
            subrecord.GROOTBOEKREKENINGEN_Id = newGrootboekRow.GROOTBOEKREKENINGEN_Id
            Dim subrecordEmpty As Boolean = True
            For Each lbddCombo As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("Grootboekrekeningen").Controls

                ' Skips controls with no column chosen and cells that are DBNull or empty text.
                If Not lbddCombo.ComboSelected = "" AndAlso (Not row(lbddCombo.ComboSelected) Is DBNull.Value And Not row(lbddCombo.ComboSelected).ToString = "") Then
                    Try
                        'fill the target field with the cleaned value from the selected column
                        subrecord(lbddCombo.Name) = MainForm.cleanUpData(row(lbddCombo.ComboSelected), lbddCombo.Name, MainForm.dsKING_GROOTBOEKREKENINGEN.REKENING.Columns(lbddCombo.Name).DataType.ToString, MainForm.dsKING_GROOTBOEKREKENINGEN.REKENING.Columns(lbddCombo.Name).MaxLength)
                        subrecordEmpty = False
                    Catch ex As InvalidCastException
                        ' A cast failure is only reported, and the remaining fields of the row are
                        ' still filled.
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", regelnummer, ex.Message))
                    Catch ex As ArgumentException
                        ' A False answer stops the import, but rows added earlier stay in the data
                        ' set.
                        If MainForm.displayDutcherror(regelnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                End If

            Next
            ' A row with no filled field is dropped.
            If Not subrecordEmpty Then MainForm.dsKING_GROOTBOEKREKENINGEN.REKENING.AddREKENINGRow(subrecord)
            'update progressbar
            MainForm.ProgressBar1.Value = regelnummer
            MainForm.ProgressBar1.Refresh()
            regelnummer = regelnummer + 1


        Next
    End Sub

End Class
