''' <summary>
''' Copies the rows of the first table in MainForm.excelDataSet into the article tables of
''' MainForm.dsKING_ARTIKELEN. The mapping comes from the LabelDropDown controls on the pages of
''' MainForm.comboboxTabControl. For each spreadsheet row, MatchARTIKELFields fills one ARTIKEL row,
''' and for each section (EAN codes, sales units, purchase data and units, warehouses, language
''' descriptions, follow-up articles, free fields, webshops) it fills a parent row and a child row
''' with the mapped values. A child is found by its parent as the last row of the parent table, so
''' each parent has to be added before its children, and all additions for one spreadsheet row
''' happen before the next row starts. After the main tabs, pages whose names contain keywords such
''' as art_eanextra add more child rows, and their order among the pages matters for purchase units.
''' Values pass through MainForm.cleanUpData, and errors go to a message box or to
''' MainForm.displayDutcherror, where a False answer ends the import.
''' </summary>
Public Class KingArtikelen

    Public Shared Sub MatchARTIKELFields()

        ' Created once for the whole import, so every ARTIKEL row from every spreadsheet row
        ' carries the same ARTIKELEN_Id.
        Dim artikelrow As KING_ARTIKELEN.ARTIKELENRow = MainForm.dsKING_ARTIKELEN.ARTIKELEN.NewARTIKELENRow()
        ' The row is added to its table before any spreadsheet row is read. ARTIKELEN therefore
        ' gets this one row even when the spreadsheet has no rows or every row turns out empty.
        ' Its ARTIKELEN_Id is copied straight into each ARTIKEL row and is never looked up again.
        ' The section children work differently: they find their parent as the newest row of the
        ' parent table.
        MainForm.dsKING_ARTIKELEN.ARTIKELEN.AddARTIKELENRow(artikelrow)

        ' One-based spreadsheet row number, used in error messages and as the progress bar value.
        Dim LineCounter As Integer = 1

        ' Rows are handled in table order, and everything a spreadsheet row produces is added
        ' before the next row starts. The last-row lookups further down depend on this. While one
        ' spreadsheet row is handled, the newest row of each parent table is either the one this
        ' row just added or one left by an earlier spreadsheet row. An Exit Sub anywhere inside
        ' this loop ends the whole import, and the rows added so far are kept.
        For Each erow As System.Data.DataRow In MainForm.excelDataSet.Tables(0).Rows

            ' These rows are only attached to their tables by the Add calls further down. A row
            ' whose tab gave no value is never added and is dropped when the next spreadsheet row
            ' starts.
            Dim artikelItem As KING_ARTIKELEN.ARTIKELRow = MainForm.dsKING_ARTIKELEN.ARTIKEL.NewARTIKELRow
            ' Each section is a pair of rows. The first of each pair, such as ART_EANCODES for
            ' ART_EANCODE, only carries ARTIKEL_Id and acts as the parent. The second holds the
            ' mapped fields and points back to the first through the parent's Id column, as the
            ' preset assignments below show.
            Dim artikelTaalomschrijvingenItem As KING_ARTIKELEN.ART_TAALOMSCHRIJVINGENRow = MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVINGEN.NewART_TAALOMSCHRIJVINGENRow
            Dim artikelTaalOmschrijvingItem As KING_ARTIKELEN.ART_TAALOMSCHRIJVINGRow = MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVING.NewART_TAALOMSCHRIJVINGRow
            Dim artikelEanCodesItem As KING_ARTIKELEN.ART_EANCODESRow = MainForm.dsKING_ARTIKELEN.ART_EANCODES.NewART_EANCODESRow
            Dim artikelEanCodeItem As KING_ARTIKELEN.ART_EANCODERow = MainForm.dsKING_ARTIKELEN.ART_EANCODE.NewART_EANCODERow
            ' Purchase data is one level deeper than the other sections. ART_INKOOPGEGEVENS hangs
            ' under the article, ART_INKOOPGEGEVEN under ART_INKOOPGEGEVENS, ART_INKOOPEENHEDEN
            ' under ART_INKOOPGEGEVEN, and ART_INKOOPEENHEID under ART_INKOOPEENHEDEN.
            Dim artikelInkoopGegevensItem As KING_ARTIKELEN.ART_INKOOPGEGEVENSRow = MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVENS.NewART_INKOOPGEGEVENSRow
            Dim artikelInkoopGegevenItem As KING_ARTIKELEN.ART_INKOOPGEGEVENRow = MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVEN.NewART_INKOOPGEGEVENRow
            Dim artikelInkoopEenheidenItem As KING_ARTIKELEN.ART_INKOOPEENHEDENRow = MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEDEN.NewART_INKOOPEENHEDENRow
            Dim artikelInkoopEenheidItem As KING_ARTIKELEN.ART_INKOOPEENHEIDRow = MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEID.NewART_INKOOPEENHEIDRow
            Dim artikelVolgArtikelenItem As KING_ARTIKELEN.ART_VOLGARTIKELENRow = MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKELEN.NewART_VOLGARTIKELENRow
            Dim artikelVolgArtikelItem As KING_ARTIKELEN.ART_VOLGARTIKELRow = MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKEL.NewART_VOLGARTIKELRow
            Dim artikelMagazijnenItem As KING_ARTIKELEN.ART_MAGAZIJNENRow = MainForm.dsKING_ARTIKELEN.ART_MAGAZIJNEN.NewART_MAGAZIJNENRow
            Dim artikelMagazijnItem As KING_ARTIKELEN.ART_MAGAZIJNRow = MainForm.dsKING_ARTIKELEN.ART_MAGAZIJN.NewART_MAGAZIJNRow
            Dim artikelVrijeRubriekenItem As KING_ARTIKELEN.ART_VRIJERUBRIEKENRow = MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEKEN.NewART_VRIJERUBRIEKENRow
            Dim artikelVrijeRubriekItem As KING_ARTIKELEN.ART_VRIJERUBRIEKRow = MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.NewART_VRIJERUBRIEKRow
            Dim artikelVerkoopeenhedenItem As KING_ARTIKELEN.ART_VERKOOPEENHEDENRow = MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEDEN.NewART_VERKOOPEENHEDENRow
            Dim artikelVerkoopeenheidItem As KING_ARTIKELEN.ART_VERKOOPEENHEIDRow = MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEID.NewART_VERKOOPEENHEIDRow
            Dim artikelWebwinkelsItem As KING_ARTIKELEN.ART_WEBWINKELSRow = MainForm.dsKING_ARTIKELEN.ART_WEBWINKELS.NewART_WEBWINKELSRow
            Dim artikelWebwinkelItem As KING_ARTIKELEN.ART_WEBWINKELRow = MainForm.dsKING_ARTIKELEN.ART_WEBWINKEL.NewART_WEBWINKELRow

            ' Preset parent ids. Each child's id is replaced by the last row of its parent table
            ' when it is added, so these only remain where that table is still empty.
            artikelItem.ARTIKELEN_Id = artikelrow.ARTIKELEN_Id
            ' The parents' own ids are read while those rows are still detached from their tables.
            ' On each parent, ARTIKEL_Id is written again just before the parent is added.
            artikelTaalomschrijvingenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
            artikelTaalOmschrijvingItem.ART_TAALOMSCHRIJVINGEN_Id = artikelTaalomschrijvingenItem.ART_TAALOMSCHRIJVINGEN_Id
            artikelEanCodesItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
            artikelEanCodeItem.ART_EANCODES_Id = artikelEanCodesItem.ART_EANCODES_Id
            artikelVerkoopeenhedenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
            artikelVerkoopeenheidItem.ART_VERKOOPEENHEDEN_Id = artikelVerkoopeenhedenItem.ART_VERKOOPEENHEDEN_Id
            artikelInkoopGegevensItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
            artikelInkoopGegevenItem.ART_INKOOPGEGEVENS_Id = artikelInkoopGegevensItem.ART_INKOOPGEGEVENS_Id
            ' The purchase-unit parent takes its id from the purchase-data child row, not from the
            ' article. This follows the deeper four-table chain.
            artikelInkoopEenheidenItem.ART_INKOOPGEGEVEN_Id = artikelInkoopGegevenItem.ART_INKOOPGEGEVEN_Id
            artikelInkoopEenheidItem.ART_INKOOPEENHEDEN_Id = artikelInkoopEenheidenItem.ART_INKOOPEENHEDEN_Id
            artikelVolgArtikelenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
            artikelVolgArtikelItem.ART_VOLGARTIKELEN_Id = artikelVolgArtikelenItem.ART_VOLGARTIKELEN_Id
            artikelMagazijnenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
            artikelMagazijnItem.ART_MAGAZIJNEN_Id = artikelMagazijnenItem.ART_MAGAZIJNEN_Id
            artikelVrijeRubriekenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
            artikelVrijeRubriekItem.ART_VRIJERUBRIEKEN_Id = artikelVrijeRubriekenItem.ART_VRIJERUBRIEKEN_Id
            artikelWebwinkelsItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
            artikelWebwinkelItem.ART_WEBWINKELS_Id = artikelWebwinkelsItem.ART_WEBWINKELS_Id

            ' Each ...Empty flag stays True until a mapped cell of its tab had a value; then the
            ' row must be added.
            Dim artikelEmpty As Boolean = True

            ' This outer handler catches only InvalidCastException and FormatException. An
            ' InvalidCastException is swallowed without a message. Both exceptions leave the rest
            ' of this tab unread for the current row. Any other exception raised outside the inner
            ' Try is not caught in this method, for example the ArgumentException a DataRow throws
            ' when ComboSelected names a column the spreadsheet table does not have.
            Try
                For Each c As Control In MainForm.comboboxTabControl.TabPages("Art_Artikelen1").Controls

                    ' GetType() Is GetType compares the exact runtime type. Labels, check boxes
                    ' and any class derived from LabelDropDown are therefore skipped rather than
                    ' cast.
                    If c.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                        With DirectCast(c, LabelDropDown.LabelDropDown)
                            ' ComboSelected is the name of the spreadsheet column mapped to this
                            ' control, and "" means unmapped. A DBNull or empty cell leaves the
                            ' field untouched and does not mark the row as filled.
                            If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                Try
                                    ' The control name must equal an ARTIKEL column name.
                                    ' cleanUpData gets the column's type and MaxLength so it can
                                    ' convert and trim the cell. MaxLength is -1 for columns that
                                    ' are not strings.
                                    artikelItem(c.Name) = MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ARTIKEL.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ARTIKEL.Columns(c.Name).MaxLength)
                                    artikelEmpty = False
                                Catch ex As InvalidCastException
                                    ' A cast failure only shows a message. The field stays unset
                                    ' and its flag is not cleared, and processing of this row
                                    ' continues.
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                                Catch ex As ArgumentException
                                    ' An ArgumentException asks the user through
                                    ' displayDutcherror. False ends the import for all remaining
                                    ' rows, and rows already added stay in the dataset.
                                    If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                                        ' This leaves the method from inside both loops. The
                                        ' ARTIKEL row being built for this spreadsheet row has not
                                        ' been added yet and is lost. Because the bar is only
                                        ' updated at the end of a row, the progress bar still
                                        ' shows the previous row's number.
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End With
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                ' Reached after the For Each has been left, so the controls after the failing one
                ' on this tab are not read for this row. When displayDutcherror returns False the
                ' whole import stops. Rows already added to dsKING_ARTIKELEN stay there.
                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try

            ' The loop variable is typed LabelDropDown, so each control on this tab is cast to it.
            ' The tab must contain only LabelDropDown controls.
            For Each c As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("Art_Artikelen2").Controls
                ' Unlike Art_Artikelen1, this loop has no outer Try. A FormatException from
                ' cleanUpData, or any exception raised outside the inner Try, leaves the method
                ' instead of being reported through displayDutcherror.
                If c.ComboSelected <> "" AndAlso (Not erow(c.ComboSelected) Is DBNull.Value And erow(c.ComboSelected).ToString <> "") Then
                    Try
                        ' This writes into the same artikelItem as Art_Artikelen1, so a control on
                        ' this tab clears artikelEmpty in the same way. The article row is added
                        ' only once, after all five article tabs have been read.
                        artikelItem(c.Name) = MainForm.cleanUpData(erow(c.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ARTIKEL.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ARTIKEL.Columns(c.Name).MaxLength)
                        artikelEmpty = False
                    Catch ex As InvalidCastException
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                    Catch ex As ArgumentException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                End If
            Next

            ' This tab is read exactly like Art_Artikelen2. Its control names must also be ARTIKEL
            ' columns, because the type and length passed to cleanUpData come from
            ' ARTIKEL.Columns(c.Name).
            For Each c As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("Art_Artikelen3").Controls
                If c.ComboSelected <> "" AndAlso (Not erow(c.ComboSelected) Is DBNull.Value And erow(c.ComboSelected).ToString <> "") Then
                    Try
                        artikelItem(c.Name) = MainForm.cleanUpData(erow(c.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ARTIKEL.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ARTIKEL.Columns(c.Name).MaxLength)
                        artikelEmpty = False
                    Catch ex As InvalidCastException
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                    Catch ex As ArgumentException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                End If
            Next

            ' Although these settings have a tab of their own, each mapped value is a column of
            ' ARTIKEL and not of a separate table. It only reaches the dataset when the article
            ' row is added.
            For Each c As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("Art_Serienummers").Controls
                If c.ComboSelected <> "" AndAlso (Not erow(c.ComboSelected) Is DBNull.Value And erow(c.ComboSelected).ToString <> "") Then
                    Try
                        artikelItem(c.Name) = MainForm.cleanUpData(erow(c.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ARTIKEL.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ARTIKEL.Columns(c.Name).MaxLength)
                        artikelEmpty = False
                    Catch ex As InvalidCastException
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                    Catch ex As ArgumentException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                End If
            Next

            ' Handled the same way as Art_Serienummers: these fields are ARTIKEL columns. A value
            ' on this tab alone is enough for the article row to be added.
            For Each c As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("Art_Partijenregistratie").Controls
                If c.ComboSelected <> "" AndAlso (Not erow(c.ComboSelected) Is DBNull.Value And erow(c.ComboSelected).ToString <> "") Then
                    Try
                        artikelItem(c.Name) = MainForm.cleanUpData(erow(c.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ARTIKEL.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ARTIKEL.Columns(c.Name).MaxLength)
                        artikelEmpty = False
                    Catch ex As InvalidCastException
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                    Catch ex As ArgumentException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                End If
            Next

            ' An article row is only added when at least one of the article tabs gave a value. The
            ' Art_Artikelen tabs, Art_Serienummers and Art_Partijenregistratie all write into this
            ' same row.
            If artikelEmpty = False Then
                ' The article is added before any section parent, because each parent copies
                ' artikelItem.ARTIKEL_Id. When this branch is skipped, the section parents of this
                ' spreadsheet row are skipped too, except the purchase-unit parent. Children can
                ' still be added, and they then attach to parents left by earlier rows.
                MainForm.dsKING_ARTIKELEN.ARTIKEL.AddARTIKELRow(artikelItem)
            End If

            Dim EanCodesEmpty As Boolean = True

            ' The EAN tab sets its own flag, EanCodesEmpty. A filled EAN cell on a spreadsheet row
            ' whose article tabs are all empty therefore still produces an ART_EANCODE row.
            Try
                For Each c As Control In MainForm.comboboxTabControl.TabPages("Art_EanCode").Controls
                    If c.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                        With DirectCast(c, LabelDropDown.LabelDropDown)
                            ' The EAN tab is handled like the article tab. A mapped, non-empty
                            ' cell writes into the single EAN child row and clears
                            ' EanCodesEmpty.
                            If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                Try
                                    ' Control names on this tab must be ART_EANCODE columns. The
                                    ' type and MaxLength given to cleanUpData come from that
                                    ' table, not from ARTIKEL.
                                    artikelEanCodeItem(c.Name) = MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_EANCODE.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_EANCODE.Columns(c.Name).MaxLength)
                                    EanCodesEmpty = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End With
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try

            ' The EANCODES parent is only added when both the article and an EAN value exist for
            ' this spreadsheet row.
            If artikelEmpty = False And EanCodesEmpty = False Then
                ' ARTIKEL_Id is copied again here, after the article row has been added to its
                ' table. The code does not rely only on the value preset when the rows were
                ' created.
                artikelEanCodesItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                MainForm.dsKING_ARTIKELEN.ART_EANCODES.AddART_EANCODESRow(artikelEanCodesItem)
            End If

            If EanCodesEmpty = False Then
                ' The child is linked to the last row of the parent table, which is the row just
                ' added when the condition above held. The parent add must therefore stay before
                ' this lookup. When the parent table is still empty (-1), the child keeps the id
                ' preset on it when the rows were created.
                Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_EANCODES.Rows.Count - 1
                ' If no parent was added because the article row was empty, the last row is a
                ' parent from an earlier spreadsheet row. For example, suppose spreadsheet rows 1
                ' and 2 both have an EAN value but row 2 fills no article field. Then both EAN
                ' children point to the parent added for row 1.
                If rowcount <> -1 Then
                    ' Item returns an Object, which is converted to the typed ART_EANCODES_Id
                    ' property when it is assigned.
                    artikelEanCodeItem.ART_EANCODES_Id = MainForm.dsKING_ARTIKELEN.ART_EANCODES.Rows(rowcount).Item("ART_EANCODES_Id")
                End If
                ' The child is added whenever EanCodesEmpty is False, even when no parent was
                ' added for this spreadsheet row.
                MainForm.dsKING_ARTIKELEN.ART_EANCODE.AddART_EANCODERow(artikelEanCodeItem)
            End If

            Dim VerkoopEenhedenEmpty As Boolean = True

            Try
                ' Sales units follow the EAN pattern. The fields go into the single
                ' artikelVerkoopeenheidItem, and the ART_VERKOOPEENHEDEN parent is only added
                ' together with an article.
                For Each c As Control In MainForm.comboboxTabControl.TabPages("Art_Verkoopeenheid").Controls
                    If c.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                        With DirectCast(c, LabelDropDown.LabelDropDown)
                            If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                Try
                                    ' Control names on this tab must be ART_VERKOOPEENHEID
                                    ' columns.
                                    artikelVerkoopeenheidItem(c.Name) = MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEID.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEID.Columns(c.Name).MaxLength)
                                    VerkoopEenhedenEmpty = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End With
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try

            ' The sales-unit parent needs both an article and a sales-unit value for this
            ' spreadsheet row.
            If artikelEmpty = False And VerkoopEenhedenEmpty = False Then
                artikelVerkoopeenhedenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEDEN.AddART_VERKOOPEENHEDENRow(artikelVerkoopeenhedenItem)
            End If

            If VerkoopEenhedenEmpty = False Then
                Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEDEN.Rows.Count - 1
                If rowcount <> -1 Then
                    ' This spells the column as ART_VERKOOPEENHEDEN_ID. A DataColumnCollection
                    ' lookup by name falls back to a case-insensitive match, so it reads the same
                    ' column as the _Id spelling used elsewhere, as long as no second column
                    ' differs from it only in case.
                    artikelVerkoopeenheidItem.ART_VERKOOPEENHEDEN_Id = MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEDEN.Rows(rowcount).Item("ART_VERKOOPEENHEDEN_ID")
                End If
                MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEID.AddART_VERKOOPEENHEIDRow(artikelVerkoopeenheidItem)
            End If

            Dim InkoopGegevensEmpty As Boolean = True

            Try
                ' Purchase-data fields fill the middle row of the purchase chain,
                ' artikelInkoopGegevenItem. That row later also becomes the parent of the purchase
                ' units.
                For Each c As Control In MainForm.comboboxTabControl.TabPages("Art_inkoopgegevens").Controls
                    If c.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                        With DirectCast(c, LabelDropDown.LabelDropDown)
                            If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                Try
                                    artikelInkoopGegevenItem(c.Name) = MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVEN.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVEN.Columns(c.Name).MaxLength)
                                    InkoopGegevensEmpty = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End With
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try

            ' The purchase-data parent needs both an article and a purchase-data value for this
            ' spreadsheet row.
            If artikelEmpty = False And InkoopGegevensEmpty = False Then
                artikelInkoopGegevensItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVENS.AddART_INKOOPGEGEVENSRow(artikelInkoopGegevensItem)
            End If

            If InkoopGegevensEmpty = False Then
                ' For example, with one ART_INKOOPGEGEVENS row added so far, rowcount is 0 and the
                ' child takes the id from Rows(0).
                Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVENS.Rows.Count - 1
                If rowcount <> -1 Then
                    artikelInkoopGegevenItem.ART_INKOOPGEGEVENS_Id = MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVENS.Rows(rowcount).Item("ART_INKOOPGEGEVENS_Id")
                End If
                ' After this add, artikelInkoopGegevenItem is in its table. The purchase-unit
                ' parent below relies on that when it copies ART_INKOOPGEGEVEN_Id.
                MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVEN.AddART_INKOOPGEGEVENRow(artikelInkoopGegevenItem)
            End If

            Dim InkoopEenhedenEmpty As Boolean = True

            Try
                ' Purchase units must be read after purchase data. Their parent can only be added
                ' once InkoopGegevensEmpty is known for this spreadsheet row.
                For Each c As Control In MainForm.comboboxTabControl.TabPages("Art_inkoopeenheid").Controls
                    If c.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                        With DirectCast(c, LabelDropDown.LabelDropDown)
                            If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                Try
                                    artikelInkoopEenheidItem(c.Name) = MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEID.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEID.Columns(c.Name).MaxLength)
                                    InkoopEenhedenEmpty = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End With
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try

            ' Purchase units hang under the purchase-data row, not under the article. Their parent
            ' therefore depends on InkoopGegevensEmpty and takes its id from
            ' artikelInkoopGegevenItem.
            If InkoopGegevensEmpty = False And InkoopEenhedenEmpty = False Then
                artikelInkoopEenheidenItem.ART_INKOOPGEGEVEN_Id = artikelInkoopGegevenItem.ART_INKOOPGEGEVEN_Id
                ' InkoopGegevensEmpty is False only after artikelInkoopGegevenItem has been added
                ' above. This parent therefore always refers to a purchase-data row of the current
                ' spreadsheet row, whether or not the article row was added.
                MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEDEN.AddART_INKOOPEENHEDENRow(artikelInkoopEenheidenItem)
            End If

            If InkoopEenhedenEmpty = False Then
                ' For example, once the first purchase-unit parent of the import has been added,
                ' Count is 1, rowcount is 0 and the child takes the id of Rows(0). The Else branch
                ' that sets 0 is reached only while no such parent exists yet.
                Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEDEN.Rows.Count - 1
                If rowcount <> -1 Then
                    artikelInkoopEenheidItem.ART_INKOOPEENHEDEN_Id = MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEDEN.Rows(rowcount).Item("ART_INKOOPEENHEDEN_Id")
                Else
                    ' Unlike the other children, an empty ART_INKOOPEENHEDEN table gives an
                    ' explicit parent id of 0 here.
                    artikelInkoopEenheidItem.ART_INKOOPEENHEDEN_Id = 0
                End If
                MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEID.AddART_INKOOPEENHEIDRow(artikelInkoopEenheidItem)
            End If

            Dim MagazijnenEmpty As Boolean = True

            Try
                ' Warehouse fields follow the same pattern. Control names on this tab must be
                ' ART_MAGAZIJN columns.
                For Each c As Control In MainForm.comboboxTabControl.TabPages("Art_Magazijngegevens").Controls
                    If c.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                        With DirectCast(c, LabelDropDown.LabelDropDown)
                            If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                Try
                                    artikelMagazijnItem(c.Name) = MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_MAGAZIJN.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_MAGAZIJN.Columns(c.Name).MaxLength)
                                    MagazijnenEmpty = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End With
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try

            ' The warehouse parent needs both an article and a warehouse value for this
            ' spreadsheet row.
            If artikelEmpty = False And MagazijnenEmpty = False Then
                artikelMagazijnenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                MainForm.dsKING_ARTIKELEN.ART_MAGAZIJNEN.AddART_MAGAZIJNENRow(artikelMagazijnenItem)
            End If

            If MagazijnenEmpty = False Then
                Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_MAGAZIJNEN.Rows.Count - 1
                If rowcount <> -1 Then
                    artikelMagazijnItem.ART_MAGAZIJNEN_Id = MainForm.dsKING_ARTIKELEN.ART_MAGAZIJNEN.Rows(rowcount).Item("ART_MAGAZIJNEN_Id")
                End If
                MainForm.dsKING_ARTIKELEN.ART_MAGAZIJN.AddART_MAGAZIJNRow(artikelMagazijnItem)
            End If

            Dim TaalomschrijvingenEmpty As Boolean = True

            Try
                ' This tab gives one ART_TAALOMSCHRIJVING child per spreadsheet row, and its
                ' control names must be columns of that table. More descriptions for the same
                ' article come from the art_taalomschrijvingextra tabs handled later.
                For Each c As Control In MainForm.comboboxTabControl.TabPages("Art_Taalomschrijvingen").Controls
                    If c.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                        With DirectCast(c, LabelDropDown.LabelDropDown)
                            If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                Try
                                    artikelTaalOmschrijvingItem(c.Name) = MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVING.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVING.Columns(c.Name).MaxLength)
                                    TaalomschrijvingenEmpty = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End With
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try

            ' The language-description parent needs both an article and a description value for
            ' this spreadsheet row.
            If artikelEmpty = False And TaalomschrijvingenEmpty = False Then
                artikelTaalomschrijvingenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVINGEN.AddART_TAALOMSCHRIJVINGENRow(artikelTaalomschrijvingenItem)
            End If

            If TaalomschrijvingenEmpty = False Then
                Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVINGEN.Rows.Count - 1
                If rowcount <> -1 Then
                    artikelTaalOmschrijvingItem.ART_TAALOMSCHRIJVINGEN_Id = MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVINGEN.Rows(rowcount).Item("ART_TAALOMSCHRIJVINGEN_Id")
                End If
                MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVING.AddART_TAALOMSCHRIJVINGRow(artikelTaalOmschrijvingItem)
            End If

            Dim VolgArtikelenEmpty As Boolean = True

            Try
                ' This tab gives one ART_VOLGARTIKEL row per spreadsheet row, and its control
                ' names must be columns of that table. More rows of this kind come from the
                ' art_volgartikelextra tabs.
                For Each c As Control In MainForm.comboboxTabControl.TabPages("Art_Volgartikelen").Controls
                    If c.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                        With DirectCast(c, LabelDropDown.LabelDropDown)
                            If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                Try
                                    artikelVolgArtikelItem(c.Name) = MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKEL.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKEL.Columns(c.Name).MaxLength)
                                    VolgArtikelenEmpty = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End With
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try

            ' The follow-up article parent needs both an article and a follow-up value for this
            ' spreadsheet row.
            If artikelEmpty = False And VolgArtikelenEmpty = False Then
                artikelVolgArtikelenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKELEN.AddART_VOLGARTIKELENRow(artikelVolgArtikelenItem)
            End If

            If VolgArtikelenEmpty = False Then
                Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKELEN.Rows.Count - 1
                If rowcount <> -1 Then
                    artikelVolgArtikelItem.ART_VOLGARTIKELEN_Id = MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKELEN.Rows(rowcount).Item("ART_VOLGARTIKELEN_Id")
                End If
                MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKEL.AddART_VOLGARTIKELRow(artikelVolgArtikelItem)
            End If

            Dim VrijeRubriekenEmpty As Boolean = True
            Try
                ' Free fields are stored as name/value pairs, not by column name. The control's
                ' name is only passed on to cleanUpData and displayDutcherror, and it does not
                ' choose the target column.
                For Each c As Control In MainForm.comboboxTabControl.TabPages("Art_VrijeRubrieken").Controls
                    If c.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                        With DirectCast(c, LabelDropDown.LabelDropDown)
                            ' Free fields on the main tab are only read when the ART_VRIJERUBRIEK
                            ' control itself has a column selected, in addition to the control
                            ' being handled.
                            If .ComboSelected <> "" AndAlso MainForm.ART_VRIJERUBRIEK.ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                Try
                                    ' The name is the mapped spreadsheet column name with
                                    ' "ART_VRIJERUBRIEK_" removed, not the cell content. For
                                    ' example, column "ART_VRIJERUBRIEK_Kleur" gives name "Kleur".
                                    ' Only the value below comes from the cell.
                                    artikelVrijeRubriekItem.ART_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(.ComboSelected, "ART_VRIJERUBRIEK_", ""), c.Name, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_NAAM").MaxLength)

                                    ' The check boxes choose how the value is written. Number
                                    ' swaps a decimal comma for a dot, so "12,5" becomes "12.5".
                                    ' Date writes "yyyy-MM-dd" and time writes "HH:mm". Without a
                                    ' box checked, the cleaned value is stored as it is. The first
                                    ' branch whose box is checked wins.
                                    If MainForm.ART_CHCK_VRIJERUBRIEK_GETAL.Checked = True Then
                                        ' The cell still passes through cleanUpData first, and the
                                        ' comma swap is applied to its string form. A value that
                                        ' already has a dot and no comma is therefore stored
                                        ' unchanged.
                                        artikelVrijeRubriekItem.ART_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                    ElseIf MainForm.ART_CHCK_VRIJERUBRIEK_DATUM.Checked = True Then
                                        Dim tmpdate As DateTime
                                        ' DateTime.Parse uses the current culture, so how day and
                                        ' month are read depends on the machine's regional
                                        ' settings. Text it cannot parse throws FormatException,
                                        ' which only the outer handler catches.
                                        tmpdate = DateTime.Parse(CStr(MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        ' Only the date part is kept, so a time in the cell is
                                        ' lost.
                                        artikelVrijeRubriekItem.ART_VRIJERUBRIEK_WAARDE = tmpdate.ToString("yyyy-MM-dd")
                                    ElseIf MainForm.ART_CHCK_VRIJERUBRIEK_TIJD.Checked = True Then
                                        Dim tmpdate As DateTime
                                        tmpdate = DateTime.Parse(CStr(MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        ' Only hours and minutes are kept, in 24-hour form. A
                                        ' parsed 2:30:45 PM becomes 14:30, and any date part is
                                        ' dropped.
                                        artikelVrijeRubriekItem.ART_VRIJERUBRIEK_WAARDE = tmpdate.ToString("HH:mm")
                                    Else
                                        artikelVrijeRubriekItem.ART_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").MaxLength)
                                    End If

                                    ' Every mapped control on this tab writes into the same
                                    ' artikelVrijeRubriekItem. With two filled controls, the later
                                    ' one's name and value replace the earlier one's, so this tab
                                    ' gives at most one free-field row per spreadsheet row.
                                    VrijeRubriekenEmpty = False
                                Catch ex As InvalidCastException
                                    ' Here a cast failure goes through displayDutcherror with the
                                    ' control name, instead of the plain message box used on the
                                    ' other tabs. Only InvalidCastException is caught per control.
                                    ' An ArgumentException from cleanUpData reaches the outer Try,
                                    ' which does not catch it either.
                                    If MainForm.displayDutcherror(LineCounter, ex.Message.ToString, c.Name) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End With
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                ' A FormatException, for example from DateTime.Parse, lands here after leaving the
                ' For Each. The remaining controls on this tab are then not read for this
                ' spreadsheet row. The row is still added if an earlier control already cleared
                ' the flag.
                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try

            ' The free-field parent needs both an article and a free-field value for this
            ' spreadsheet row.
            If artikelEmpty = False And VrijeRubriekenEmpty = False Then
                artikelVrijeRubriekenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEKEN.AddART_VRIJERUBRIEKENRow(artikelVrijeRubriekenItem)
            End If

            If VrijeRubriekenEmpty = False Then
                Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEKEN.Rows.Count - 1
                If rowcount <> -1 Then
                    artikelVrijeRubriekItem.ART_VRIJERUBRIEKEN_Id = MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEKEN.Rows(rowcount).Item("ART_VRIJERUBRIEKEN_Id")
                End If
                MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.AddART_VRIJERUBRIEKRow(artikelVrijeRubriekItem)
            End If

            Dim WebWinkelEmpty As Boolean = True

            Try
                ' Webshop fields fill artikelWebwinkelItem. VERWIJDERARTWEBWINKEL sits on this
                ' same tab but is kept out of the field loop below.
                For Each c As Control In MainForm.comboboxTabControl.TabPages("Art_Webwinkel").Controls
                    If c.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                        With DirectCast(c, LabelDropDown.LabelDropDown)
                            ' The VERWIJDERARTWEBWINKEL control is left out of the field mapping.
                            ' It is read separately when the ART_WEBWINKELS parent is added.
                            If .ComboSelected <> "" And Not c Is MainForm.VERWIJDERARTWEBWINKEL AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                Try
                                    ' Control names on this tab must be ART_WEBWINKEL columns.
                                    artikelWebwinkelItem(c.Name) = MainForm.cleanUpData(erow(.ComboSelected), c.Name, MainForm.dsKING_ARTIKELEN.ART_WEBWINKEL.Columns(c.Name).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_WEBWINKEL.Columns(c.Name).MaxLength)
                                    WebWinkelEmpty = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", LineCounter, ex.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End With
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try

            ' The webshop parent needs both an article and a webshop value for this spreadsheet
            ' row.
            If artikelEmpty = False And WebWinkelEmpty = False Then
                artikelWebwinkelsItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                ' The delete marker is read only while adding the webshop parent, so it has an
                ' effect only for spreadsheet rows that also fill a webshop field.
                If MainForm.VERWIJDERARTWEBWINKEL.ComboSelected <> "" AndAlso (Not erow(MainForm.VERWIJDERARTWEBWINKEL.ComboSelected) Is DBNull.Value And erow(MainForm.VERWIJDERARTWEBWINKEL.ComboSelected).ToString <> "") Then
                    Try
                        ' Only the exact text "1" marks the webshop link for deletion, and any
                        ' other value leaves action unset. A numeric cell holding 1 also gives "1"
                        ' through ToString.
                        If erow(MainForm.VERWIJDERARTWEBWINKEL.ComboSelected).ToString = "1" Then
                            ' action is a column of the ART_WEBWINKELS parent, so the marker is
                            ' stored on the parent row and not on the ART_WEBWINKEL child.
                            artikelWebwinkelsItem.action = "delete"
                        End If
                    Catch ex As InvalidCastException
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERARTWEBWINKEL'", LineCounter, ex.Message))
                    Catch ex As ArgumentException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                End If
                ' The parent is added after the delete check, so the action value is already on
                ' the row when it enters the table.
                MainForm.dsKING_ARTIKELEN.ART_WEBWINKELS.AddART_WEBWINKELSRow(artikelWebwinkelsItem)
            End If

            If WebWinkelEmpty = False Then
                Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_WEBWINKELS.Rows.Count - 1
                If rowcount <> -1 Then
                    artikelWebwinkelItem.ART_WEBWINKELS_Id = MainForm.dsKING_ARTIKELEN.ART_WEBWINKELS.Rows(rowcount).Item("ART_WEBWINKELS_Id")
                End If
                MainForm.dsKING_ARTIKELEN.ART_WEBWINKEL.AddART_WEBWINKELRow(artikelWebwinkelItem)
            End If

            'Next Tabs extra's
            Dim extraInkoopGegevenCreated As Boolean = False
            ' Extra tabs are recognised by a substring of their name and handled in TabPages
            ' order. That order decides which purchase-data row a purchase-unit extra tab hangs
            ' under. A name that contains more than one keyword is handled only by the first
            ' matching branch.
            For Each extratab As TabPage In MainForm.comboboxTabControl.TabPages
                ' Contains is case-sensitive. None of the main tab names used above contain these
                ' lowercase keywords, so each page is handled either by the main code or by at
                ' most one branch here.
                If extratab.Name.Contains("art_vrextra") Then
                    Dim vrextraEmpty As Boolean = True

                    ' Each free-field extra tab gets a fresh child row, so the row added by the
                    ' main tab or an earlier extra tab is not overwritten.
                    artikelVrijeRubriekItem = MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.NewART_VRIJERUBRIEKRow
                    ' Until the last-row lookup below replaces it, the parent id is the one read
                    ' from the main tab's parent row, whether or not that parent was added.
                    artikelVrijeRubriekItem.ART_VRIJERUBRIEKEN_Id = artikelVrijeRubriekenItem.ART_VRIJERUBRIEKEN_Id
                    ' Nothing assigned to a Boolean is False, so each flag stays False until a
                    ' matching checked box is found.
                    Dim GETALchecked As Boolean = Nothing
                    Dim DATUMchecked As Boolean = Nothing
                    Dim TIJDchecked As Boolean = Nothing
                    ' Finds the value type for this tab. The first checked box whose name contains
                    ' GETAL, DATUM or TIJD decides it and stops the scan. A checked box with none
                    ' of these words does not stop it. With no match, all three stay False and the
                    ' value is stored unformatted.
                    Try
                        For Each tabcontrol As Control In MainForm.comboboxTabControl.TabPages(extratab.Name).Controls
                            If tabcontrol.GetType() Is GetType(CheckBox) Then
                                If DirectCast(tabcontrol, CheckBox).Checked() = True Then
                                    If tabcontrol.Name.ToString.Contains("GETAL") Then
                                        GETALchecked = True
                                        Exit For
                                    ElseIf tabcontrol.Name.ToString.Contains("DATUM") Then
                                        DATUMchecked = True
                                        Exit For
                                    ElseIf tabcontrol.Name.ToString.Contains("TIJD") Then
                                        TIJDchecked = True
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    Catch ex As InvalidCastException

                    End Try

                    Try
                        For Each tabcontrol As Control In MainForm.comboboxTabControl.TabPages(extratab.Name).Controls
                            ' Only drop-downs whose name contains ART_VRIJERUBRIEK are read, so
                            ' other drop-downs on a free-field extra tab are ignored.
                            If tabcontrol.GetType() Is GetType(LabelDropDown.LabelDropDown) AndAlso DirectCast(tabcontrol, LabelDropDown.LabelDropDown).Name.Contains("ART_VRIJERUBRIEK") Then
                                With DirectCast(tabcontrol, LabelDropDown.LabelDropDown)
                                    If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                        Try
                                            ' As on the main free-field tab, every matching
                                            ' drop-down writes the same NAAM and WAARDE fields.
                                            ' The last filled one on this tab decides the tab's
                                            ' single row.
                                            artikelVrijeRubriekItem.ART_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(.ComboSelected, "ART_VRIJERUBRIEK_", ""), .Name, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_NAAM").MaxLength)

                                            ' The three flags come from this extra tab's own check
                                            ' boxes. The main tab's ART_CHCK_VRIJERUBRIEK boxes
                                            ' play no part here.
                                            If GETALchecked = True Then
                                                artikelVrijeRubriekItem.ART_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                            ElseIf DATUMchecked = True Then
                                                Dim tmpdate As DateTime
                                                tmpdate = DateTime.Parse(CStr(MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                artikelVrijeRubriekItem.ART_VRIJERUBRIEK_WAARDE = tmpdate.ToString("yyyy-MM-dd")
                                            ElseIf TIJDchecked = True Then
                                                Dim tmpdate As DateTime
                                                tmpdate = DateTime.Parse(CStr(MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                artikelVrijeRubriekItem.ART_VRIJERUBRIEK_WAARDE = tmpdate.ToString("HH:mm")
                                            Else
                                                artikelVrijeRubriekItem.ART_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.Columns("ART_VRIJERUBRIEK_WAARDE").MaxLength)
                                            End If

                                            vrextraEmpty = False
                                        Catch ex As InvalidCastException
                                            ' An InvalidCastException is reported with the
                                            ' control's name. A FormatException from
                                            ' DateTime.Parse is not caught here. It goes to the
                                            ' outer handler and ends the scan of this tab.
                                            If MainForm.displayDutcherror(LineCounter, ex.Message.ToString, .Name) = False Then
                                                Exit Sub
                                            End If
                                        End Try
                                    End If
                                End With
                            End If
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    ' Only the first tab of this kind that has data adds the shared parent.
                    ' Clearing the flag makes later extra tabs of the same kind attach to it
                    ' instead of adding another parent.
                    If VrijeRubriekenEmpty = True And vrextraEmpty = False Then
                        ' Unlike the main tab, this does not check artikelEmpty. The parent is
                        ' added with the current ARTIKEL_Id even when the article row was not
                        ' added. Clearing the flag also keeps this same row object from being
                        ' added a second time, which its table would reject with an
                        ' ArgumentException.
                        artikelVrijeRubriekenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                        MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEKEN.AddART_VRIJERUBRIEKENRow(artikelVrijeRubriekenItem)
                        VrijeRubriekenEmpty = False
                    End If

                    ' The child is added even when the flag was already False because the main tab
                    ' had data. In that case it attaches to the newest ART_VRIJERUBRIEKEN row,
                    ' which belongs to an earlier spreadsheet row if this row's article was empty.
                    If vrextraEmpty = False Then
                        'check rowcounts
                        Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEKEN.Rows.Count - 1
                        If rowcount <> -1 Then
                            artikelVrijeRubriekItem.ART_VRIJERUBRIEKEN_Id = MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEKEN.Rows(rowcount).Item("ART_VRIJERUBRIEKEN_Id")
                        End If
                        MainForm.dsKING_ARTIKELEN.ART_VRIJERUBRIEK.AddART_VRIJERUBRIEKRow(artikelVrijeRubriekItem)
                    End If
                ElseIf extratab.Name.Contains("art_taalomschrijvingextra") Then
                    ' Language-description extra tabs map controls to ART_TAALOMSCHRIJVING columns
                    ' by name. Several descriptions, each from its own tab, can therefore hang
                    ' under one ART_TAALOMSCHRIJVINGEN parent for the same article.
                    Dim oTaalomschrijvingenEmpty As Boolean = True
                    ' A fresh child row per extra tab, preset to the main language-description
                    ' parent id until the last-row lookup below replaces it.
                    artikelTaalOmschrijvingItem = MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVING.NewART_TAALOMSCHRIJVINGRow
                    artikelTaalOmschrijvingItem.ART_TAALOMSCHRIJVINGEN_Id = artikelTaalomschrijvingenItem.ART_TAALOMSCHRIJVINGEN_Id
                    Try
                        For Each tabcontrol As Control In MainForm.comboboxTabControl.TabPages(extratab.Name).Controls
                            ' Any exception raised while handling this control is reported by the
                            ' catch below; unless the user stops the import, the control is skipped
                            ' and the scan continues with
                            ' the next one. This covers a control whose stripped name is not a
                            ' column, and a FormatException from cleanUpData, which therefore
                            ' never reaches the outer FormatException handler. A tab named exactly
                            ' "art_taalomschrijvingextra" gives an empty suffix; String.Replace
                            ' then throws ArgumentException, so such a tab fills nothing.
                            Try
                                If tabcontrol.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                                    With DirectCast(tabcontrol, LabelDropDown.LabelDropDown)
                                        If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                            Try
                                                ' The target column is the control name with the
                                                ' tab's suffix removed, and the suffix is the tab
                                                ' name minus "art_taalomschrijvingextra". For
                                                ' example, tab "art_taalomschrijvingextra2" gives
                                                ' suffix "2", so control "ABC2" fills column "ABC".
                                                ' Replace removes every occurrence of the suffix, so
                                                ' a column whose own name contains the suffix text
                                                ' no longer matches its control.
                                                artikelTaalOmschrijvingItem(.Name.Replace(extratab.Name.Replace("art_taalomschrijvingextra", ""), "")) = MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVING.Columns(.Name.Replace(extratab.Name.Replace("art_taalomschrijvingextra", ""), "")).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVING.Columns(.Name.Replace(extratab.Name.Replace("art_taalomschrijvingextra", ""), "")).MaxLength)
                                                oTaalomschrijvingenEmpty = False
                                            Catch ex As InvalidCastException
                                                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString, .Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End With
                                End If
                            Catch ex As Exception
                                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString, tabcontrol.Name) = False Then
                                    Exit Sub
                                End If
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    ' The shared parent is added only if no earlier tab of this kind had data for
                    ' this spreadsheet row. artikelEmpty is not checked here.
                    If TaalomschrijvingenEmpty = True And oTaalomschrijvingenEmpty = False Then
                        artikelTaalomschrijvingenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                        MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVINGEN.AddART_TAALOMSCHRIJVINGENRow(artikelTaalomschrijvingenItem)
                        TaalomschrijvingenEmpty = False
                    End If

                    If oTaalomschrijvingenEmpty = False Then
                        'check rowcounts
                        Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVINGEN.Rows.Count - 1
                        If rowcount <> -1 Then
                            artikelTaalOmschrijvingItem.ART_TAALOMSCHRIJVINGEN_Id = MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVINGEN.Rows(rowcount).Item("ART_TAALOMSCHRIJVINGEN_Id")
                        End If
                        MainForm.dsKING_ARTIKELEN.ART_TAALOMSCHRIJVING.AddART_TAALOMSCHRIJVINGRow(artikelTaalOmschrijvingItem)
                    End If


                ElseIf extratab.Name.Contains("art_eanextra") Then
                    Dim oEanCodesEmpty As Boolean = True
                    ' A fresh EAN child row per extra tab, so the main tab's row is not
                    ' overwritten.
                    artikelEanCodeItem = MainForm.dsKING_ARTIKELEN.ART_EANCODE.NewART_EANCODERow
                    artikelEanCodeItem.ART_EANCODES_Id = artikelEanCodesItem.ART_EANCODES_Id
                    Try
                        For Each tabcontrol As Control In MainForm.comboboxTabControl.TabPages(extratab.Name).Controls
                            ' Unlike the language-description extra tab, an exception on one
                            ' control is swallowed and that control is skipped. A tab named
                            ' exactly "art_eanextra" has an empty suffix, which String.Replace
                            ' rejects, so none of its controls are applied.
                            Try
                                If tabcontrol.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                                    With DirectCast(tabcontrol, LabelDropDown.LabelDropDown)
                                        If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                            Try
                                                ' Column is the control name minus the suffix taken
                                                ' from the tab name. For example, tab
                                                ' "art_eanextra3" gives suffix "3", so control
                                                ' "ABC3" fills column "ABC".
                                                artikelEanCodeItem(.Name.Replace(extratab.Name.Replace("art_eanextra", ""), "")) = MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_EANCODE.Columns(.Name.Replace(extratab.Name.Replace("art_eanextra", ""), "")).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_EANCODE.Columns(.Name.Replace(extratab.Name.Replace("art_eanextra", ""), "")).MaxLength)
                                                oEanCodesEmpty = False
                                            Catch ex As InvalidCastException
                                                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString, .Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End With
                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                    'Only copy master if the subdata if filled

                    If EanCodesEmpty = True And oEanCodesEmpty = False Then
                        ' As for language descriptions, the first tab of this kind with data adds
                        ' the shared EAN parent, whether or not the article row was added.
                        artikelEanCodesItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                        MainForm.dsKING_ARTIKELEN.ART_EANCODES.AddART_EANCODESRow(artikelEanCodesItem)
                        EanCodesEmpty = False
                    End If

                    If oEanCodesEmpty = False Then
                        'check rowcounts
                        Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_EANCODES.Rows.Count - 1
                        If rowcount <> -1 Then
                            artikelEanCodeItem.ART_EANCODES_Id = MainForm.dsKING_ARTIKELEN.ART_EANCODES.Rows(rowcount).Item("ART_EANCODES_Id")
                        End If
                        ' Each EAN extra tab with data adds its own ART_EANCODE row. One article
                        ' can thus get several EAN codes, all under the newest ART_EANCODES row.
                        MainForm.dsKING_ARTIKELEN.ART_EANCODE.AddART_EANCODERow(artikelEanCodeItem)
                    End If
                ElseIf extratab.Name.Contains("art_verkoopeenheidextra") Then
                    Dim oVerkoopEenhedenEmpty As Boolean = True
                    ' Sales-unit extra tabs work like the EAN extra tabs. Each gets a fresh child
                    ' row, and each column is the control name minus the tab's suffix. Any
                    ' exception on one control, other than the InvalidCastException reported
                    ' below, is swallowed and that control is skipped. For example, tab
                    ' art_verkoopeenheidextra4 maps control ABC4 to column ABC.
                    artikelVerkoopeenheidItem = MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEID.NewART_VERKOOPEENHEIDRow
                    artikelVerkoopeenheidItem.ART_VERKOOPEENHEDEN_Id = artikelVerkoopeenhedenItem.ART_VERKOOPEENHEDEN_Id
                    Try
                        For Each tabcontrol As Control In MainForm.comboboxTabControl.TabPages(extratab.Name).Controls
                            Try
                                If tabcontrol.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                                    With DirectCast(tabcontrol, LabelDropDown.LabelDropDown)
                                        If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                            Try
                                                artikelVerkoopeenheidItem(.Name.Replace(extratab.Name.Replace("art_verkoopeenheidextra", ""), "")) = MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEID.Columns(.Name.Replace(extratab.Name.Replace("art_verkoopeenheidextra", ""), "")).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEID.Columns(.Name.Replace(extratab.Name.Replace("art_verkoopeenheidextra", ""), "")).MaxLength)
                                                oVerkoopEenhedenEmpty = False
                                            Catch ex As InvalidCastException
                                                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString, .Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End With
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                    'Only copy master if the subdata if filled

                    If VerkoopEenhedenEmpty = True And oVerkoopEenhedenEmpty = False Then
                        ' The first sales-unit tab with data for this spreadsheet row adds the
                        ' parent. Later ones find VerkoopEenhedenEmpty False and only add
                        ' children.
                        artikelVerkoopeenhedenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                        MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEDEN.AddART_VERKOOPEENHEDENRow(artikelVerkoopeenhedenItem)
                        VerkoopEenhedenEmpty = False
                    End If

                    If oVerkoopEenhedenEmpty = False Then
                        Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEDEN.Rows.Count - 1
                        If rowcount <> -1 Then
                            artikelVerkoopeenheidItem.ART_VERKOOPEENHEDEN_Id = MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEDEN.Rows(rowcount).Item("ART_VERKOOPEENHEDEN_Id")
                        End If
                        MainForm.dsKING_ARTIKELEN.ART_VERKOOPEENHEID.AddART_VERKOOPEENHEIDRow(artikelVerkoopeenheidItem)
                    End If
                ElseIf extratab.Name.Contains("art_inkoopgegevenextra") Then
                    Dim oInkoopGegevensEmpty As Boolean = True
                    ' Rebinding artikelInkoopGegevenItem drops the reference to the main tab's
                    ' purchase-data row. From here on, and for any purchase-unit extra tab that
                    ' follows, this new row is the current purchase-data row.
                    artikelInkoopGegevenItem = MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVEN.NewART_INKOOPGEGEVENRow
                    artikelInkoopGegevenItem.ART_INKOOPGEGEVENS_Id = artikelInkoopGegevensItem.ART_INKOOPGEGEVENS_Id
                    Try
                        For Each tabcontrol As Control In MainForm.comboboxTabControl.TabPages(extratab.Name).Controls
                            Try
                                If tabcontrol.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                                    With DirectCast(tabcontrol, LabelDropDown.LabelDropDown)
                                        If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                            Try
                                                artikelInkoopGegevenItem(.Name.Replace(extratab.Name.Replace("art_inkoopgegevenextra", ""), "")) = MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVEN.Columns(.Name.Replace(extratab.Name.Replace("art_inkoopgegevenextra", ""), "")).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVEN.Columns(.Name.Replace(extratab.Name.Replace("art_inkoopgegevenextra", ""), "")).MaxLength)
                                                oInkoopGegevensEmpty = False
                                            Catch ex As InvalidCastException
                                                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString, .Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End With
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    ' The ART_INKOOPGEGEVENS parent is added only when no earlier tab of this kind
                    ' had data for this spreadsheet row. artikelEmpty is not checked.
                    If InkoopGegevensEmpty = True And oInkoopGegevensEmpty = False Then
                        artikelInkoopGegevensItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                        MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVENS.AddART_INKOOPGEGEVENSRow(artikelInkoopGegevensItem)
                        InkoopGegevensEmpty = False
                    End If

                    If oInkoopGegevensEmpty = False Then
                        'check rowcounts
                        Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVENS.Rows.Count - 1
                        If rowcount <> -1 Then
                            ' Links to the newest ART_INKOOPGEGEVENS row, whichever spreadsheet
                            ' row added it. That is the parent just added, or the main tab's
                            ' parent, or one from an earlier row when this row's article was
                            ' empty.
                            artikelInkoopGegevenItem.ART_INKOOPGEGEVENS_Id = MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVENS.Rows(rowcount).Item("ART_INKOOPGEGEVENS_Id")
                        End If
                        ' Flags the new purchase-data row, so the next purchase-unit extra tab
                        ' opens its own ART_INKOOPEENHEDEN parent under it.
                        MainForm.dsKING_ARTIKELEN.ART_INKOOPGEGEVEN.AddART_INKOOPGEGEVENRow(artikelInkoopGegevenItem)
                        'indicates InkoopGegevensItem has been added
                        extraInkoopGegevenCreated = True
                    End If
                ElseIf extratab.Name.Contains("art_inkoopeenheidextra") Then

                    ' A preceding purchase-data extra tab added a new ART_INKOOPGEGEVEN row. This
                    ' opens a new ART_INKOOPEENHEDEN parent under it before the unit fields are
                    ' read, and it does so even when this tab turns out to have no values.
                    ' Resetting the flag makes later unit extra tabs share this parent until
                    ' another purchase-data extra tab adds a row.
                    If extraInkoopGegevenCreated = True Then
                        ' extraInkoopGegevenCreated is declared inside the spreadsheet-row loop. A
                        ' purchase-data extra tab therefore only affects the purchase-unit extra
                        ' tabs of the same spreadsheet row.
                        artikelInkoopEenheidenItem = MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEDEN.NewART_INKOOPEENHEDENRow
                        ' At this point artikelInkoopGegevenItem is the row added by the preceding
                        ' purchase-data extra tab, because that tab rebound the variable. Its
                        ' ART_INKOOPGEGEVEN_Id becomes the new parent's link.
                        artikelInkoopEenheidenItem.ART_INKOOPGEGEVEN_Id = artikelInkoopGegevenItem.ART_INKOOPGEGEVEN_Id
                        MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEDEN.AddART_INKOOPEENHEDENRow(artikelInkoopEenheidenItem)
                        extraInkoopGegevenCreated = False
                    End If


                    Dim oInkoopEenhedenEmpty As Boolean = True
                    ' Without a preceding purchase-data extra tab, artikelInkoopEenheidenItem is
                    ' still the main tab's parent row. The child below then attaches to whichever
                    ' ART_INKOOPEENHEDEN row is newest, which may come from the main tab or from
                    ' an earlier spreadsheet row.
                    artikelInkoopEenheidItem = MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEID.NewART_INKOOPEENHEIDRow
                    ' Preset parent id. It is replaced below by the last ART_INKOOPEENHEDEN row
                    ' whenever that table is not empty, and set to 0 when it is.
                    artikelInkoopEenheidItem.ART_INKOOPEENHEDEN_Id = artikelInkoopEenheidenItem.ART_INKOOPEENHEDEN_Id
                    Try
                        For Each tabcontrol As Control In MainForm.comboboxTabControl.TabPages(extratab.Name).Controls
                            Try
                                If tabcontrol.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                                    With DirectCast(tabcontrol, LabelDropDown.LabelDropDown)
                                        If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                            Try
                                                artikelInkoopEenheidItem(.Name.Replace(extratab.Name.Replace("art_inkoopeenheidextra", ""), "")) = MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEID.Columns(.Name.Replace(extratab.Name.Replace("art_inkoopeenheidextra", ""), "")).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEID.Columns(.Name.Replace(extratab.Name.Replace("art_inkoopeenheidextra", ""), "")).MaxLength)
                                                oInkoopEenhedenEmpty = False
                                            Catch ex As InvalidCastException
                                                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString, .Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End With
                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    ' Unlike the other extra tabs, this branch has no check that adds a shared
                    ' parent just because the tab had data. The unit parent is only created above,
                    ' from the purchase-data flag. A unit extra tab with data but no preceding
                    ' purchase-data extra tab therefore adds only a child.
                    If oInkoopEenhedenEmpty = False Then
                        'check rowcounts
                        Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEDEN.Rows.Count - 1
                        If rowcount <> -1 Then
                            ' Links to the most recent ART_INKOOPEENHEDEN row, which is the one
                            ' opened above when a purchase-data extra tab preceded this tab.
                            artikelInkoopEenheidItem.ART_INKOOPEENHEDEN_Id = MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEDEN.Rows(rowcount).Item("ART_INKOOPEENHEDEN_Id")
                        Else
                            ' Same as the main purchase-unit tab: with no ART_INKOOPEENHEDEN row
                            ' at all, the parent id is set to 0.
                            artikelInkoopEenheidItem.ART_INKOOPEENHEDEN_Id = 0
                        End If
                        MainForm.dsKING_ARTIKELEN.ART_INKOOPEENHEID.AddART_INKOOPEENHEIDRow(artikelInkoopEenheidItem)
                    End If
                ElseIf extratab.Name.Contains("art_volgartikelextra") Then
                    Dim oVolgArtikelenEmpty As Boolean = True
                    ' Follow-up article extra tabs each give a fresh ART_VOLGARTIKEL row. Each
                    ' column is the control name minus the text that follows art_volgartikelextra
                    ' in the tab name, and per-control exceptions other than a cast failure are
                    ' swallowed.
                    artikelVolgArtikelItem = MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKEL.NewART_VOLGARTIKELRow
                    artikelVolgArtikelItem.ART_VOLGARTIKELEN_Id = artikelVolgArtikelenItem.ART_VOLGARTIKELEN_Id
                    Try
                        For Each tabcontrol As Control In MainForm.comboboxTabControl.TabPages(extratab.Name).Controls
                            Try
                                If tabcontrol.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                                    With DirectCast(tabcontrol, LabelDropDown.LabelDropDown)
                                        If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                            Try
                                                artikelVolgArtikelItem(.Name.Replace(extratab.Name.Replace("art_volgartikelextra", ""), "")) = MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKEL.Columns(.Name.Replace(extratab.Name.Replace("art_volgartikelextra", ""), "")).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKEL.Columns(.Name.Replace(extratab.Name.Replace("art_volgartikelextra", ""), "")).MaxLength)
                                                oVolgArtikelenEmpty = False
                                            Catch ex As InvalidCastException
                                                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString, .Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End With
                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                    ' The first tab of this kind with data adds the parent, without checking
                    ' artikelEmpty. Later tabs only add children under the newest parent row.
                    If VolgArtikelenEmpty = True And oVolgArtikelenEmpty = False Then
                        artikelVolgArtikelenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                        MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKELEN.AddART_VOLGARTIKELENRow(artikelVolgArtikelenItem)
                        VolgArtikelenEmpty = False
                    End If

                    If oVolgArtikelenEmpty = False Then
                        'check rowcounts
                        Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKELEN.Rows.Count - 1
                        If rowcount <> -1 Then
                            artikelVolgArtikelItem.ART_VOLGARTIKELEN_Id = MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKELEN.Rows(rowcount).Item("ART_VOLGARTIKELEN_Id")
                        End If
                        MainForm.dsKING_ARTIKELEN.ART_VOLGARTIKEL.AddART_VOLGARTIKELRow(artikelVolgArtikelItem)
                    End If
                ElseIf extratab.Name.Contains("art_magazijnextra") Then
                    Dim oMagazijnenEmpty As Boolean = True
                    ' Each warehouse extra tab with data gives one more ART_MAGAZIJN row for the
                    ' article. The column names are found the same way as on the other extra tabs.
                    artikelMagazijnItem = MainForm.dsKING_ARTIKELEN.ART_MAGAZIJN.NewART_MAGAZIJNRow
                    artikelMagazijnItem.ART_MAGAZIJNEN_Id = artikelMagazijnenItem.ART_MAGAZIJNEN_Id
                    Try
                        For Each tabcontrol As Control In MainForm.comboboxTabControl.TabPages(extratab.Name).Controls
                            Try
                                If tabcontrol.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                                    With DirectCast(tabcontrol, LabelDropDown.LabelDropDown)
                                        If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                            Try
                                                artikelMagazijnItem(.Name.Replace(extratab.Name.Replace("art_magazijnextra", ""), "")) = MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_MAGAZIJN.Columns(.Name.Replace(extratab.Name.Replace("art_magazijnextra", ""), "")).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_MAGAZIJN.Columns(.Name.Replace(extratab.Name.Replace("art_magazijnextra", ""), "")).MaxLength)
                                                oMagazijnenEmpty = False
                                            Catch ex As InvalidCastException
                                                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString, .Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End With
                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                    'Only copy master if the subdata if filled

                    If MagazijnenEmpty = True And oMagazijnenEmpty = False Then
                        ' As in the other extra branches, ARTIKEL_Id is copied even when the
                        ' article row itself was not added for this spreadsheet row.
                        artikelMagazijnenItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                        MainForm.dsKING_ARTIKELEN.ART_MAGAZIJNEN.AddART_MAGAZIJNENRow(artikelMagazijnenItem)
                        MagazijnenEmpty = False
                    End If

                    If oMagazijnenEmpty = False Then
                        Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_MAGAZIJNEN.Rows.Count - 1
                        If rowcount <> -1 Then
                            artikelMagazijnItem.ART_MAGAZIJNEN_Id = MainForm.dsKING_ARTIKELEN.ART_MAGAZIJNEN.Rows(rowcount).Item("ART_MAGAZIJNEN_Id")
                        End If
                        MainForm.dsKING_ARTIKELEN.ART_MAGAZIJN.AddART_MAGAZIJNRow(artikelMagazijnItem)
                    End If

                ElseIf extratab.Name.Contains("art_webwinkelextra") Then
                    Dim oWebWinkelEmpty As Boolean = True
                    ' Webshop extra tabs also get a fresh child row each. The main tab's
                    ' VERWIJDERARTWEBWINKEL control is not on these pages, so every mapped
                    ' drop-down here is treated as a field.
                    artikelWebwinkelItem = MainForm.dsKING_ARTIKELEN.ART_WEBWINKEL.NewART_WEBWINKELRow
                    artikelWebwinkelItem.ART_WEBWINKELS_Id = artikelWebwinkelsItem.ART_WEBWINKELS_Id
                    Try
                        For Each tabcontrol As Control In MainForm.comboboxTabControl.TabPages(extratab.Name).Controls
                            Try
                                If tabcontrol.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                                    With DirectCast(tabcontrol, LabelDropDown.LabelDropDown)
                                        If .ComboSelected <> "" AndAlso (Not erow(.ComboSelected) Is DBNull.Value And erow(.ComboSelected).ToString <> "") Then
                                            Try
                                                artikelWebwinkelItem(.Name.Replace(extratab.Name.Replace("art_webwinkelextra", ""), "")) = MainForm.cleanUpData(erow(.ComboSelected), .Name, MainForm.dsKING_ARTIKELEN.ART_WEBWINKEL.Columns(.Name.Replace(extratab.Name.Replace("art_webwinkelextra", ""), "")).DataType.ToString, MainForm.dsKING_ARTIKELEN.ART_WEBWINKEL.Columns(.Name.Replace(extratab.Name.Replace("art_webwinkelextra", ""), "")).MaxLength)
                                                oWebWinkelEmpty = False
                                            Catch ex As InvalidCastException
                                                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString, .Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End With
                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                    ' This reads the main tab's delete marker only when this extra tab is the one
                    ' that adds the parent.
                    If WebWinkelEmpty = True And oWebWinkelEmpty = False Then
                        artikelWebwinkelsItem.ARTIKEL_Id = artikelItem.ARTIKEL_Id
                        ' Same delete rule as the main webshop tab. It only applies when this
                        ' extra tab is the first one to add the ART_WEBWINKELS parent.
                        If MainForm.VERWIJDERARTWEBWINKEL.ComboSelected <> "" AndAlso (Not erow(MainForm.VERWIJDERARTWEBWINKEL.ComboSelected) Is DBNull.Value And erow(MainForm.VERWIJDERARTWEBWINKEL.ComboSelected).ToString <> "") Then
                            Try
                                If erow(MainForm.VERWIJDERARTWEBWINKEL.ComboSelected).ToString = "1" Then
                                    artikelWebwinkelsItem.action = "delete"
                                End If
                            Catch ex As InvalidCastException
                                MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERARTWEBWINKEL'", LineCounter, ex.Message))
                            Catch ex As ArgumentException
                                If MainForm.displayDutcherror(LineCounter, ex.Message.ToString) = False Then
                                    Exit Sub
                                End If
                            End Try
                        End If
                        MainForm.dsKING_ARTIKELEN.ART_WEBWINKELS.AddART_WEBWINKELSRow(artikelWebwinkelsItem)

                        ' Later webshop extra tabs reuse this parent instead of adding a second
                        ' one.
                        WebWinkelEmpty = False
                    End If

                    ' Each webshop extra tab with data adds its own ART_WEBWINKEL row under the
                    ' newest ART_WEBWINKELS row. That parent is shared with the main webshop tab
                    ' or with the first extra tab that added it.
                    If oWebWinkelEmpty = False Then
                        Dim rowcount As Integer = MainForm.dsKING_ARTIKELEN.ART_WEBWINKELS.Rows.Count - 1
                        If rowcount <> -1 Then
                            artikelWebwinkelItem.ART_WEBWINKELS_Id = MainForm.dsKING_ARTIKELEN.ART_WEBWINKELS.Rows(rowcount).Item("ART_WEBWINKELS_Id")
                        End If
                        MainForm.dsKING_ARTIKELEN.ART_WEBWINKEL.AddART_WEBWINKELRow(artikelWebwinkelItem)
                    End If

                End If

            Next

            ' Value must stay within ProgressBar1's Minimum and Maximum, otherwise setting it
            ' throws ArgumentOutOfRangeException. Maximum must therefore be at least the number of
            ' spreadsheet rows.
            MainForm.ProgressBar1.Value = LineCounter
            ' Refresh redraws the bar right away, because the loop does not return to the message
            ' loop until all rows are done.
            MainForm.ProgressBar1.Refresh()

            ' Incremented only after a row is completely processed. An Exit Sub leaves the counter
            ' at the row that failed.
            LineCounter += 1

        Next


    End Sub

End Class
