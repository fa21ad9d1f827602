''' <summary>
''' Copies each row of the first Excel table into a PRIJSAFSPRAAK row under one PRIJSAFSPRAKEN root.
''' The columns are mapped by the LabelDropDown controls on the PRIJS_Afspraken page, and values
''' pass through MainForm.cleanUpData. A row is added only when some field got a value.
''' </summary>
Public Class KingPrijsafspraken
    Public Shared Sub matchPRIJSAFSPRAKENFields()
        Dim fvartrow3 As KING_PRIJSAFSPRAKEN.PRIJSAFSPRAKENRow = MainForm.dsKING_PRIJSAFSPRAKEN.PRIJSAFSPRAKEN.NewPRIJSAFSPRAKENRow
        MainForm.dsKING_PRIJSAFSPRAKEN.PRIJSAFSPRAKEN.AddPRIJSAFSPRAKENRow(fvartrow3)
        Dim wRowCounter As Integer = 1
        For Each wDatarow As DataRow In MainForm.excelDataSet.Tables(0).Rows
            Dim fvartrow4 As KING_PRIJSAFSPRAKEN.PRIJSAFSPRAAKRow = MainForm.dsKING_PRIJSAFSPRAKEN.PRIJSAFSPRAAK.NewPRIJSAFSPRAAKRow
            fvartrow4.PRIJSAFSPRAKEN_Id = fvartrow3.PRIJSAFSPRAKEN_Id

            Dim wRowEmpty As Boolean = True
            ' Every control on this page is cast to LabelDropDown, so the page must hold no other
            ' control type.
            For Each wControl As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("PRIJS_Afspraken").Controls
                If wControl.ComboSelected <> "" AndAlso wDatarow.Item(wControl.ComboSelected) IsNot DBNull.Value AndAlso wDatarow.Item(wControl.ComboSelected).ToString <> "" Then
                    Try
                        fvartrow4.Item(wControl.Name) = MainForm.cleanUpData(wDatarow.Item(wControl.ComboSelected), wControl.Name, MainForm.dsKING_PRIJSAFSPRAKEN.PRIJSAFSPRAAK.Columns(wControl.Name).DataType.ToString, MainForm.dsKING_PRIJSAFSPRAKEN.PRIJSAFSPRAAK.Columns(wControl.Name).MaxLength)
                        wRowEmpty = False
                    Catch ex As InvalidCastException
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", wRowCounter, ex.Message))
                    Catch ex As ArgumentException
                        ' displayDutcherror returning False stops the import, keeping rows already
                        ' added.
                        If MainForm.displayDutcherror(wRowCounter, ex.Message.ToString) = False Then
                            Return
                        End If
                    End Try
                End If
            Next

            If wRowEmpty = False Then
                MainForm.dsKING_PRIJSAFSPRAKEN.PRIJSAFSPRAAK.AddPRIJSAFSPRAAKRow(fvartrow4)
            End If

            ' Shows the one-based Excel row, so the bar's Maximum must cover the row count.
            MainForm.ProgressBar1.Value = wRowCounter
            MainForm.ProgressBar1.Refresh()
            wRowCounter += 1
        Next
    End Sub

End Class
