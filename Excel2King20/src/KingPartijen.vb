''' <summary>
''' Turns each row of the first Excel table into a tree of rows in the typed KING_PARTIJEN dataset:
''' one ARTIKELEN root, then for each Excel row an ARTIKEL, a PARTIJEN container, PARTIJ lots, and
''' their PARTIJ_FACTUURTEKSTEN and PARTIJ_FACTUURTEKST text rows. The mapping comes from the
''' LabelDropDown controls on MainForm's tab pages: ComboSelected names the Excel column and the
''' control Name gives the target column. The fixed article, lot and invoice-text pages are read
''' first. After them, every page whose name contains par_partijextra or par_factuurtekstextra adds
''' more lot and text rows, in tab order. A row at any level is added only when at least one of its
''' fields got a value, and a child is linked to the newest row of its parent table; when
''' MainForm.displayDutcherror returns False the import stops and rows already added stay in the
''' dataset.
''' </summary>
Public Class KingPartijen
    Public Shared Sub MatchPARTIJENFields()
        ' A single ARTIKELEN root is made before the loop, so every article row of this import
        ' hangs under it.
        Dim fvartrow As KING_PARTIJEN.ARTIKELENRow = MainForm.dsKING_PARTIJEN.ARTIKELEN.NewARTIKELENRow
        MainForm.dsKING_PARTIJEN.ARTIKELEN.AddARTIKELENRow(fvartrow)
        ' One-based Excel row number, used in error messages and as the progress bar value.
        Dim wRowCounter As Integer = 1
        For Each wDatarow As DataRow In MainForm.excelDataSet.Tables(0).Rows
            Dim fvartrow2 As KING_PARTIJEN.ARTIKELRow = MainForm.dsKING_PARTIJEN.ARTIKEL.NewARTIKELRow
            Dim fvartrow3 As KING_PARTIJEN.PARTIJENRow = MainForm.dsKING_PARTIJEN.PARTIJEN.NewPARTIJENRow
            Dim fvartrow4 As KING_PARTIJEN.PARTIJRow = MainForm.dsKING_PARTIJEN.PARTIJ.NewPARTIJRow
            Dim fvartrow5 As KING_PARTIJEN.PARTIJ_FACTUURTEKSTENRow = MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKSTEN.NewPARTIJ_FACTUURTEKSTENRow
            Dim fvartrow6 As KING_PARTIJEN.PARTIJ_FACTUURTEKSTRow = MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKST.NewPARTIJ_FACTUURTEKSTRow
            ' Each new row takes its parent's Id before any level is known to be filled; several
            ' of these links are overwritten below when a row ends up under another parent.
            fvartrow2.ARTIKELEN_Id = fvartrow.ARTIKELEN_Id
            fvartrow3.ARTIKEL_Id = fvartrow2.ARTIKEL_Id
            fvartrow4.PARTIJEN_Id = fvartrow3.PARTIJEN_Id
            fvartrow5.PARTIJ_Id = fvartrow4.PARTIJ_Id
            fvartrow6.PARTIJ_FACTUURTEKSTEN_Id = fvartrow5.PARTIJ_FACTUURTEKSTEN_Id

            ''ARTIKEL
            Dim artikelEmpty As Boolean = True
            ' Every control on this page is cast to LabelDropDown, so the page must hold no other
            ' control type. artikelEmpty stays True until a field is filled, and only then is the
            ' article row added.
            For Each wControl As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("PAR_Artikel").Controls
                ' A field is mapped only when the control has an Excel column chosen and that cell
                ' is neither DBNull nor empty text; blank cells leave the target column unset.
                If wControl.ComboSelected <> "" AndAlso wDatarow.Item(wControl.ComboSelected) IsNot DBNull.Value AndAlso wDatarow.Item(wControl.ComboSelected).ToString <> "" Then
                    Try
                        ' Every occurrence of PARTIJ_ is removed from the control name to get the
                        ' ARTIKEL column, so a control named PARTIJ_X writes column X.
                        Dim fieldName As String = wControl.Name.Replace("PARTIJ_", "")
                        fvartrow2.Item(fieldName) = MainForm.cleanUpData((wDatarow.Item(wControl.ComboSelected)), fieldName, MainForm.dsKING_PARTIJEN.ARTIKEL.Columns(fieldName).DataType.ToString, MainForm.dsKING_PARTIJEN.ARTIKEL.Columns(fieldName).MaxLength)
                        artikelEmpty = False
                    Catch ex As InvalidCastException
                        ' A cast failure only shows a message; the field stays unset and the next
                        ' control is processed.
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", wRowCounter, ex.Message))
                    Catch ex As ArgumentException
                        ' For an ArgumentException, displayDutcherror decides; False ends the
                        ' whole import at once, leaving earlier Excel rows in the dataset and this
                        ' row's unadded rows behind.
                        If MainForm.displayDutcherror(wRowCounter, ex.Message.ToString) = False Then
                            Return
                        End If
                    End Try
                End If
            Next

            ' artikelEmpty also gates the PARTIJEN container further down.
            If artikelEmpty = False Then
                MainForm.dsKING_PARTIJEN.ARTIKEL.AddARTIKELRow(fvartrow2)
            End If

            ''partij
            Dim partijEmpty As Boolean = True
            Try
                ' Unlike the article page, this loop checks each control's type, so other controls
                ' on the page are skipped.
                For Each wControlx As Control In MainForm.comboboxTabControl.TabPages("PAR_Partij").Controls
                    If wControlx.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim wControl As LabelDropDown.LabelDropDown = DirectCast(wControlx, LabelDropDown.LabelDropDown)
                        If wControl.ComboSelected <> "" AndAlso wDatarow.Item(wControl.ComboSelected) IsNot DBNull.Value AndAlso wDatarow.Item(wControl.ComboSelected).ToString <> "" Then
                            Try

                                fvartrow4.Item(wControl.Name) = MainForm.cleanUpData((wDatarow.Item(wControl.ComboSelected)), wControl.Name, MainForm.dsKING_PARTIJEN.PARTIJ.Columns(wControl.Name).DataType.ToString, MainForm.dsKING_PARTIJEN.PARTIJ.Columns(wControl.Name).MaxLength)
                                partijEmpty = False
                            Catch ex As InvalidCastException
                                MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", wRowCounter, ex.Message))
                            Catch ex As ArgumentException
                                If MainForm.displayDutcherror(wRowCounter, ex.Message.ToString) = False Then
                                    Return
                                End If
                            End Try
                        End If
                    End If
                Next
            Catch ex As InvalidCastException

            Catch ex As FormatException
                ' A FormatException from a field is not caught by the inner handlers, so it ends
                ' the loop for this page and its remaining controls are not read.
                If MainForm.displayDutcherror(wRowCounter, ex.Message.ToString) = False Then
                    Return
                End If
            End Try

            ' The container is added only when both the article and the lot got data; ARTIKEL_Id
            ' is set again from the article row.
            If artikelEmpty = False And partijEmpty = False Then
                fvartrow3.ARTIKEL_Id = fvartrow2.ARTIKEL_Id
                MainForm.dsKING_PARTIJEN.PARTIJEN.AddPARTIJENRow(fvartrow3)
            End If

            ' Reads as (partijEmpty = False) = True, meaning the lot got data.
            If partijEmpty = False = True Then
                ' The lot links to the last PARTIJEN row in the table: this row's container when
                ' it was just added, otherwise a container from an earlier Excel row; with an
                ' empty table it keeps the Id set at the top.
                Dim parentrow As Integer = MainForm.dsKING_PARTIJEN.PARTIJEN.Rows.Count - 1
                If parentrow <> -1 Then
                    fvartrow4.PARTIJEN_Id = CInt(MainForm.dsKING_PARTIJEN.PARTIJEN.Rows(parentrow).Item("PARTIJEN_Id"))
                End If
                MainForm.dsKING_PARTIJEN.PARTIJ.AddPARTIJRow(fvartrow4)
            End If

            ''partijfactuurtekst
            Dim factuurtekstEmpty As Boolean = True
            Try
                For Each wControlx As Control In MainForm.comboboxTabControl.TabPages("PAR_Factuurtekst").Controls
                    If wControlx.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim wControl As LabelDropDown.LabelDropDown = DirectCast(wControlx, LabelDropDown.LabelDropDown)
                        If wControl.ComboSelected <> "" AndAlso wControl.ComboSelected <> "" AndAlso wDatarow.Item(wControl.ComboSelected) IsNot DBNull.Value AndAlso wDatarow.Item(wControl.ComboSelected).ToString <> "" Then
                            Try
                                fvartrow6.Item(wControl.Name) = MainForm.cleanUpData((wDatarow.Item(wControl.ComboSelected)), wControl.Name, MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKST.Columns(wControl.Name).DataType.ToString, MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKST.Columns(wControl.Name).MaxLength)
                                factuurtekstEmpty = False
                            Catch ex As InvalidCastException
                                MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", wRowCounter, ex.Message))
                            Catch ex As ArgumentException
                                If MainForm.displayDutcherror(wRowCounter, ex.Message.ToString) = False Then
                                    Return
                                End If
                            End Try
                        End If
                    End If
                Next
            Catch ex As InvalidCastException

            Catch ex As FormatException
                If MainForm.displayDutcherror(wRowCounter, ex.Message.ToString) = False Then
                    Return
                End If
            End Try

            ' A text container needs a filled lot and filled text, and it points to the main lot
            ' row.
            If partijEmpty = False And factuurtekstEmpty = False Then
                fvartrow5.PARTIJ_Id = fvartrow4.PARTIJ_Id
                MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKSTEN.AddPARTIJ_FACTUURTEKSTENRow(fvartrow5)
            End If

            If factuurtekstEmpty = False = True Then
                ' As with lots, the text row attaches to the newest PARTIJ_FACTUURTEKSTEN row,
                ' which may belong to an earlier Excel row.
                Dim parentrow As Integer = MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKSTEN.Rows.Count - 1
                If parentrow <> -1 Then
                    fvartrow6.PARTIJ_FACTUURTEKSTEN_Id = CInt(MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKSTEN.Rows(parentrow).Item("PARTIJ_FACTUURTEKSTEN_Id"))
                End If
                MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKST.AddPARTIJ_FACTUURTEKSTRow(fvartrow6)
            End If

            ' Set when an extra lot is added, so the next factuurtekstextra page opens a new text
            ' container for that lot.
            Dim addPartijFactuurtekstEXTRAS As Boolean = False
            ' Pages are handled in TabPages order, so a factuurtekstextra page attaches to the lot
            ' from the nearest par_partijextra page before it; the name match uses Contains, which
            ' is case-sensitive.
            For Each wTabPage As TabPage In MainForm.comboboxTabControl.TabPages

                ''partijextra
                If wTabPage.Name.Contains("par_partijextra") Then
                    Dim partijExtraEmpty As Boolean = True

                    ' Each extra page starts a fresh lot row in the same variable; the main lot
                    ' row is already in the table or dropped.
                    fvartrow4 = MainForm.dsKING_PARTIJEN.PARTIJ.NewPARTIJRow
                    fvartrow4.PARTIJEN_Id = fvartrow3.PARTIJEN_Id
                    Try
                        For Each wControlx As Control In MainForm.comboboxTabControl.TabPages(wTabPage.Name).Controls
                            Try
                                If wControlx.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim wControl As LabelDropDown.LabelDropDown = DirectCast(wControlx, LabelDropDown.LabelDropDown)
                                    If wControl.ComboSelected <> "" AndAlso wDatarow.Item(wControl.ComboSelected) IsNot DBNull.Value AndAlso wDatarow.Item(wControl.ComboSelected).ToString <> "" Then

                                        Try
                                            ' The column is the control name with the page's
                                            ' suffix removed: page par_partijextra2 gives suffix
                                            ' 2, so control X2 maps to column X. Replace strips
                                            ' every occurrence of the suffix, and cleanUpData
                                            ' still receives the full control name.
                                            fvartrow4.Item(wControl.Name.Replace(wTabPage.Name.Replace("par_partijextra", ""), "")) = MainForm.cleanUpData((wDatarow.Item(wControl.ComboSelected)), wControl.Name, MainForm.dsKING_PARTIJEN.PARTIJ.Columns(wControl.Name.Replace(wTabPage.Name.Replace("par_partijextra", ""), "")).DataType.ToString, MainForm.dsKING_PARTIJEN.PARTIJ.Columns(wControl.Name.Replace(wTabPage.Name.Replace("par_partijextra", ""), "")).MaxLength)
                                            partijExtraEmpty = False
                                        Catch ex As InvalidCastException
                                            ' Here a cast failure goes to displayDutcherror with
                                            ' the control name; any other exception,
                                            ' ArgumentException included, falls to the general
                                            ' catch below and only that control is skipped.
                                            If MainForm.displayDutcherror(wRowCounter, ex.Message.ToString, wControl.Name) = False Then
                                                Return
                                            End If
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As InvalidCastException

                    Catch ex As FormatException
                        If MainForm.displayDutcherror(wRowCounter, ex.Message.ToString) = False Then
                            Return
                        End If
                    End Try

                    ' If the row has an article and the main lot page filled nothing, the first
                    ' filled extra lot adds the PARTIJEN container itself.
                    If artikelEmpty = False And partijEmpty = True And partijExtraEmpty = False Then
                        fvartrow3.ARTIKEL_Id = fvartrow2.ARTIKEL_Id
                        MainForm.dsKING_PARTIJEN.PARTIJEN.AddPARTIJENRow(fvartrow3)
                        ' Clearing partijEmpty keeps later extra pages from adding the container
                        ' again and lets text containers below be created.
                        partijEmpty = False
                    End If

                    If partijExtraEmpty = False = True Then
                        ' Linked like the main lot, to the newest PARTIJEN row; without an article
                        ' no container is added for this Excel row, so this can be an earlier
                        ' row's container.
                        Dim parentrow As Integer = MainForm.dsKING_PARTIJEN.PARTIJEN.Rows.Count - 1
                        If parentrow <> -1 Then
                            fvartrow4.PARTIJEN_Id = CInt(MainForm.dsKING_PARTIJEN.PARTIJEN.Rows(parentrow).Item("PARTIJEN_Id"))
                        End If
                        MainForm.dsKING_PARTIJEN.PARTIJ.AddPARTIJRow(fvartrow4)
                        addPartijFactuurtekstEXTRAS = True
                    End If


                    ''PARTIJ_FACTUURTEKST
                ElseIf wTabPage.Name.Contains("par_factuurtekstextra") Then

                    ' One text container is made per lot extra that got data, linked to that lot.
                    ' The flags are then cleared, so later text pages share it and it is not added again.
                    If addPartijFactuurtekstEXTRAS = True Then
                        fvartrow5 = MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKSTEN.NewPARTIJ_FACTUURTEKSTENRow
                        ' The new container points to the lot row in fvartrow4, the one built on
                        ' the latest par_partijextra page.
                        fvartrow5.PARTIJ_Id = fvartrow4.PARTIJ_Id
                        MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKSTEN.AddPARTIJ_FACTUURTEKSTENRow(fvartrow5)
                        addPartijFactuurtekstEXTRAS = False
                        factuurtekstEmpty = False
                    End If

                    Dim factuurtekstExtraEmpty As Boolean = True
                    fvartrow6 = MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKST.NewPARTIJ_FACTUURTEKSTRow
                    ' Each text extra page starts a fresh text row under the current container
                    ' variable; its parent Id may be replaced below by the newest container in the
                    ' table.
                    fvartrow6.PARTIJ_FACTUURTEKSTEN_Id = fvartrow5.PARTIJ_FACTUURTEKSTEN_Id
                    Try
                        For Each wControlx As Control In MainForm.comboboxTabControl.TabPages(wTabPage.Name).Controls
                            Try
                                If wControlx.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim wControl As LabelDropDown.LabelDropDown = DirectCast(wControlx, LabelDropDown.LabelDropDown)
                                    If wControl.ComboSelected <> "" AndAlso wDatarow.Item(wControl.ComboSelected) IsNot DBNull.Value AndAlso wDatarow.Item(wControl.ComboSelected).ToString <> "" Then

                                        Try
                                            fvartrow6.Item(wControl.Name.Replace(wTabPage.Name.Replace("par_factuurtekstextra", ""), "")) = MainForm.cleanUpData((wDatarow.Item(wControl.ComboSelected)), wControl.Name, MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKST.Columns(wControl.Name.Replace(wTabPage.Name.Replace("par_factuurtekstextra", ""), "")).DataType.ToString, MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKST.Columns(wControl.Name.Replace(wTabPage.Name.Replace("par_factuurtekstextra", ""), "")).MaxLength)
                                            factuurtekstExtraEmpty = False
                                        Catch ex As InvalidCastException
                                            If MainForm.displayDutcherror(wRowCounter, ex.Message.ToString, wControl.Name) = False Then
                                                Return
                                            End If
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As InvalidCastException

                    Catch ex As FormatException
                        If MainForm.displayDutcherror(wRowCounter, ex.Message.ToString) = False Then
                            Return
                        End If
                    End Try

                    ' When the lot has data but no text container was added yet, the container row
                    ' from the top of the loop is added now, still linked to the main lot.
                    If partijEmpty = False And factuurtekstEmpty = True And factuurtekstExtraEmpty = False Then
                        fvartrow5.PARTIJ_FACTUURTEKSTEN_Id = fvartrow5.PARTIJ_FACTUURTEKSTEN_Id
                        MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKSTEN.AddPARTIJ_FACTUURTEKSTENRow(fvartrow5)
                        factuurtekstEmpty = False
                    End If

                    If factuurtekstExtraEmpty = False = True Then
                        Dim parentrow As Integer = MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKSTEN.Rows.Count - 1
                        If parentrow <> -1 Then
                            fvartrow6.PARTIJ_FACTUURTEKSTEN_Id = CInt(MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKSTEN.Rows(parentrow).Item("PARTIJ_FACTUURTEKSTEN_Id"))
                        End If
                        MainForm.dsKING_PARTIJEN.PARTIJ_FACTUURTEKST.AddPARTIJ_FACTUURTEKSTRow(fvartrow6)
                    End If
                End If
            Next
            ' ProgressBar.Value throws outside Minimum to Maximum, so Maximum must be at least the
            ' Excel row count; Refresh repaints the bar while the loop keeps running.
            MainForm.ProgressBar1.Value = wRowCounter
            MainForm.ProgressBar1.Refresh()
            wRowCounter += 1


        Next
    End Sub
End Class
