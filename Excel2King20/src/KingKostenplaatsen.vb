''' <summary>
''' Fills the cost-centre typed dataset from the first table of the loaded Excel data. It builds one
''' header row and one linked detail row for each spreadsheet row that yields a value. The dropdown
''' controls on the Kostenplaatsen tab set the mapping: each control's Name is the target column and
''' its selection is the source column. A conversion error either shows a message and continues, or
''' goes through the Dutch error dialog, which can stop the whole import.
''' </summary>
Public Class KingKostenplaatsen

    Public Shared Sub matchKOSTENPLAATSFields()
        Dim curHoofdrecord As KING_KOSTENPLAATSEN.KOSTENPLAATSENRow
        curHoofdrecord = MainForm.dsKING_KOSTENPLAATSEN.KOSTENPLAATSEN.NewKOSTENPLAATSENRow()
        MainForm.dsKING_KOSTENPLAATSEN.KOSTENPLAATSEN.AddKOSTENPLAATSENRow(curHoofdrecord)

        ' The counter starts at 0, so it serves as both the progress value and the row number in
        ' error messages: the third spreadsheet row is reported as 2. Because the values run from
        ' 0 to n-1, lowering Maximum by one lets the last row fill the bar when Maximum held the
        ' row count. For 10 rows, Maximum becomes 9.
        Dim transrowCounter = 0
        'reset max progressbarvalue '
        MainForm.ProgressBar1.Maximum = MainForm.ProgressBar1.Maximum - 1
        For Each row As DataRow In MainForm.excelDataSet.Tables(0).Rows
            Dim currentTransactionRow As KING_KOSTENPLAATSEN.KOSTENPLAATSRow = MainForm.dsKING_KOSTENPLAATSEN.KOSTENPLAATS.NewKOSTENPLAATSRow()
            ' Every detail row points to the single header row added just above.
            currentTransactionRow.KOSTENPLAATSEN_Id = curHoofdrecord.KOSTENPLAATSEN_Id
            Dim rowEmpty = True
            For Each combobox As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("Kostenplaatsen").Controls
                ' A control with no source column selected is skipped, and the null and empty
                ' checks both read the cell of the selected source column.
                If combobox.ComboSelected <> "" AndAlso
                                (row.Item(combobox.ComboSelected) IsNot DBNull.Value And
                                row.Item(combobox.ComboSelected).ToString <> "") Then
                    Try
                        currentTransactionRow(combobox.Name) = MainForm.cleanUpData(row.Item(combobox.ComboSelected),
                                                                               combobox.Name,
                                                                               MainForm.dsKING_KOSTENPLAATSEN.KOSTENPLAATS.Columns(combobox.Name).DataType.ToString,
                                                                               MainForm.dsKING_KOSTENPLAATSEN.KOSTENPLAATS.Columns(combobox.Name).MaxLength)

                        ' This is set only after a successful conversion, so a row whose every
                        ' mapped value failed is not added.
                        rowEmpty = False

                    Catch ex As InvalidCastException
                        ' An invalid cast does not stop the loop: the column stays unset and the
                        ' next control is tried.
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", transrowCounter, ex.Message))
                    Catch ex As ArgumentException
                        ' A False answer ends the sub at once, and the row being built is never
                        ' added.
                        If MainForm.displayDutcherror(transrowCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                End If
            Next
            If rowEmpty = False Then
                MainForm.dsKING_KOSTENPLAATSEN.KOSTENPLAATS.AddKOSTENPLAATSRow(currentTransactionRow)
            End If
            MainForm.ProgressBar1.Value = transrowCounter
            MainForm.ProgressBar1.Refresh()
            transrowCounter += 1
        Next
    End Sub
End Class
