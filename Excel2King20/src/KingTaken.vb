' Copies each row of the first table in the Excel data set into a new TAAK row, all linked to one
' new TAKEN row, using the Excel columns picked in the "Taken" tab's dropdowns. Each value goes
' through cleanUpData with the target column's type and maximum length. A row is added only if at
' least one field got a value.
Option Strict On
Imports System.Data

Public Class KingTaken
    Public Shared Sub matchTAKENFields()

        Dim t As KING_TAKEN.TAKENRow = MainForm.dsKING_TAKEN.TAKEN.NewTAKENRow
        ' The TAKEN row is added before the loop, so its TAKEN_Id is set and can link every TAAK
        ' row.
        MainForm.dsKING_TAKEN.TAKEN.AddTAKENRow(t)

        Dim regelnummer As Integer = 1
        For Each excelRij As DataRow In MainForm.excelDataSet.Tables(0).Rows
            Dim newTaak As KING_TAKEN.TAAKRow = MainForm.dsKING_TAKEN.TAAK.NewTAAKRow()
            newTaak.TAKEN_Id = t.TAKEN_Id
            Dim alleFieldsLeeg As Boolean = True
            'Per label-combobox kijken of er een selectie gemaakt is
            For Each labelCombo As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("Taken").Controls
                ' A field is filled only if a column was picked and the cell is neither DBNull nor
                ' empty text.
                If labelCombo.ComboSelected <> "" AndAlso excelRij(labelCombo.ComboSelected) IsNot DBNull.Value AndAlso excelRij(labelCombo.ComboSelected).ToString() <> "" Then
                    Try
                        newTaak(labelCombo.Name) = MainForm.cleanUpData(excelRij(labelCombo.ComboSelected), labelCombo.Name, MainForm.dsKING_TAKEN.TAAK.Columns(labelCombo.Name).DataType.ToString, MainForm.dsKING_TAKEN.TAAK.Columns(labelCombo.Name).MaxLength)
                        alleFieldsLeeg = False
                    Catch ex As InvalidCastException
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", regelnummer, ex.Message))
                    Catch ex As ArgumentException
                        ' If displayDutcherror returns False, the import stops, and any rows
                        ' already added stay in place.
                        If Not MainForm.displayDutcherror(regelnummer, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try
                End If
            Next

            If Not alleFieldsLeeg Then
                MainForm.dsKING_TAKEN.TAAK.AddTAAKRow(newTaak)
            End If
            ' regelnummer starts at 1, so after the n-th Excel row the progress bar shows n.
            MainForm.ProgressBar1.Value = regelnummer
            MainForm.ProgressBar1.Refresh()
            regelnummer = regelnummer + 1
        Next
    End Sub
End Class
