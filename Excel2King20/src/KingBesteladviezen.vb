' Turns each row of the first table of the loaded Excel data into order advice rows of the
' KING_BESTELADVIEZEN dataset held by MainForm. The column chosen in each LabelDropDown on the tab
' pages fills the dataset column that bears the dropdown's name. One root BESTELADVIEZEN row is
' made for the whole run. For each Excel row, a BESTELADVIES with its header (KOP) is added when a
' header field gets a value, and line rows (REGEL) are added under a REGELS container from the
' ADV_Regel tab and from each extra line tab. Every value passes through MainForm.cleanUpData with
' the target column's type and maximum length, and conversion errors go to
' MainForm.displayDutcherror, whose False result stops the import and leaves rows already added in
' the dataset.
Imports LabelDropDown
Public Class KingBesteladviezen
    ''' <summary>
    ''' Needs MainForm.excelDataSet loaded and the tab pages filled with their dropdowns. Each call
    ''' adds a fresh root row, so two calls put two import runs side by side in the same dataset.
    ''' </summary>
    Public Shared Sub MatchBESTELADVIEZENFields()
        ' The single root row is added before the loop, even when the sheet has no rows, and every
        ' BESTELADVIES row of this run points to it.
        Dim methodenBESTELADVIEZENRow As KING_BESTELADVIEZEN.BESTELADVIEZENRow = MainForm.dsKING_BESTELADVIEZEN.BESTELADVIEZEN.NewBESTELADVIEZENRow
        MainForm.dsKING_BESTELADVIEZEN.BESTELADVIEZEN.AddBESTELADVIEZENRow(methodenBESTELADVIEZENRow)
        ' The 1-based number of the Excel row being processed. It is shown in error messages and
        ' written to the progress bar.
        Dim counter As Integer = 1
        For Each row As Data.DataRow In MainForm.excelDataSet.Tables(0).Rows
            ' Four fresh rows are made for each Excel row. They are only added to their tables
            ' further down when their fields turn out to hold data, so an Excel row with no mapped
            ' values leaves nothing behind.
            Dim methodenBESTELADVIESRow As KING_BESTELADVIEZEN.BESTELADVIESRow = MainForm.dsKING_BESTELADVIEZEN.BESTELADVIES.NewBESTELADVIESRow
            Dim methodenBESTELADVIESKOPRow As KING_BESTELADVIEZEN.BESTELADVIESKOPRow = MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESKOP.NewBESTELADVIESKOPRow
            Dim methodenBESTELADVIESREGELSRow As KING_BESTELADVIEZEN.BESTELADVIESREGELSRow = MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGELS.NewBESTELADVIESREGELSRow
            Dim methodenBESTELADVIESREGELRow As KING_BESTELADVIEZEN.BESTELADVIESREGELRow = MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGEL.NewBESTELADVIESREGELRow

            ' The ids of the new, not yet added rows are copied down the chain from root to advice
            ' to header and container to line, so the links are in place before any row is added.
            methodenBESTELADVIESRow.BESTELADVIEZEN_Id = methodenBESTELADVIEZENRow.BESTELADVIEZEN_Id
            methodenBESTELADVIESKOPRow.BESTELADVIES_Id = methodenBESTELADVIESRow.BESTELADVIES_Id
            methodenBESTELADVIESREGELSRow.BESTELADVIES_Id = methodenBESTELADVIESRow.BESTELADVIES_Id
            methodenBESTELADVIESREGELRow.BESTELADVIESREGELS_Id = methodenBESTELADVIESREGELSRow.BESTELADVIESREGELS_Id

            ' Stays True unless at least one header field is stored. A field whose conversion
            ' throws does not count.
            Dim kopEmpty As Boolean = True

            'lees alle labeldropdownboxen op het active excel werkblad en plaats data in de velden van de
            'king tabel BESTELADVIEZEN
            For Each kopDropDown As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("ADV_Kop").Controls
                'A fault tolerant method to determine if the datasource selection as a value
                If kopDropDown.ComboSelected <> "" Then

                    'is valueobject NOT equal dbNull
                    'has valueobject a value
                    If CBool(row(kopDropDown.ComboSelected) IsNot DBNull.Value) And _
                        row(kopDropDown.ComboSelected).ToString <> "" Then

                        Try
                            ' The dropdown's Name is the target column in BESTELADVIESKOP.
                            ' cleanUpData gets that column's type name and MaxLength to shape the
                            ' raw cell value.
                            methodenBESTELADVIESKOPRow(kopDropDown.Name) = MainForm.cleanUpData(row(kopDropDown.ComboSelected), kopDropDown.Name, MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESKOP.Columns(kopDropDown.Name).DataType.ToString, MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESKOP.Columns(kopDropDown.Name).MaxLength)
                            kopEmpty = False
                        Catch castEx As System.InvalidCastException
                            ' A cast error is only shown, and the loop goes on with the next
                            ' header field, so the import does not stop here.
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", counter, castEx.Message))
                        Catch ex As ArgumentException
                            ' A False result stops the whole import. Rows added for earlier Excel
                            ' rows stay in the dataset.
                            If MainForm.displayDutcherror(counter, ex.Message.ToString) = False Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If
            Next
            ' The advice and its header are added together, and only when some header field was
            ' filled. Without them this Excel row gets no BESTELADVIES of its own.
            If kopEmpty = False Then
                MainForm.dsKING_BESTELADVIEZEN.BESTELADVIES.AddBESTELADVIESRow(methodenBESTELADVIESRow)
                MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESKOP.AddBESTELADVIESKOPRow(methodenBESTELADVIESKOPRow)
            End If

            Dim regelEmpty As Boolean = True
            Try
                For Each cntrl As Control In MainForm.comboboxTabControl.TabPages("ADV_Regel").Controls
                    ' Only controls of exactly the LabelDropDown type are read. Labels or other
                    ' controls on this tab are passed over.
                    If cntrl.GetType Is GetType(LabelDropDown.LabelDropDown) Then

                        Dim regelDropDown As LabelDropDown.LabelDropDown = cntrl
                        If regelDropDown.ComboSelected <> "" Then

                            If CBool(row(regelDropDown.ComboSelected) IsNot DBNull.Value) And _
                                row(regelDropDown.ComboSelected).ToString <> "" Then

                                Try
                                    ' Uses the same mapping as the header, but writes into the
                                    ' BESTELADVIESREGEL line row.
                                    methodenBESTELADVIESREGELRow(regelDropDown.Name) = MainForm.cleanUpData(row(regelDropDown.ComboSelected), regelDropDown.Name, MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGEL.Columns(regelDropDown.Name).DataType.ToString, MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGEL.Columns(regelDropDown.Name).MaxLength)
                                    regelEmpty = False
                                Catch castEx As System.InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", counter, castEx.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(counter, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch excepion As InvalidCastException

            Catch excepion As FormatException
                If MainForm.displayDutcherror(counter, excepion.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try

            ' A new REGELS container is added only when both the header and the main line have
            ' data.
            If kopEmpty = False And regelEmpty = False Then
                methodenBESTELADVIESREGELSRow.BESTELADVIES_Id = methodenBESTELADVIESRow.BESTELADVIES_Id
                MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGELS.AddBESTELADVIESREGELSRow(methodenBESTELADVIESREGELSRow)
            End If
            If regelEmpty = False Then
                ' The line is hung under the last REGELS row in the table, not necessarily this
                ' Excel row's own. Example: row 1 fills header and line, so its container is
                ' added; row 2 fills only line fields, so no container is added and its line links
                ' to row 1's container. When the table is still empty, the id set at the top is
                ' kept.
                Dim arraylengte As Integer = MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGELS.Rows.Count - 1
                If Not arraylengte = -1 Then
                    methodenBESTELADVIESREGELRow.BESTELADVIESREGELS_Id = MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGELS.Rows(arraylengte).Item("BESTELADVIESREGELS_Id")
                End If
                MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGEL.AddBESTELADVIESREGELRow(methodenBESTELADVIESREGELRow)
            End If

            'lees alle labeldropdownboxen op het active excel werkblad en plaats data in de velden van de
            'king tabel BESTELADVIEZENREGELS
            For Each tab As TabPage In MainForm.comboboxTabControl.TabPages
                ' Each tab whose name contains this text, matched case-sensitively, yields one
                ' more line row for the same Excel row.
                If tab.Name.Contains("adv_regelextra") Then

                    Dim extraRegelEmpty As Boolean = True

                    ' A fresh line row is made for each extra tab, linked at first to this Excel
                    ' row's own container id.
                    methodenBESTELADVIESREGELRow = MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGEL.NewBESTELADVIESREGELRow
                    methodenBESTELADVIESREGELRow.BESTELADVIESREGELS_Id = methodenBESTELADVIESREGELSRow.BESTELADVIESREGELS_Id

                    Try
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages(tab.Name).Controls
                            ' Any other exception for a single control is caught below and
                            ' reported, so that field is skipped and the rest of the tab is still
                            ' read unless the import is stopped.
                            Try
                                If ctrl.GetType Is GetType(LabelDropDown.LabelDropDown) Then

                                    Dim extraDropDown As LabelDropDown.LabelDropDown = ctrl
                                    If extraDropDown.ComboSelected <> "" Then

                                        If CBool(row(extraDropDown.ComboSelected) IsNot DBNull.Value) And _
                                            row(extraDropDown.ComboSelected).ToString <> "" Then

                                            Try
                                                ' The target column is the dropdown name with the
                                                ' tab's suffix removed. For tab adv_regelextra2 the
                                                ' suffix is 2, so a dropdown named ARTIKEL2 fills
                                                ' column ARTIKEL. Every occurrence of the suffix in
                                                ' the name is removed, not only the trailing one,
                                                ' and cleanUpData still gets the full dropdown name.
                                                methodenBESTELADVIESREGELRow(extraDropDown.Name.Replace(tab.Name.Replace("adv_regelextra", ""), "")) = MainForm.cleanUpData(row(extraDropDown.ComboSelected), extraDropDown.Name, MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGEL.Columns(extraDropDown.Name.Replace(tab.Name.Replace("adv_regelextra", ""), "")).DataType.ToString, MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGEL.Columns(extraDropDown.Name.Replace(tab.Name.Replace("adv_regelextra", ""), "")).MaxLength)
                                                extraRegelEmpty = False
                                            Catch castEx As System.InvalidCastException
                                                ' Unlike the header and main line, a cast error here
                                                ' goes through displayDutcherror with the control
                                                ' name, so the user can stop the import.
                                                If MainForm.displayDutcherror(counter, castEx.Message.ToString, extraDropDown.Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                                If MainForm.displayDutcherror(counter, ex.Message.ToString, ctrl.Name) = False Then
                                    Exit Sub
                                End If
                            End Try
                        Next
                    Catch excepion As InvalidCastException

                    Catch excepion As FormatException
                        If MainForm.displayDutcherror(counter, excepion.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    ' If a header was added and the main line tab gave no values but an extra tab
                    ' did, the REGELS container is added here instead. Setting regelEmpty to False
                    ' stops later extra tabs from adding it a second time.
                    If kopEmpty = False And regelEmpty = True And extraRegelEmpty = False Then
                        methodenBESTELADVIESREGELSRow.BESTELADVIESREGELS_Id = methodenBESTELADVIESREGELSRow.BESTELADVIESREGELS_Id
                        MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGELS.AddBESTELADVIESREGELSRow(methodenBESTELADVIESREGELSRow)
                        regelEmpty = False
                    End If

                    ' Like the main line, this links to the last REGELS row, which is this Excel
                    ' row's container only if one was added for it.
                    If extraRegelEmpty = False Then
                        Dim arraylengte As Integer = MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGELS.Rows.Count - 1
                        If Not arraylengte = -1 Then
                            methodenBESTELADVIESREGELRow.BESTELADVIESREGELS_Id = MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGELS.Rows(arraylengte).Item("BESTELADVIESREGELS_Id")
                        End If
                        MainForm.dsKING_BESTELADVIEZEN.BESTELADVIESREGEL.AddBESTELADVIESREGELRow(methodenBESTELADVIESREGELRow)
                    End If

                End If
            Next

            ' The bar shows how many Excel rows are done. The counter then moves to the next row
            ' number used in error messages.
            MainForm.ProgressBar1.Value = counter
            MainForm.ProgressBar1.Refresh()
            counter += 1
        Next
    End Sub
End Class
