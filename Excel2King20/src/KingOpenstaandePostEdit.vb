''' <summary>
''' Imports each row of the first Excel table as an open-item post under one newly added header row.
''' Each dropdown on the "OSP_Post" tab maps a spreadsheet column to the target column of the same
''' name. Each value is converted by cleanUpData to that column's type and maximum length.
''' </summary>
Public Class KingOpenstaandePostEdit


    Public Shared Sub matchOPENSTAANDEPOSTEDITFields()


        Dim vrOSPR As KING_OPENSTAANDE_POSTEN_EDIT.OPENSTAANDE_POSTENRow = MainForm.dsKING_OPENSTAANDE_POSTEN_EDIT.OPENSTAANDE_POSTEN.NewOPENSTAANDE_POSTENRow

        MainForm.dsKING_OPENSTAANDE_POSTEN_EDIT.OPENSTAANDE_POSTEN.AddOPENSTAANDE_POSTENRow(vrOSPR)

        Dim i As Integer = 0
        MainForm.ProgressBar1.Maximum = MainForm.ProgressBar1.Maximum - 1
        For Each rw As DataRow In MainForm.excelDataSet.Tables(0).Rows
            Dim vrOSP As KING_OPENSTAANDE_POSTEN_EDIT.OPENSTAANDE_POSTRow = MainForm.dsKING_OPENSTAANDE_POSTEN_EDIT.OPENSTAANDE_POST.NewOPENSTAANDE_POSTRow
            ' All imported posts share the single header's id.
            vrOSP.OPENSTAANDE_POSTEN_ID = vrOSPR.OPENSTAANDE_POSTEN_ID
            Dim rowEmpty As Boolean = True

            For Each pnl As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("OSP_Post").Controls()
                ' Dropdowns with no column chosen, and null or blank cells, are skipped, so those
                ' fields stay unset.
                If pnl.ComboSelected <> "" AndAlso (rw(pnl.ComboSelected) IsNot DBNull.Value And rw(pnl.ComboSelected).ToString <> "") Then

                    Try
                        vrOSP.Item(pnl.Name) = MainForm.cleanUpData(rw(pnl.ComboSelected), pnl.Name, MainForm.dsKING_OPENSTAANDE_POSTEN_EDIT.OPENSTAANDE_POST.Columns(pnl.Name).DataType.ToString, MainForm.dsKING_OPENSTAANDE_POSTEN_EDIT.OPENSTAANDE_POST.Columns(pnl.Name).MaxLength)

                        rowEmpty = False
                    Catch eCast As InvalidCastException
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", i, eCast.Message))
                    Catch ex As ArgumentException
                        ' If displayDutcherror returns False, the import stops, keeping the rows
                        ' already added.
                        If MainForm.displayDutcherror(i, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                End If
            Next

            ' A spreadsheet row that filled no field is not added.
            If rowEmpty = False Then
                MainForm.dsKING_OPENSTAANDE_POSTEN_EDIT.OPENSTAANDE_POST.AddOPENSTAANDE_POSTRow(vrOSP)
            End If


            MainForm.ProgressBar1.Value = i
            MainForm.ProgressBar1.Refresh()
            ' The counter advances for every spreadsheet row, so error messages and progress
            ' follow spreadsheet order.
            i += 1
        Next

    End Sub


End Class
