''' <summary>
''' Copies spreadsheet rows into the cost-carrier typed dataset. It creates one header row, then
''' turns each row of the first Excel table into a detail row linked to that header. The dropdown
''' controls on the Kostendragers tab set the mapping: each control's Name is the target column and
''' its selection is the source column. Values pass through MainForm.cleanUpData, and the progress
''' bar advances once per source row.
''' </summary>
Public Class KingKostendragers

    Public Shared Sub matchKOSTENDRAGERFields()
        Dim curHoofdrecord As KING_KOSTENDRAGERS.KOSTENDRAGERSRow
        curHoofdrecord = MainForm.dsKING_KOSTENDRAGERS.KOSTENDRAGERS.NewKOSTENDRAGERSRow()
        ' The header is added before the loop so its id is available to every detail row, and it
        ' is added even when no detail row follows.
        MainForm.dsKING_KOSTENDRAGERS.KOSTENDRAGERS.AddKOSTENDRAGERSRow(curHoofdrecord)

        Dim transrowCounter = 1
        For Each row As DataRow In MainForm.excelDataSet.Tables(0).Rows
            Dim currentTransactionRow As KING_KOSTENDRAGERS.KOSTENDRAGERRow = MainForm.dsKING_KOSTENDRAGERS.KOSTENDRAGER.NewKOSTENDRAGERRow()
            currentTransactionRow.KOSTENDRAGERS_Id = curHoofdrecord.KOSTENDRAGERS_Id
            ' This stays True until at least one cell is converted and stored, so a row whose
            ' mapped cells are all blank or failed is dropped.
            Dim rowEmpty = True
            For Each combobox As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("Kostendragers").Controls
                ' Controls with no source column chosen are skipped, as are null or empty cells,
                ' which leaves that target column unset.
                If combobox.ComboSelected <> "" AndAlso
                                (row.Item(combobox.ComboSelected) IsNot DBNull.Value And
                                row.Item(combobox.ComboSelected).ToString <> "") Then
                    Try
                        ' The target column's type name and MaxLength are passed so the conversion
                        ' can fit the value to that column.
                        currentTransactionRow(combobox.Name) = MainForm.cleanUpData(row.Item(combobox.ComboSelected),
                                                                               combobox.Name,
                                                                               MainForm.dsKING_KOSTENDRAGERS.KOSTENDRAGER.Columns(combobox.Name).DataType.ToString,
                                                                               MainForm.dsKING_KOSTENDRAGERS.KOSTENDRAGER.Columns(combobox.Name).MaxLength)

                        rowEmpty = False

                    Catch ex As InvalidCastException

                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", transrowCounter, ex.Message))

                    Catch ex As ArgumentException
                        ' A False answer abandons the import: the current row is not added, but
                        ' rows already added stay.
                        If MainForm.displayDutcherror(transrowCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                End If
            Next
            If rowEmpty = False Then
                MainForm.dsKING_KOSTENDRAGERS.KOSTENDRAGER.AddKOSTENDRAGERRow(currentTransactionRow)
            End If
            ' The counter starts at 1, so after the nth source row the bar shows n.
            MainForm.ProgressBar1.Value = transrowCounter
            MainForm.ProgressBar1.Refresh()
            transrowCounter += 1
        Next
    End Sub
End Class
