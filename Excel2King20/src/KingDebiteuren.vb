''' <summary>
''' Spreads each row of the first table in MainForm.excelDataSet over the tables of
''' MainForm.dsKING_DEBITEUREN, reading the spreadsheet column that each LabelDropDown on
''' MainForm.comboboxTabControl has selected. Besides one root row per call, each spreadsheet row
''' gets one prepared, unattached row per table. These are filled tab by tab in a fixed order that
''' starts with the debtor, and a row is added only when it, or a row that needs it as container,
''' received a value. Children are linked by copying ids, mostly from the last row of their
''' container table, so the order of the sections carries the structure. Problems go to MessageBox
''' or MainForm.displayDutcherror, whose False answer stops the import.
''' </summary>
Public Class KingDebiteuren
    ''' <summary>
    ''' Returns nothing; its result is the rows it adds to MainForm.dsKING_DEBITEUREN, which it
    ''' never clears, so a second call adds a second root and every spreadsheet row again. It
    ''' expects the first table of MainForm.excelDataSet to hold the column names the dropdowns
    ''' point at, each named base tab to exist on MainForm.comboboxTabControl, and the marker
    ''' controls VERWIJDERCPSELECTIECODE, VERWIJDERSELECTIECODE and VERWIJDERNAWWEBWINKEL on
    ''' MainForm. Every section repeats one pattern: scan a tab, write mapped non-empty cells into a
    ''' prepared row, clear the section's empty flag, then add the row, opening its container first
    ''' where needed.
    ''' </summary>
    Public Shared Sub matchDEBITEURENFields()
        ' The spreadsheet row number shown in every message and pushed into the progress bar. It
        ' starts at 1 for the first data row and grows only as the very last step of a pass. When
        ' Exit Sub ends the import it therefore still holds the number of the row that stopped it,
        ' and rows that hit handled errors inside a pass are still counted.
        Dim linecounter As Integer = 1

        ' One root row per call. Every debtor prepared below copies its DEBITEUREN_Id, so all
        ' debtors of one import hang under this single parent; a second call creates a separate
        ' root with its own set of debtors.
        Dim dsKING_Debiteuren As KING_DEBITEUREN.DEBITEURENRow = MainForm.dsKING_DEBITEUREN.DEBITEUREN.NewDEBITEURENRow
        ' Added before the loop, so the root is in the table even when the spreadsheet has no
        ' rows, and every debtor links to a row that is already attached.
        MainForm.dsKING_DEBITEUREN.DEBITEUREN.AddDEBITEURENRow(dsKING_Debiteuren)

        ' One pass per spreadsheet row, in table order. The order matters because a row without
        ' debtor data continues the debtor added by an earlier pass, and most children join the
        ' last container added. Cells are read by column name, the text a LabelDropDown holds in
        ' ComboSelected, so a mapping keeps working when columns move but depends on that name
        ' existing in this table. An empty table leaves only the root row.
        For Each rwExcel As DataRow In MainForm.excelDataSet.Tables(0).Rows
            ' Each pass prepares a fresh, detached row for every table, used or not. Only rows
            ' later passed to an Add...Row call enter their table; the rest are dropped when the
            ' pass ends. The extra tabs further down create additional new rows of the same kinds
            ' when one per pass is not enough.
            Dim dsKING_Debiteur As KING_DEBITEUREN.DEBITEURRow = MainForm.dsKING_DEBITEUREN.DEBITEUR.NewDEBITEURRow
            ' Most tables come in pairs: a container row and the rows that point at it through the
            ' container's id, as an ADR_VRIJERUBRIEK row points at an ADR_VRIJERUBRIEKEN row
            ' through ADR_VRIJERUBRIEKEN_Id. A container is added only when at least one of its
            ' rows has data, and one container can collect rows from several spreadsheet rows.
            Dim ADR_VRIJERUBRIEKEN As KING_DEBITEUREN.ADR_VRIJERUBRIEKENRow = MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEKEN.NewADR_VRIJERUBRIEKENRow
            Dim dsKING_Verzendadressenvrijerubriek As KING_DEBITEUREN.ADR_VRIJERUBRIEKRow = MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.NewADR_VRIJERUBRIEKRow
            Dim CP_FUNCTIES As KING_DEBITEUREN.CP_FUNCTIESRow = MainForm.dsKING_DEBITEUREN.CP_FUNCTIES.NewCP_FUNCTIESRow
            Dim dsKING_Contactpersoonfuncties As KING_DEBITEUREN.CP_FUNCTIERow = MainForm.dsKING_DEBITEUREN.CP_FUNCTIE.NewCP_FUNCTIERow
            Dim CP_SELECTIES As KING_DEBITEUREN.CP_SELECTIESRow = MainForm.dsKING_DEBITEUREN.CP_SELECTIES.NewCP_SELECTIESRow
            Dim dsKING_Contactpersoonselectiecodes As KING_DEBITEUREN.CP_SELECTIERow = MainForm.dsKING_DEBITEUREN.CP_SELECTIE.NewCP_SELECTIERow
            Dim CP_VRIJERUBRIEKEN As KING_DEBITEUREN.CP_VRIJERUBRIEKENRow = MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEKEN.NewCP_VRIJERUBRIEKENRow
            Dim dsKING_Contactpersoonvrijerubriek As KING_DEBITEUREN.CP_VRIJERUBRIEKRow = MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.NewCP_VRIJERUBRIEKRow
            Dim DOC_REGELS As KING_DEBITEUREN.DOC_REGELSRow = MainForm.dsKING_DEBITEUREN.DOC_REGELS.NewDOC_REGELSRow
            Dim dsKING_Documentregels As KING_DEBITEUREN.DOC_REGELRow = MainForm.dsKING_DEBITEUREN.DOC_REGEL.NewDOC_REGELRow
            Dim NAW_BANKREKENINGEN As KING_DEBITEUREN.NAW_BANKREKENINGENRow = MainForm.dsKING_DEBITEUREN.NAW_BANKREKENINGEN.NewNAW_BANKREKENINGENRow
            Dim dsKING_Bankrekening As KING_DEBITEUREN.NAW_BANKREKENINGRow = MainForm.dsKING_DEBITEUREN.NAW_BANKREKENING.NewNAW_BANKREKENINGRow
            Dim NAW_CONTACTPERSONEN As KING_DEBITEUREN.NAW_CONTACTPERSONENRow = MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSONEN.NewNAW_CONTACTPERSONENRow
            Dim dsKING_Contactpersoon As KING_DEBITEUREN.NAW_CONTACTPERSOONRow = MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSOON.NewNAW_CONTACTPERSOONRow
            ' The branch and correspondence addresses have no container: they point straight at
            ' the debtor through DEBITEUR_Id, and each spreadsheet row can add at most one of
            ' each.
            Dim dsKING_Correspondentieadres As KING_DEBITEUREN.NAW_CORRESPONDENTIEADRESRow = MainForm.dsKING_DEBITEUREN.NAW_CORRESPONDENTIEADRES.NewNAW_CORRESPONDENTIEADRESRow
            Dim dsKING_Documentinstelling As KING_DEBITEUREN.NAW_DOCUMENT_INSTELLINGRow = MainForm.dsKING_DEBITEUREN.NAW_DOCUMENT_INSTELLING.NewNAW_DOCUMENT_INSTELLINGRow
            Dim NAW_DOCUMENTEN As KING_DEBITEUREN.NAW_DOCUMENTENRow = MainForm.dsKING_DEBITEUREN.NAW_DOCUMENTEN.NewNAW_DOCUMENTENRow
            Dim NAW_DOCUMENT As KING_DEBITEUREN.NAW_DOCUMENTRow = MainForm.dsKING_DEBITEUREN.NAW_DOCUMENT.NewNAW_DOCUMENTRow
            Dim NAW_SELECTIES As KING_DEBITEUREN.NAW_SELECTIESRow = MainForm.dsKING_DEBITEUREN.NAW_SELECTIES.NewNAW_SELECTIESRow
            Dim dsKING_Selectiecodes As KING_DEBITEUREN.NAW_SELECTIERow = MainForm.dsKING_DEBITEUREN.NAW_SELECTIE.NewNAW_SELECTIERow
            Dim NAW_VERZENDADRESSEN As KING_DEBITEUREN.NAW_VERZENDADRESSENRow = MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRESSEN.NewNAW_VERZENDADRESSENRow
            Dim dsKING_Verzendadressen As KING_DEBITEUREN.NAW_VERZENDADRESRow = MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRES.NewNAW_VERZENDADRESRow
            Dim NAW_VRIJERUBRIEKEN As KING_DEBITEUREN.NAW_VRIJERUBRIEKENRow = MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEKEN.NewNAW_VRIJERUBRIEKENRow
            Dim dsKING_Vrijerubriek As KING_DEBITEUREN.NAW_VRIJERUBRIEKRow = MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.NewNAW_VRIJERUBRIEKRow
            Dim dsKING_Vestigingsadres As KING_DEBITEUREN.NAW_VESTIGINGADRESRow = MainForm.dsKING_DEBITEUREN.NAW_VESTIGINGADRES.NewNAW_VESTIGINGADRESRow
            ' The mandate chain sits below a bank account: mandate container, mandate, mandate-use
            ' container, mandate use. Each container in this chain is opened only when its
            ' parent's data is in the same spreadsheet row, or through the extra-tab flags;
            ' otherwise the child joins the last container of its kind, wherever that hangs.
            Dim BANK_INCASSOMACHTIGINGEN As KING_DEBITEUREN.BANK_INCASSOMACHTIGINGENRow = MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGINGEN.NewBANK_INCASSOMACHTIGINGENRow
            Dim dsKING_Incassomachtigingen As KING_DEBITEUREN.BANK_INCASSOMACHTIGINGRow = MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGING.NewBANK_INCASSOMACHTIGINGRow
            Dim INCASSOMACHTIGINGEN_GEBRUIKT As KING_DEBITEUREN.INCASSOMACHTIGINGEN_GEBRUIKTRow = MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGINGEN_GEBRUIKT.NewINCASSOMACHTIGINGEN_GEBRUIKTRow
            Dim dsKING_Incassomachtiginggebruikt As KING_DEBITEUREN.INCASSOMACHTIGING_GEBRUIKTRow = MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGING_GEBRUIKT.NewINCASSOMACHTIGING_GEBRUIKTRow
            Dim NAW_WEBWINKELS As KING_DEBITEUREN.NAW_WEBWINKELSRow = MainForm.dsKING_DEBITEUREN.NAW_WEBWINKELS.NewNAW_WEBWINKELSRow
            Dim dsKING_NAWWebwinkel As KING_DEBITEUREN.NAW_WEBWINKELRow = MainForm.dsKING_DEBITEUREN.NAW_WEBWINKEL.NewNAW_WEBWINKELRow

            ' These copies wire each prepared child to its prepared parent before anything is
            ' added, so a whole chain filled from one spreadsheet row is linked consistently. They
            ' are only defaults. Where the parent may have changed by the time a row is added, the
            ' sections copy the id again, and a child that joins an existing container takes that
            ' container's id instead, read from the last row of the container table.
            dsKING_Debiteur.DEBITEUREN_Id = dsKING_Debiteuren.DEBITEUREN_Id
            ADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_Id = dsKING_Verzendadressen.NAW_VERZENDADRES_Id
            dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEKEN_Id = ADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_Id
            CP_FUNCTIES.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
            dsKING_Contactpersoonfuncties.CP_FUNCTIES_Id = CP_FUNCTIES.CP_FUNCTIES_Id
            CP_SELECTIES.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
            dsKING_Contactpersoonselectiecodes.CP_SELECTIES_Id = CP_SELECTIES.CP_SELECTIES_Id
            CP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
            dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEKEN_Id = CP_VRIJERUBRIEKEN.CP_VRIJERUBRIEKEN_Id
            DOC_REGELS.NAW_DOCUMENT_INSTELLING_Id = dsKING_Documentinstelling.NAW_DOCUMENT_INSTELLING_Id
            dsKING_Documentregels.DOC_REGELS_Id = DOC_REGELS.DOC_REGELS_Id
            ' The debtor id copied into the containers here is this pass's own prepared debtor. If
            ' the row turns out to carry no debtor data, dsKING_Debiteur is pointed at an earlier
            ' debtor, and each container section copies DEBITEUR_Id again just before adding.
            NAW_BANKREKENINGEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
            dsKING_Bankrekening.NAW_BANKREKENINGEN_Id = NAW_BANKREKENINGEN.NAW_BANKREKENINGEN_Id
            NAW_CONTACTPERSONEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
            dsKING_Contactpersoon.NAW_CONTACTPERSONEN_Id = NAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_Id
            dsKING_Correspondentieadres.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
            NAW_DOCUMENTEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
            NAW_DOCUMENT.NAW_DOCUMENTEN_Id = NAW_DOCUMENTEN.NAW_DOCUMENTEN_Id
            dsKING_Documentinstelling.NAW_DOCUMENTEN_Id = NAW_DOCUMENTEN.NAW_DOCUMENTEN_Id
            NAW_SELECTIES.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
            dsKING_Selectiecodes.NAW_SELECTIES_Id = NAW_SELECTIES.NAW_SELECTIES_Id
            NAW_VERZENDADRESSEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
            dsKING_Verzendadressen.NAW_VERZENDADRESSEN_Id = NAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_Id
            dsKING_Vestigingsadres.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
            NAW_VRIJERUBRIEKEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
            dsKING_Vrijerubriek.NAW_VRIJERUBRIEKEN_Id = NAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_Id
            BANK_INCASSOMACHTIGINGEN.NAW_BANKREKENING_Id = dsKING_Bankrekening.NAW_BANKREKENING_Id
            dsKING_Incassomachtigingen.BANK_INCASSOMACHTIGINGEN_Id = BANK_INCASSOMACHTIGINGEN.BANK_INCASSOMACHTIGINGEN_Id
            INCASSOMACHTIGINGEN_GEBRUIKT.BANK_INCASSOMACHTIGING_Id = dsKING_Incassomachtigingen.BANK_INCASSOMACHTIGING_Id
            dsKING_Incassomachtiginggebruikt.INCASSOMACHTIGINGEN_GEBRUIKT_Id = INCASSOMACHTIGINGEN_GEBRUIKT.INCASSOMACHTIGINGEN_GEBRUIKT_Id
            NAW_WEBWINKELS.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
            dsKING_NAWWebwinkel.NAW_WEBWINKELS_Id = NAW_WEBWINKELS.NAW_WEBWINKELS_Id

            ' Each section owns a flag of this kind. It starts True, meaning nothing was written,
            ' and turns False on the first field stored. The flags decide which rows are added,
            ' several are read again by later sections to decide whether a child gets its own
            ' container, and the extra tabs can clear them after opening a container themselves.
            Dim DDdebiteurLeeg As Boolean = True
            ' ComboSelected holds the name of the spreadsheet column chosen for the control, and
            ' the control name with every DEB_ removed names the DEBITEUR column. For example, a
            ' control DEB_ABC set to column Kolom3 copies this row's Kolom3 cell into column ABC.
            ' Unlike the later sections, this loop does not filter by type: every control on the
            ' tab is taken as a LabelDropDown.
            For Each Debiteur As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("NAW_Debiteuren").Controls
                ' An unselected or disabled control is skipped, so disabling a control turns its
                ' mapping off while keeping the chosen column. And evaluates both sides, which
                ' makes no difference here because neither side has effects.
                If Debiteur.ComboSelected <> "" And Debiteur.Enabled = True Then
                    ' A cell counts as empty when it holds DBNull or text that is exactly empty. A
                    ' cell of spaces is not empty and is written. Because DBNull.Value.ToString
                    ' returns an empty string, the text test alone already catches both cases.
                    If rwExcel(Debiteur.ComboSelected) IsNot DBNull.Value And rwExcel(Debiteur.ComboSelected).ToString <> "" Then
                        Try
                            ' cleanUpData receives the raw cell, the column name, the column type
                            ' as text such as System.String or System.Int32, and MaxLength, which
                            ' is -1 for a column without a length limit. Its return value goes
                            ' straight into the row. All controls of both debtor tabs write into
                            ' this same row, so one spreadsheet row fills as many debtor fields as
                            ' there are mapped, non-empty cells.
                            dsKING_Debiteur.Item(Replace(Debiteur.Name, "DEB_", "")) = MainForm.cleanUpData(rwExcel(Debiteur.ComboSelected), Replace(Debiteur.Name, "DEB_", ""), MainForm.dsKING_DEBITEUREN.DEBITEUR.Columns(Replace(Debiteur.Name, "DEB_", "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.DEBITEUR.Columns(Replace(Debiteur.Name, "DEB_", "")).MaxLength)
                            ' Any field written means the debtor row is no longer empty.
                            DDdebiteurLeeg = False
                        Catch IEx As InvalidCastException
                            ' After this message the import goes on. The field stays unset and
                            ' does not clear DDdebiteurLeeg.
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                        Catch AEx As ArgumentException
                            ' Storing a value its column type can't hold makes the DataRow throw
                            ' ArgumentException, which lands here. displayDutcherror then decides.
                            ' True skips this field and goes on. False leaves the whole method,
                            ' abandoning this and every later spreadsheet row. Rows added before
                            ' that point stay in the dataset, and the progress bar is not moved
                            ' for this row.
                            If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                        End Try
                    End If
                End If
            Next
            ' The second debtor tab writes into the same row and clears the same flag. If both
            ' tabs map the same DEBITEUR column, the value written later, from this tab, is the
            ' one kept.
            For Each Debiteur As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("NAW_Debiteuren2").Controls
                If Debiteur.ComboSelected <> "" And Debiteur.Enabled = True Then
                    If rwExcel(Debiteur.ComboSelected) IsNot DBNull.Value And rwExcel(Debiteur.ComboSelected).ToString <> "" Then
                        Try
                            dsKING_Debiteur.Item(Replace(Debiteur.Name, "DEB_", "")) = MainForm.cleanUpData(rwExcel(Debiteur.ComboSelected), Replace(Debiteur.Name, "DEB_", ""), MainForm.dsKING_DEBITEUREN.DEBITEUR.Columns(Replace(Debiteur.Name, "DEB_", "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.DEBITEUR.Columns(Replace(Debiteur.Name, "DEB_", "")).MaxLength)
                            DDdebiteurLeeg = False
                        Catch IEx As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                        Catch AEx As ArgumentException
                            If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                        End Try
                    End If
                End If
            Next
            ' A spreadsheet row whose mapped debtor cells are all empty adds no DEBITEUR row. The
            ' sections below still run for it, and some of them add rows on their own flag alone.
            ' Such a row continues the last debtor added: the container sections below hang its
            ' data under that debtor. Before any debtor was added, the row keeps its own debtor,
            ' which is never added.
            If DDdebiteurLeeg = False Then
                ' Once added, the row is no longer Detached; the container sections test exactly
                ' that state before giving a debtor its containers. Its DEBITEUREN_Id was copied
                ' from the root when the rows were prepared.
                MainForm.dsKING_DEBITEUREN.DEBITEUR.AddDEBITEURRow(dsKING_Debiteur)
            ElseIf MainForm.dsKING_DEBITEUREN.DEBITEUR.Rows.Count > 0 Then
                ' Rows.Count - 1 picks the most recently added debtor: with four debtors added it
                ' reads index 3. The untyped DataRow is narrowed to the typed row at run time.
                ' From here on dsKING_Debiteur no longer refers to this pass's own prepared
                ' debtor, which is left unused.
                dsKING_Debiteur = MainForm.dsKING_DEBITEUREN.DEBITEUR.Rows(MainForm.dsKING_DEBITEUREN.DEBITEUR.Rows.Count - 1)
            End If

            Dim DDvestigingLeeg As Boolean = True
            ' Same pattern as the debtor tabs for the NAW_VESTIGINGADRES row: VEST_ is stripped
            ' from the control name to get the column, disabled controls are skipped, and every
            ' control on the tab is taken as a LabelDropDown. All mapped columns of one
            ' spreadsheet row fill a single branch address.
            For Each Vestigingsadres As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("NAW_Vestigingsadressen").Controls
                If Vestigingsadres.ComboSelected <> "" And Vestigingsadres.Enabled = True Then
                    If rwExcel(Vestigingsadres.ComboSelected) IsNot DBNull.Value And rwExcel(Vestigingsadres.ComboSelected).ToString <> "" Then
                        Try
                            dsKING_Vestigingsadres.Item(Replace(Vestigingsadres.Name, "VEST_", "")) = MainForm.cleanUpData(rwExcel(Vestigingsadres.ComboSelected), Replace(Vestigingsadres.Name, "VEST_", ""), MainForm.dsKING_DEBITEUREN.NAW_VESTIGINGADRES.Columns(Replace(Vestigingsadres.Name, "VEST_", "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VESTIGINGADRES.Columns(Replace(Vestigingsadres.Name, "VEST_", "")).MaxLength)
                            DDvestigingLeeg = False
                        Catch IEx As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                        Catch AEx As ArgumentException
                            If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                        End Try
                    End If
                End If
            Next
            ' The branch address is added on its own flag without looking at DDdebiteurLeeg,
            ' under this row's debtor or the one it continues.
            If DDvestigingLeeg = False Then
                ' DEBITEUR_Id is copied again because dsKING_Debiteur may now be an earlier debtor
                ' instead of the one whose id was copied when the rows were prepared.
                dsKING_Vestigingsadres.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                ' There is no per-debtor limit: every spreadsheet row with branch data adds one
                ' more branch address, so rows that continue a debtor can give it several.
                MainForm.dsKING_DEBITEUREN.NAW_VESTIGINGADRES.AddNAW_VESTIGINGADRESRow(dsKING_Vestigingsadres)
            End If

            Dim DDcorrespondentieLeeg As Boolean = True
            ' Mirrors the branch-address section: prefix CORR_, the Enabled test, no type filter,
            ' and one correspondence address added per spreadsheet row that has such data, under
            ' the current debtor after its id is copied again.
            For Each Correspondentieadressen As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("NAW_Correspondentieadressen").Controls
                If Correspondentieadressen.ComboSelected <> "" And Correspondentieadressen.Enabled = True Then
                    If rwExcel(Correspondentieadressen.ComboSelected) IsNot DBNull.Value And rwExcel(Correspondentieadressen.ComboSelected).ToString <> "" Then
                        Try
                            dsKING_Correspondentieadres.Item(Replace(Correspondentieadressen.Name, "CORR_", "")) = MainForm.cleanUpData(rwExcel(Correspondentieadressen.ComboSelected), Replace(Correspondentieadressen.Name, "CORR_", ""), MainForm.dsKING_DEBITEUREN.NAW_CORRESPONDENTIEADRES.Columns(Replace(Correspondentieadressen.Name, "CORR_", "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_CORRESPONDENTIEADRES.Columns(Replace(Correspondentieadressen.Name, "CORR_", "")).MaxLength)
                            DDcorrespondentieLeeg = False
                        Catch IEx As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                        Catch AEx As ArgumentException
                            If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                        End Try
                    End If
                End If
            Next
            If DDcorrespondentieLeeg = False Then
                dsKING_Correspondentieadres.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                MainForm.dsKING_DEBITEUREN.NAW_CORRESPONDENTIEADRES.AddNAW_CORRESPONDENTIEADRESRow(dsKING_Correspondentieadres)
            End If

            ' The contact sections follow: the contact itself, then its functions, selection codes
            ' and free fields. Each of those three reads the contact flag, so a child gets a
            ' container of its own only under a contact added by the same spreadsheet row; without
            ' one it joins the newest container of its kind.
            Dim DDcontactpersoonLeeg As Boolean = True
            ' From here on each section wraps its loop in an outer Try. An InvalidCastException
            ' that reaches it ends the loop silently; a FormatException ends the loop and goes to
            ' displayDutcherror. Either way the fields written before it stay in the row and the
            ' flag keeps its value, so the row can still be added.
            Try
                For Each Contactpersoon As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersonen").Controls
                    ' GetType Is compares exact types, so labels, check boxes and any control type
                    ' derived from LabelDropDown are passed over. This section has no Enabled
                    ' test, and the control name itself is the NAW_CONTACTPERSOON column name,
                    ' with no prefix to strip.
                    If Contactpersoon.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Contactpersoon, LabelDropDown.LabelDropDown)
                        If LabelDropDown.ComboSelected <> "" Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    dsKING_Contactpersoon.Item(LabelDropDown.Name) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSOON.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSOON.Columns(LabelDropDown.Name).MaxLength)
                                    ' Every mapped contact column of one spreadsheet row fills
                                    ' this single contact row, so one row yields at most one base
                                    ' contact; a second contact in the same spreadsheet row comes
                                    ' from an extra contact tab.
                                    DDcontactpersoonLeeg = False
                                Catch IEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                                Catch AEx As ArgumentException
                                    If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                ' A FormatException raised while writing a field is not handled by the inner Try,
                ' so it ends the loop over the remaining controls of this tab. A True answer lets
                ' the import carry on with the next section.
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try

            ' The NAW_CONTACTPERSONEN container is added once per debtor, by the first spreadsheet
            ' row with contact data for it (its own row or a row that continues it).
            If dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_CONTACTPERSONEN").Length = 0 And DDcontactpersoonLeeg = False Then
                NAW_CONTACTPERSONEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSONEN.AddNAW_CONTACTPERSONENRow(NAW_CONTACTPERSONEN)
            End If
            If DDcontactpersoonLeeg = False Then
                ' Rows.Count - 1 is the index of the last container row, or -1 when the table is
                ' empty. With three NAW_CONTACTPERSONEN rows it reads index 2. The contact is
                ' attached to that last row: the container of this row's debtor or of the debtor
                ' it continues, added just above or for an earlier spreadsheet row. On an empty
                ' table it keeps the id copied before the section started.
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSONEN.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Contactpersoon.NAW_CONTACTPERSONEN_Id = MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSONEN.Rows(currentmaxId)("NAW_CONTACTPERSONEN_Id")
                End If
                MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSOON.AddNAW_CONTACTPERSOONRow(dsKING_Contactpersoon)
            End If

            Dim DDcontactpersoonfunctiesLeeg As Boolean = True
            Try
                ' Functions belong to a contact. They are written into one CP_FUNCTIE row in the
                ' same way as the contact fields, with the control name as the column name and no
                ' Enabled test.
                For Each Contactpersoonfuncties As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersoonfuncties").Controls
                    If Contactpersoonfuncties.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Contactpersoonfuncties, LabelDropDown.LabelDropDown)
                        If LabelDropDown.ComboSelected <> "" Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    dsKING_Contactpersoonfuncties.Item(LabelDropDown.Name) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_FUNCTIE.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_FUNCTIE.Columns(LabelDropDown.Name).MaxLength)
                                    DDcontactpersoonfunctiesLeeg = False
                                Catch IEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                                Catch AEx As ArgumentException
                                    If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' The CP_FUNCTIES container is tied to a spreadsheet row, not to a debtor: it is
            ' opened only when this same row also added a contact, so each base contact with
            ' functions gets its own container.
            If DDcontactpersoonfunctiesLeeg = False And DDcontactpersoonLeeg = False Then
                CP_FUNCTIES.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
                ' The container is added before the function row below looks up the last
                ' container, which is what makes the function join this new container instead of
                ' an older one. The same order holds in every section that opens a container.
                MainForm.dsKING_DEBITEUREN.CP_FUNCTIES.AddCP_FUNCTIESRow(CP_FUNCTIES)
            End If
            ' A function without a contact in the same spreadsheet row joins the last CP_FUNCTIES
            ' container. Say row 7 adds a contact with a function and row 8 maps only a function:
            ' row 8's function lands in row 7's container, next to the first one. With no
            ' container yet, it keeps the id copied when the rows were prepared.
            If DDcontactpersoonfunctiesLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.CP_FUNCTIES.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Contactpersoonfuncties.CP_FUNCTIES_Id = MainForm.dsKING_DEBITEUREN.CP_FUNCTIES.Rows(currentmaxId)("CP_FUNCTIES_Id")
                End If
                MainForm.dsKING_DEBITEUREN.CP_FUNCTIE.AddCP_FUNCTIERow(dsKING_Contactpersoonfuncties)
            End If

            Dim DDContactpersoonselectieLeeg As Boolean = True
            Try
                For Each Contactpersoonselectiecodes As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersoonselectiecodes").Controls
                    If Contactpersoonselectiecodes.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Contactpersoonselectiecodes, LabelDropDown.LabelDropDown)
                        If LabelDropDown.ComboSelected <> "" Then
                            ' The delete marker is excluded from the fields: it is not a
                            ' CP_SELECTIE column and would otherwise clear the empty flag. AndAlso
                            ' stops before reading the cell when the control is the marker.
                            If LabelDropDown IsNot MainForm.VERWIJDERCPSELECTIECODE AndAlso
                                rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value AndAlso rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    dsKING_Contactpersoonselectiecodes.Item(LabelDropDown.Name) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_SELECTIE.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_SELECTIE.Columns(LabelDropDown.Name).MaxLength)
                                    DDContactpersoonselectieLeeg = False
                                Catch IEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                                Catch AEx As ArgumentException
                                    If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' As with functions, a selection container is opened only when this spreadsheet row
            ' also added a contact, and it is tied to that contact.
            If DDContactpersoonselectieLeeg = False AndAlso DDcontactpersoonLeeg = False Then
                CP_SELECTIES.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
                If MainForm.VERWIJDERCPSELECTIECODE.ComboSelected <> "" Then
                    ' The marker is read only while opening a container, so it can only mark a
                    ' container created by this spreadsheet row. Only the exact text 1 sets action
                    ' to delete: a cell holding the number 1 as a Double gives 1 through ToString
                    ' and counts, while text such as 1.0 or 01 does not. An empty or unmapped
                    ' marker leaves action unset.
                    If rwExcel(MainForm.VERWIJDERCPSELECTIECODE.ComboSelected) IsNot DBNull.Value AndAlso rwExcel(MainForm.VERWIJDERCPSELECTIECODE.ComboSelected).ToString <> "" Then
                        Try
                            If rwExcel(MainForm.VERWIJDERCPSELECTIECODE.ComboSelected).ToString = "1" Then
                                CP_SELECTIES.action = "delete"
                            End If
                        Catch IEx As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERCPSELECTIECODE'", linecounter, IEx.Message))
                        Catch AEx As ArgumentException
                            If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                        End Try
                    End If
                End If

                ' Added after the marker check, so the container enters the table with its action
                ' already set.
                MainForm.dsKING_DEBITEUREN.CP_SELECTIES.AddCP_SELECTIESRow(CP_SELECTIES)
            End If
            ' The selection row joins the last CP_SELECTIES container: this row's new one when it
            ' was just opened, otherwise the container of the last contact that got selection
            ' codes.
            If DDContactpersoonselectieLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.CP_SELECTIES.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Contactpersoonselectiecodes.CP_SELECTIES_Id = MainForm.dsKING_DEBITEUREN.CP_SELECTIES.Rows(currentmaxId)("CP_SELECTIES_Id")
                End If
                MainForm.dsKING_DEBITEUREN.CP_SELECTIE.AddCP_SELECTIERow(dsKING_Contactpersoonselectiecodes)
            End If

            Dim DDContactpersoonvrijerubriekLeeg As Boolean = True
            Try
                For Each Contactpersoonvrijerubrieken As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersoonvrijerubrieken").Controls
                    If Contactpersoonvrijerubrieken.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Contactpersoonvrijerubrieken, LabelDropDown.LabelDropDown)
                        ' The gate reads MainForm.CP_VRIJERUBRIEK, not the control being looped
                        ' over. When that control is mapped and enabled, every LabelDropDown on
                        ' the tab takes part, each read through its own ComboSelected; when it is
                        ' not, the whole tab is skipped.
                        If MainForm.CP_VRIJERUBRIEK.ComboSelected <> "" And MainForm.CP_VRIJERUBRIEK.Enabled = True Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    ' The free field's name is the chosen column header with
                                    ' CP_VRIJERUBRIEK_ removed, so a header CP_VRIJERUBRIEK_Hobby
                                    ' names the field Hobby, and the cell supplies the value. All
                                    ' controls write into the same row, so each match overwrites
                                    ' NAAM and WAARDE: with three mapped free-field columns
                                    ' filled, only the last one in control order is kept.
                                    dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(LabelDropDown.ComboSelected, "CP_VRIJERUBRIEK_", ""), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").MaxLength)

                                    ' The check boxes choose the value format, tested in this
                                    ' order: number, date, time, otherwise the value as cleaned.
                                    ' For a number the cleaned value becomes text with every comma
                                    ' replaced by a dot, so 12,5 is stored as 12.5.
                                    If MainForm.CP_CHCK_VRIJERUBRIEK_GETAL.Checked = True Then
                                        dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                    ElseIf MainForm.CP_CHCK_VRIJERUBRIEK_DATUM.Checked = True Then
                                        ' DateTime.Parse reads the text with the current culture,
                                        ' and the stored text keeps only the date, as four-digit
                                        ' year, month and day joined by dashes. Text it can't read
                                        ' throws FormatException, which this inner Try doesn't
                                        ' catch; the outer handler then ends the loop for this
                                        ' tab.
                                        Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEK_WAARDE = newdate.ToString("yyyy-MM-dd")
                                    ElseIf MainForm.CP_CHCK_VRIJERUBRIEK_TIJD.Checked = True Then
                                        ' For a time the stored text is the 24-hour hour and
                                        ' minute: a value at 14:05:30 becomes 14:05, and any date
                                        ' part is dropped.
                                        Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEK_WAARDE = newdate.ToString("HH:mm")
                                    Else
                                        dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)
                                    End If
                                    DDContactpersoonvrijerubriekLeeg = False
                                Catch IEx As InvalidCastException
                                    ' Only InvalidCastException is handled per field here, such as
                                    ' a cleaned value that won't convert to the property's type.
                                    ' The control name is passed along as a third argument, and a
                                    ' False answer ends the import as elsewhere.
                                    If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' The free-field container is opened per spreadsheet row and only when this row added
            ' a contact. Otherwise the free field below joins the last CP_VRIJERUBRIEKEN
            ' container, which belongs to an earlier contact.
            If DDContactpersoonvrijerubriekLeeg = False And DDcontactpersoonLeeg = False Then
                CP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
                MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEKEN.AddCP_VRIJERUBRIEKENRow(CP_VRIJERUBRIEKEN)
            End If
            If DDContactpersoonvrijerubriekLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEKEN.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEKEN_Id = MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEKEN.Rows(currentmaxId)("CP_VRIJERUBRIEKEN_Id")
                End If
                ' This section adds at most one contact free field per spreadsheet row; more come
                ' from the extra free-field tabs.
                MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.AddCP_VRIJERUBRIEKRow(dsKING_Contactpersoonvrijerubriek)
            End If

            Dim DDverzendadressenLeeg As Boolean = True
            Try
                For Each Verzendadressen As Control In MainForm.comboboxTabControl.TabPages("NAW_Verzendadressen").Controls
                    If Verzendadressen.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Verzendadressen, LabelDropDown.LabelDropDown)
                        If LabelDropDown.ComboSelected <> "" Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    ' The NAW_VERZENDADRES column is the control name without
                                    ' VERZ_, while cleanUpData is given the full control name.
                                    dsKING_Verzendadressen.Item(Replace(LabelDropDown.Name, "VERZ_", "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRES.Columns(Replace(LabelDropDown.Name, "VERZ_", "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRES.Columns(Replace(LabelDropDown.Name, "VERZ_", "")).MaxLength)
                                    DDverzendadressenLeeg = False
                                Catch IEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                                Catch AEx As ArgumentException
                                    If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' The shipping-address container is added once per debtor, by the first row with an
            ' address for it. The address itself is added below on its own flag.
            If DDverzendadressenLeeg = False And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_VERZENDADRESSEN").Length = 0 Then
                NAW_VERZENDADRESSEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRESSEN.AddNAW_VERZENDADRESSENRow(NAW_VERZENDADRESSEN)
            End If
            If DDverzendadressenLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRESSEN.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Verzendadressen.NAW_VERZENDADRESSEN_Id = MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRESSEN.Rows(currentmaxId)("NAW_VERZENDADRESSEN_Id")
                End If
                ' Each spreadsheet row with address data adds one address to the last container.
                ' Example: row 3 adds a debtor with an address, opening its container; row 4 maps
                ' only address columns, continues that debtor, finds the container and adds a
                ' second address to it.
                MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRES.AddNAW_VERZENDADRESRow(dsKING_Verzendadressen)
            End If

            Dim DDVerzendadresvrijerubriekLeeg As Boolean = True
            Try
                For Each Verzendadressenvrijerubrieken As Control In MainForm.comboboxTabControl.TabPages("NAW_Verzendadresvrijerubriek").Controls
                    If Verzendadressenvrijerubrieken.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Verzendadressenvrijerubrieken, LabelDropDown.LabelDropDown)
                        ' Same gate as for the contact free fields, here on
                        ' MainForm.ADR_VRIJERUBRIEK: when that control is mapped and enabled,
                        ' every LabelDropDown on the tab takes part.
                        If MainForm.ADR_VRIJERUBRIEK.ComboSelected <> "" And MainForm.ADR_VRIJERUBRIEK.Enabled = True Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    ' Name from the header minus ADR_VRIJERUBRIEK_, value from the
                                    ' cell; the format check boxes and the rule that later matches
                                    ' overwrite earlier ones in the same row work as for the
                                    ' contact free fields.
                                    dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(LabelDropDown.ComboSelected, "ADR_VRIJERUBRIEK_", ""), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").MaxLength)

                                    If MainForm.ADR_CHCK_VRIJERUBRIEK_GETAL.Checked = True Then
                                        dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                    ElseIf MainForm.ADR_CHCK_VRIJERUBRIEK_DATUM.Checked = True Then
                                        Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEK_WAARDE = newdate.ToString("yyyy-MM-dd")
                                    ElseIf MainForm.ADR_CHCK_VRIJERUBRIEK_TIJD.Checked = True Then
                                        Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEK_WAARDE = newdate.ToString("HH:mm")
                                    Else
                                        dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)
                                    End If
                                    DDVerzendadresvrijerubriekLeeg = False
                                Catch IEx As InvalidCastException
                                    If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' The container hangs off the shipping address this row just added, and is opened only
            ' then. A free field in a row without an address joins the last ADR_VRIJERUBRIEKEN
            ' container, which belongs to an earlier address.
            If DDVerzendadresvrijerubriekLeeg = False And DDverzendadressenLeeg = False Then
                ADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_Id = dsKING_Verzendadressen.NAW_VERZENDADRES_Id
                MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEKEN.AddADR_VRIJERUBRIEKENRow(ADR_VRIJERUBRIEKEN)
            End If
            If DDVerzendadresvrijerubriekLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEKEN.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEKEN_Id = MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEKEN.Rows(currentmaxId)("ADR_VRIJERUBRIEKEN_Id")
                End If
                ' At most one address free field per spreadsheet row comes from this section; the
                ' extra address free-field tabs add more.
                MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.AddADR_VRIJERUBRIEKRow(dsKING_Verzendadressenvrijerubriek)
            End If

            Dim ddSelectieLeeg As Boolean = True
            Try
                For Each Selectiecodes As Control In MainForm.comboboxTabControl.TabPages("NAW_Selectiecodes").Controls
                    If Selectiecodes.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Selectiecodes, LabelDropDown.LabelDropDown)
                        If LabelDropDown.ComboSelected <> "" Then
                            ' VERWIJDERSELECTIECODE is the delete marker for the NAW_SELECTIES
                            ' container, not a selection field, so it never clears ddSelectieLeeg.
                            If LabelDropDown IsNot MainForm.VERWIJDERSELECTIECODE AndAlso rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value AndAlso rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    ' Here the control name is the NAW_SELECTIE column name
                                    ' itself, with no prefix to strip.
                                    dsKING_Selectiecodes.Item(LabelDropDown.Name) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_SELECTIE.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_SELECTIE.Columns(LabelDropDown.Name).MaxLength)
                                    ddSelectieLeeg = False
                                Catch IEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                                Catch AEx As ArgumentException
                                    If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' Read as ((data And debtor attached) AndAlso no container yet), since And and AndAlso
            ' group left to right at one level. A row that continues a debtor whose selections
            ' container exists never reads the delete marker, so the marker counts only on the row
            ' that creates the container.
            If ddSelectieLeeg = False And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_SELECTIES").Length = 0 Then
                NAW_SELECTIES.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                If MainForm.VERWIJDERSELECTIECODE.ComboSelected <> "" Then
                    If rwExcel(MainForm.VERWIJDERSELECTIECODE.ComboSelected) IsNot DBNull.Value AndAlso rwExcel(MainForm.VERWIJDERSELECTIECODE.ComboSelected).ToString <> "" Then
                        Try
                            If rwExcel(MainForm.VERWIJDERSELECTIECODE.ComboSelected).ToString = "1" Then
                                ' Same rule as for contact selections: only the exact text 1 sets
                                ' action to delete, and only on the container this row opens.
                                NAW_SELECTIES.action = "delete"
                            End If
                        Catch IEx As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERSELECTIECODE'", linecounter, IEx.Message))
                        Catch AEx As ArgumentException
                            If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                        End Try
                    End If
                End If

                MainForm.dsKING_DEBITEUREN.NAW_SELECTIES.AddNAW_SELECTIESRow(NAW_SELECTIES)
            End If
            ' Selection codes join the last NAW_SELECTIES container. With no debtor added yet and
            ' no container, the row keeps the container id copied when the rows were prepared.
            If ddSelectieLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_SELECTIES.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Selectiecodes.NAW_SELECTIES_Id = MainForm.dsKING_DEBITEUREN.NAW_SELECTIES.Rows(currentmaxId)("NAW_SELECTIES_Id")
                End If
                MainForm.dsKING_DEBITEUREN.NAW_SELECTIE.AddNAW_SELECTIERow(dsKING_Selectiecodes)
            End If

            Dim DDBankrekeningLeeg As Boolean = True
            Try
                For Each Bankrekening As Control In MainForm.comboboxTabControl.TabPages("NAW_Bankrekeningen").Controls
                    If Bankrekening.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Bankrekening, LabelDropDown.LabelDropDown)
                        If LabelDropDown.ComboSelected <> "" Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    ' Control names are the NAW_BANKREKENING column names; all
                                    ' mapped columns of one spreadsheet row fill a single account.
                                    dsKING_Bankrekening.Item(LabelDropDown.Name) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_BANKREKENING.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_BANKREKENING.Columns(LabelDropDown.Name).MaxLength)
                                    DDBankrekeningLeeg = False
                                Catch IEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                                Catch AEx As ArgumentException
                                    If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' The bank-account container is added once per debtor, by the first row with bank data
            ' for it.
            If DDBankrekeningLeeg = False And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_BANKREKENINGEN").Length = 0 Then
                NAW_BANKREKENINGEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                MainForm.dsKING_DEBITEUREN.NAW_BANKREKENINGEN.AddNAW_BANKREKENINGENRow(NAW_BANKREKENINGEN)
            End If
            ' Each bank account joins the last NAW_BANKREKENINGEN container, so a debtor collects
            ' one more account for every spreadsheet row with bank data.
            If DDBankrekeningLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_BANKREKENINGEN.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Bankrekening.NAW_BANKREKENINGEN_Id = MainForm.dsKING_DEBITEUREN.NAW_BANKREKENINGEN.Rows(currentmaxId)("NAW_BANKREKENINGEN_Id")
                End If
                MainForm.dsKING_DEBITEUREN.NAW_BANKREKENING.AddNAW_BANKREKENINGRow(dsKING_Bankrekening)
            End If

            Dim DDIncassomachtigingenLeeg As Boolean = True
            Try
                For Each Incassomachtigingen As Control In MainForm.comboboxTabControl.TabPages("NAW_Incassomachtigingen").Controls
                    If Incassomachtigingen.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Incassomachtigingen, LabelDropDown.LabelDropDown)
                        If LabelDropDown.ComboSelected <> "" Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    dsKING_Incassomachtigingen.Item(LabelDropDown.Name) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGING.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGING.Columns(LabelDropDown.Name).MaxLength)
                                    DDIncassomachtigingenLeeg = False
                                Catch IEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                                Catch AEx As ArgumentException
                                    If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' Opened only when this spreadsheet row has both a bank account and a mandate, and
            ' linked to that account, so the mandate is filed under the account from its own row.
            If DDBankrekeningLeeg = False And DDIncassomachtigingenLeeg = False Then
                BANK_INCASSOMACHTIGINGEN.NAW_BANKREKENING_Id = dsKING_Bankrekening.NAW_BANKREKENING_Id
                MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGINGEN.AddBANK_INCASSOMACHTIGINGENRow(BANK_INCASSOMACHTIGINGEN)
            End If
            ' A mandate in a row without a bank account joins the last BANK_INCASSOMACHTIGINGEN
            ' container, so it ends up under whichever account last got a mandate container.
            If DDIncassomachtigingenLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGINGEN.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Incassomachtigingen.BANK_INCASSOMACHTIGINGEN_Id = MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGINGEN.Rows(currentmaxId)("BANK_INCASSOMACHTIGINGEN_Id")
                End If
                MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGING.AddBANK_INCASSOMACHTIGINGRow(dsKING_Incassomachtigingen)
            End If

            Dim DDMachtiginggebruiktLeeg As Boolean = True
            Try
                For Each Machtiginggebruikt As Control In MainForm.comboboxTabControl.TabPages("NAW_Machtiginggebruikt").Controls
                    If Machtiginggebruikt.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Machtiginggebruikt, LabelDropDown.LabelDropDown)
                        If LabelDropDown.ComboSelected <> "" Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    dsKING_Incassomachtiginggebruikt.Item(LabelDropDown.Name) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGING_GEBRUIKT.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGING_GEBRUIKT.Columns(LabelDropDown.Name).MaxLength)
                                    DDMachtiginggebruiktLeeg = False
                                Catch IEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                                Catch AEx As ArgumentException
                                    If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' Mandate-use data gets its own container only when a mandate is in the same
            ' spreadsheet row; the container is linked to that mandate.
            If DDIncassomachtigingenLeeg = False And DDMachtiginggebruiktLeeg = False Then
                INCASSOMACHTIGINGEN_GEBRUIKT.BANK_INCASSOMACHTIGING_Id = dsKING_Incassomachtigingen.BANK_INCASSOMACHTIGING_Id
                MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGINGEN_GEBRUIKT.AddINCASSOMACHTIGINGEN_GEBRUIKTRow(INCASSOMACHTIGINGEN_GEBRUIKT)
            End If
            ' Without a mandate in this row, the entry joins the last INCASSOMACHTIGINGEN_GEBRUIKT
            ' container.
            If DDMachtiginggebruiktLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGINGEN_GEBRUIKT.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Incassomachtiginggebruikt.INCASSOMACHTIGINGEN_GEBRUIKT_Id = MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGINGEN_GEBRUIKT.Rows(currentmaxId)("INCASSOMACHTIGINGEN_GEBRUIKT_Id")
                End If
                MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGING_GEBRUIKT.AddINCASSOMACHTIGING_GEBRUIKTRow(dsKING_Incassomachtiginggebruikt)
            End If

            Dim DDDocumentinstellingLeeg As Boolean = True
            Try
                For Each Documentinstellingen As Control In MainForm.comboboxTabControl.TabPages("NAW_Documentinstelling").Controls
                    If Documentinstellingen.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Documentinstellingen, LabelDropDown.LabelDropDown)
                        If LabelDropDown.ComboSelected <> "" Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    dsKING_Documentinstelling.Item(LabelDropDown.Name) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_DOCUMENT_INSTELLING.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_DOCUMENT_INSTELLING.Columns(LabelDropDown.Name).MaxLength)
                                    DDDocumentinstellingLeeg = False
                                Catch IEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                                Catch AEx As ArgumentException
                                    If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' The document container is added once per debtor, by the first row with
            ' document-setting data for it.
            If DDDocumentinstellingLeeg = False And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_DOCUMENTEN").Length = 0 Then
                NAW_DOCUMENTEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                MainForm.dsKING_DEBITEUREN.NAW_DOCUMENTEN.AddNAW_DOCUMENTENRow(NAW_DOCUMENTEN)
            End If
            ' Each document setting joins the last NAW_DOCUMENTEN container, giving the debtor one
            ' more setting per spreadsheet row with such data.
            If DDDocumentinstellingLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_DOCUMENTEN.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Documentinstelling.NAW_DOCUMENTEN_Id = MainForm.dsKING_DEBITEUREN.NAW_DOCUMENTEN.Rows(currentmaxId)("NAW_DOCUMENTEN_Id")
                End If
                MainForm.dsKING_DEBITEUREN.NAW_DOCUMENT_INSTELLING.AddNAW_DOCUMENT_INSTELLINGRow(dsKING_Documentinstelling)
            End If

            Dim DDDocumentregelsLeeg As Boolean = True
            Try
                For Each Documentregels As Control In MainForm.comboboxTabControl.TabPages("NAW_Documentregels").Controls
                    If Documentregels.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Documentregels, LabelDropDown.LabelDropDown)
                        If LabelDropDown.ComboSelected <> "" Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    dsKING_Documentregels.Item(LabelDropDown.Name) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.DOC_REGEL.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_DEBITEUREN.DOC_REGEL.Columns(LabelDropDown.Name).MaxLength)
                                    DDDocumentregelsLeeg = False
                                Catch IEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                                Catch AEx As ArgumentException
                                    If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' Document lines get a DOC_REGELS container of their own, linked to the setting, only
            ' when a document setting is in the same spreadsheet row; otherwise they join the last
            ' DOC_REGELS container.
            If DDDocumentregelsLeeg = False And DDDocumentinstellingLeeg = False Then
                DOC_REGELS.NAW_DOCUMENT_INSTELLING_Id = dsKING_Documentinstelling.NAW_DOCUMENT_INSTELLING_Id
                MainForm.dsKING_DEBITEUREN.DOC_REGELS.AddDOC_REGELSRow(DOC_REGELS)
            End If
            If DDDocumentregelsLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.DOC_REGELS.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Documentregels.DOC_REGELS_Id = MainForm.dsKING_DEBITEUREN.DOC_REGELS.Rows(currentmaxId)("DOC_REGELS_Id")
                End If
                MainForm.dsKING_DEBITEUREN.DOC_REGEL.AddDOC_REGELRow(dsKING_Documentregels)
            End If

            Dim DDVrijerubriekLeeg As Boolean = True
            Try
                For Each Vrijerubriek As Control In MainForm.comboboxTabControl.TabPages("NAW_Vrijerubrieken").Controls
                    If Vrijerubriek.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(Vrijerubriek, LabelDropDown.LabelDropDown)
                        ' Gate on MainForm.NAW_VRIJERUBRIEK, as in the other free-field sections:
                        ' when it is mapped and enabled, the whole tab takes part.
                        If MainForm.NAW_VRIJERUBRIEK.ComboSelected <> "" And MainForm.NAW_VRIJERUBRIEK.Enabled = True Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    ' The debtor free field's name is the header minus
                                    ' NAW_VRIJERUBRIEK_ and its value comes from the cell,
                                    ' formatted by the NAW_CHCK_VRIJERUBRIEK check boxes; later
                                    ' matches overwrite earlier ones in the same row.
                                    dsKING_Vrijerubriek.NAW_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(LabelDropDown.ComboSelected, "NAW_VRIJERUBRIEK_", ""), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").MaxLength)
                                    If MainForm.NAW_CHCK_VRIJERUBRIEK_GETAL.Checked = True Then
                                        dsKING_Vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                    ElseIf MainForm.NAW_CHCK_VRIJERUBRIEK_DATUM.Checked = True Then
                                        Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        dsKING_Vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = newdate.ToString("yyyy-MM-dd")
                                    ElseIf MainForm.NAW_CHCK_VRIJERUBRIEK_TIJD.Checked = True Then
                                        Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        dsKING_Vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = newdate.ToString("HH:mm")
                                    Else
                                        dsKING_Vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)
                                    End If
                                    DDVrijerubriekLeeg = False
                                Catch IEx As InvalidCastException
                                    If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' One NAW_VRIJERUBRIEKEN container per debtor, opened by the first row with a free
            ' field for it; the grouping of And and AndAlso is as for selections, with
            ' GetChildRows evaluated last.
            If DDVrijerubriekLeeg = False And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_VRIJERUBRIEKEN").Length = 0 Then
                NAW_VRIJERUBRIEKEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEKEN.AddNAW_VRIJERUBRIEKENRow(NAW_VRIJERUBRIEKEN)
            End If
            If DDVrijerubriekLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEKEN.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_Vrijerubriek.NAW_VRIJERUBRIEKEN_Id = MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEKEN.Rows(currentmaxId)("NAW_VRIJERUBRIEKEN_Id")
                End If
                MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.AddNAW_VRIJERUBRIEKRow(dsKING_Vrijerubriek)
            End If

            Dim DDNAWWebwinkelLeeg As Boolean = True
            Try
                For Each NAWWebwinkel As Control In MainForm.comboboxTabControl.TabPages("NAW_Webwinkel").Controls
                    If NAWWebwinkel.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(NAWWebwinkel, LabelDropDown.LabelDropDown)
                        ' The webshop delete marker is excluded from the fields. With And both
                        ' comparisons run, but the marker never reaches the cell test.
                        If LabelDropDown.ComboSelected <> "" And LabelDropDown IsNot MainForm.VERWIJDERNAWWEBWINKEL Then
                            If rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "" Then
                                Try
                                    dsKING_NAWWebwinkel.Item(LabelDropDown.Name) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_WEBWINKEL.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_WEBWINKEL.Columns(LabelDropDown.Name).MaxLength)
                                    DDNAWWebwinkelLeeg = False
                                Catch IEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", linecounter, IEx.Message))
                                Catch AEx As ArgumentException
                                    If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch IEx As InvalidCastException
            Catch LEx As FormatException
                If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
            End Try
            ' The webshop container is added once per debtor, by the first row with webshop data
            ' for it. The marker below is read only in this branch.
            If dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_WEBWINKELS").Length = 0 And DDNAWWebwinkelLeeg = False Then
                NAW_WEBWINKELS.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                If MainForm.VERWIJDERNAWWEBWINKEL.ComboSelected <> "" Then
                    If rwExcel(MainForm.VERWIJDERNAWWEBWINKEL.ComboSelected) IsNot DBNull.Value And rwExcel(MainForm.VERWIJDERNAWWEBWINKEL.ComboSelected).ToString <> "" Then
                        Try
                            ' As for the selection containers, only the exact text 1 sets action
                            ' to delete; anything else leaves it unset.
                            If rwExcel(MainForm.VERWIJDERNAWWEBWINKEL.ComboSelected).ToString = "1" Then
                                NAW_WEBWINKELS.action = "delete"
                            End If
                        Catch IEx As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERARTWEBWINKEL'", linecounter, IEx.Message))
                        Catch AEx As ArgumentException
                            If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                        End Try
                    End If
                End If
                MainForm.dsKING_DEBITEUREN.NAW_WEBWINKELS.AddNAW_WEBWINKELSRow(NAW_WEBWINKELS)
            End If
            If DDNAWWebwinkelLeeg = False Then
                Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_WEBWINKELS.Rows.Count - 1
                If currentmaxId <> -1 Then
                    dsKING_NAWWebwinkel.NAW_WEBWINKELS_Id = MainForm.dsKING_DEBITEUREN.NAW_WEBWINKELS.Rows(currentmaxId)("NAW_WEBWINKELS_Id")
                End If
                MainForm.dsKING_DEBITEUREN.NAW_WEBWINKEL.AddNAW_WEBWINKELRow(dsKING_NAWWebwinkel)
            End If

            ' Each of these flags is raised when an extra tab adds a parent row, and lowered by
            ' the first later extra tab that opens a container for it. The extra contact tab
            ' raises the three contact flags, an extra shipping address the address free-field
            ' flag, an extra document setting the document-lines flag, and an extra mandate the
            ' mandate-use flag. Declared inside the loop, they start False for each spreadsheet
            ' row.
            Dim DD_NEW_cpFunctiesNodig As Boolean = False
            Dim DD_NEW_cpSelectiesNodig As Boolean = False
            Dim DD_NEW_cpVrijerubriekenNodig As Boolean = False
            Dim DD_NEW_adrVrijerubriekenNodig As Boolean = False
            Dim DD_NEW_docRegelsNodig As Boolean = False
            Dim DD_NEW_incassomachtigingenGebruiktNodig As Boolean = False

            ' The extra tabs are handled one by one in TabPages order. Each match creates a fresh
            ' row of its kind. A tab that maps no non-empty cell adds nothing. Flags such as
            ' DD_NEW_cpFunctiesNodig are raised by one tab and read by a later one. An extra
            ' contact tab therefore has to come before the extra function, selection and
            ' free-field tabs meant for that contact.
            For Each tpg As TabPage In MainForm.comboboxTabControl.TabPages
                ' Contains is case-sensitive, so the capitalised base tab names never match these
                ' lower-case markers. The first marker found in the tab name selects the branch,
                ' and the rest of the name is a suffix that most branches strip from control
                ' names: tab naw_cpextra2 has suffix 2. Tabs that match no marker are passed over.
                If tpg.Name.Contains("naw_vrextra") Then
                    ' Local to this tab, so each extra free-field tab decides on its own whether
                    ' it adds a row; two tabs with data add two free fields even when both name
                    ' the same field.
                    Dim DD_NEW_vrLeeg As Boolean = True
                    ' Each extra free-field tab starts a new row, defaulting to this pass's
                    ' prepared container; the flags below record how its value is formatted.
                    dsKING_Vrijerubriek = MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.NewNAW_VRIJERUBRIEKRow
                    dsKING_Vrijerubriek.NAW_VRIJERUBRIEKEN_Id = NAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_Id

                    Dim nawrvGetal As Boolean = False
                    Dim nawrvDatum As Boolean = False
                    Dim nawrvTijd As Boolean = False
                    Try
                        ' The first checked CheckBox whose name contains GETAL, DATUM or TIJD
                        ' fixes the format and stops the scan; a checked box with none of these in
                        ' its name is passed over. With none found, the value is stored as
                        ' cleaned. Control order on the tab decides when several format boxes are
                        ' checked.
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            If tpc.GetType Is GetType(CheckBox) AndAlso DirectCast(tpc, CheckBox).Checked Then
                                If tpc.Name.ToString.Contains("GETAL") Then
                                    nawrvGetal = True
                                    Exit For
                                ElseIf tpc.Name.ToString.Contains("DATUM") Then
                                    nawrvDatum = True
                                    Exit For
                                ElseIf tpc.Name.ToString.Contains("TIJD") Then
                                    nawrvTijd = True
                                    Exit For
                                End If
                            End If
                        Next
                    Catch IEx As InvalidCastException
                    End Try

                    ' A second pass over the same controls, now reading the LabelDropDowns; the
                    ' format found above applies to every value on this tab.
                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                If LabelDropDown.Name.Contains("NAW_VRIJERUBRIEK") Then
                                    ' Unlike the base free-field tab, each control's own selection
                                    ' and Enabled state are tested, and only controls whose name
                                    ' contains NAW_VRIJERUBRIEK count.
                                    If (LabelDropDown.ComboSelected <> "" And LabelDropDown.Enabled = True) AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            ' The name is the header minus the control's own name
                                            ' and an underscore: control NAW_VRIJERUBRIEK2 with
                                            ' header NAW_VRIJERUBRIEK2_Hobby gives Hobby. A header
                                            ' without that prefix is kept whole. Matches within
                                            ' this tab overwrite each other, so one row per tab
                                            ' results.
                                            dsKING_Vrijerubriek.NAW_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(LabelDropDown.ComboSelected, LabelDropDown.Name & "_", ""), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").MaxLength)
                                            If nawrvGetal = True Then
                                                dsKING_Vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                            ElseIf nawrvDatum = True Then
                                                Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                dsKING_Vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = newdate.ToString("yyyy-MM-dd")
                                            ElseIf nawrvTijd = True Then
                                                Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                dsKING_Vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = newdate.ToString("HH:mm")
                                            Else
                                                dsKING_Vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)
                                            End If
                                            DD_NEW_vrLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            End If
                        Next
                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        ' An unparsable date or time leaves the inner Try, which catches only
                        ' InvalidCastException, and ends the loop over this tab here. Whether the
                        ' row is added still depends on DD_NEW_vrLeeg.
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    ' When the base free-field tab had no data, the container is added here
                    ' instead. DDVrijerubriekLeeg is then cleared, so a second extra tab in the
                    ' same spreadsheet row reuses it rather than adding another. As in the base
                    ' section, it is added only when the debtor (this row's own or the one it
                    ' continues) has none yet; otherwise the free field joins the last container.
                    If DD_NEW_vrLeeg = False Then
                        If DDVrijerubriekLeeg = True And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_VRIJERUBRIEKEN").Length = 0 Then
                            NAW_VRIJERUBRIEKEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                            MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEKEN.AddNAW_VRIJERUBRIEKENRow(NAW_VRIJERUBRIEKEN)
                            DDVrijerubriekLeeg = False
                        End If

                        ' The free field joins the last container: the one just opened by the step
                        ' above, or else the latest existing one.
                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEKEN.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Vrijerubriek.NAW_VRIJERUBRIEKEN_Id = MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEKEN.Rows(currentmaxId)("NAW_VRIJERUBRIEKEN_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.NAW_VRIJERUBRIEK.AddNAW_VRIJERUBRIEKRow(dsKING_Vrijerubriek)
                    End If

                ElseIf tpg.Name.Contains("naw_cpvrextra") Then
                    Dim DD_NEW_cpVrLeeg As Boolean = True
                    ' A new contact free-field row per tab, with no container id yet; it gets one
                    ' below from the last CP_VRIJERUBRIEKEN row.
                    dsKING_Contactpersoonvrijerubriek = MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.NewCP_VRIJERUBRIEKRow

                    Dim nawcpvrGetal As Boolean = False
                    Dim nawcpvrDatum As Boolean = False
                    Dim nawcpvrTijd As Boolean = False
                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            If tpc.GetType Is GetType(CheckBox) AndAlso DirectCast(tpc, CheckBox).Checked Then
                                If tpc.Name.ToString.Contains("GETAL") Then
                                    nawcpvrGetal = True
                                    Exit For
                                ElseIf tpc.Name.ToString.Contains("DATUM") Then
                                    nawcpvrDatum = True
                                    Exit For
                                ElseIf tpc.Name.ToString.Contains("TIJD") Then
                                    nawcpvrTijd = True
                                    Exit For
                                End If
                            End If
                        Next
                    Catch IEx As InvalidCastException
                    End Try

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                If LabelDropDown.Name.Contains("CP_VRIJERUBRIEK") Then
                                    If (LabelDropDown.ComboSelected <> "" And LabelDropDown.Enabled = True) AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            ' Same naming as on the debtor free-field extra tabs,
                                            ' with the CP_VRIJERUBRIEK control name and an
                                            ' underscore removed from the header.
                                            dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(LabelDropDown.ComboSelected, LabelDropDown.Name & "_", ""), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").MaxLength)
                                            If nawcpvrGetal = True Then
                                                dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                            ElseIf nawcpvrDatum = True Then
                                                Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEK_WAARDE = newdate.ToString("yyyy-MM-dd")
                                            ElseIf nawcpvrTijd = True Then
                                                Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEK_WAARDE = newdate.ToString("HH:mm")
                                            Else
                                                dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)
                                            End If
                                            DD_NEW_cpVrLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            End If
                        Next
                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_cpVrLeeg = False Then
                        ' When the base free-field tab added nothing but this row has a contact,
                        ' the row's own container is opened for dsKING_Contactpersoon, which by
                        ' now is the last contact added, possibly from an extra contact tab.
                        ' Lowering the extra flag stops the next step from opening a second
                        ' container for the same contact.
                        If DDContactpersoonvrijerubriekLeeg = True And DDcontactpersoonLeeg = False Then
                            CP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
                            MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEKEN.AddCP_VRIJERUBRIEKENRow(CP_VRIJERUBRIEKEN)
                            DDContactpersoonvrijerubriekLeeg = False
                            DD_NEW_cpVrijerubriekenNodig = False
                        End If

                        ' Set only by an extra contact tab. Example: base contact A with a free
                        ' field already has container V1; extra contact B raises the flag, so this
                        ' tab opens V2 for B and its free field goes there. A second free-field
                        ' tab in the same row finds the flag down and also joins V2.
                        If DD_NEW_cpVrijerubriekenNodig = True Then
                            CP_VRIJERUBRIEKEN = MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEKEN.NewCP_VRIJERUBRIEKENRow
                            CP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
                            MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEKEN.AddCP_VRIJERUBRIEKENRow(CP_VRIJERUBRIEKEN)
                            dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEKEN_Id = CP_VRIJERUBRIEKEN.CP_VRIJERUBRIEKEN_Id
                            DD_NEW_cpVrijerubriekenNodig = False
                        End If

                        ' After either step the last container is the one just opened, so this
                        ' reassigns the same id; when neither ran, the free field joins the latest
                        ' existing container.
                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEKEN.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Contactpersoonvrijerubriek.CP_VRIJERUBRIEKEN_Id = MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEKEN.Rows(currentmaxId)("CP_VRIJERUBRIEKEN_Id")
                        End If

                        MainForm.dsKING_DEBITEUREN.CP_VRIJERUBRIEK.AddCP_VRIJERUBRIEKRow(dsKING_Contactpersoonvrijerubriek)
                    End If

                ElseIf tpg.Name.Contains("naw_cpextra") Then
                    Dim DD_NEW_cpLeeg As Boolean = True
                    ' Each extra contact tab adds a further contact, defaulting to this pass's
                    ' prepared NAW_CONTACTPERSONEN container. Reassigning dsKING_Contactpersoon
                    ' makes the later extra function, selection and free-field tabs attach to this
                    ' contact.
                    dsKING_Contactpersoon = MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSOON.NewNAW_CONTACTPERSOONRow
                    dsKING_Contactpersoon.NAW_CONTACTPERSONEN_Id = NAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_Id

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            ' This per-control Try catches everything the inner one doesn't, such
                            ' as an unknown column name or a value its column can't hold. Such a
                            ' control is skipped with no message and the loop goes on with the
                            ' next one. These extra tabs also make no Enabled test.
                            Try
                                If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            ' The column is the control name with the tab's suffix
                                            ' removed: on tab naw_cpextra2, control X2 feeds
                                            ' column X. Every occurrence of the suffix goes, not
                                            ' just a trailing one, so with suffix 2 a control X22
                                            ' also feeds X.
                                            dsKING_Contactpersoon.Item(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_cpextra", ""), "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSOON.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_cpextra", ""), "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSOON.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_cpextra", ""), "")).MaxLength)
                                            DD_NEW_cpLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next

                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_cpLeeg = False Then
                        ' When the base contact tab had no data, the container is added here
                        ' when the debtor (this row's own or the one it continues) has none yet.
                        If DDcontactpersoonLeeg = True And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_CONTACTPERSONEN").Length = 0 Then
                            NAW_CONTACTPERSONEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                            MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSONEN.AddNAW_CONTACTPERSONENRow(NAW_CONTACTPERSONEN)
                            DDcontactpersoonLeeg = False
                        End If

                        ' The new contact joins the last NAW_CONTACTPERSONEN container. If the
                        ' base contact of this row opened container C, the extra contact also goes
                        ' to C, so both contacts share their debtor's container.
                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSONEN.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Contactpersoon.NAW_CONTACTPERSONEN_Id = MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSONEN.Rows(currentmaxId)("NAW_CONTACTPERSONEN_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.NAW_CONTACTPERSOON.AddNAW_CONTACTPERSOONRow(dsKING_Contactpersoon)
                        ' Raising these flags makes the next extra function, selection and
                        ' free-field tab open a container of its own for this contact rather than
                        ' join the previous contact's one.
                        DD_NEW_cpFunctiesNodig = True
                        DD_NEW_cpSelectiesNodig = True
                        DD_NEW_cpVrijerubriekenNodig = True
                    End If

                ElseIf tpg.Name.Contains("naw_cpfunctieextra") Then
                    ' Local to this tab, unlike DD_NEW_cpFunctiesNodig, which spans tabs and marks
                    ' a new contact.
                    Dim DD_NEW_cpFunctieLeeg As Boolean = True
                    ' Fresh function row per tab, without a container id until one is assigned
                    ' below.
                    dsKING_Contactpersoonfuncties = MainForm.dsKING_DEBITEUREN.CP_FUNCTIE.NewCP_FUNCTIERow

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            Try
                                If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            ' Column names are found as on the extra contact tabs:
                                            ' the control name minus the tab suffix, every
                                            ' occurrence removed.
                                            dsKING_Contactpersoonfuncties.Item(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_cpfunctieextra", ""), "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_FUNCTIE.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_cpfunctieextra", ""), "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_FUNCTIE.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_cpfunctieextra", ""), "")).MaxLength)
                                            DD_NEW_cpFunctieLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next

                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_cpFunctieLeeg = False Then
                        ' When the base contact had no functions, the row's own CP_FUNCTIES
                        ' container is opened for the contact now held in dsKING_Contactpersoon,
                        ' the last one added. Lowering the extra flag keeps the next step from
                        ' opening a second container for it.
                        If DDcontactpersoonfunctiesLeeg = True And DDcontactpersoonLeeg = False Then
                            CP_FUNCTIES.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
                            MainForm.dsKING_DEBITEUREN.CP_FUNCTIES.AddCP_FUNCTIESRow(CP_FUNCTIES)
                            DDcontactpersoonfunctiesLeeg = False
                            DD_NEW_cpFunctiesNodig = False
                        End If

                        ' Example: base contact A has functions in container F1; an extra contact
                        ' B raises the flag, so this tab opens F2 for B and adds its function
                        ' there. A second function tab in this row finds the flag down and joins
                        ' F2.
                        If DD_NEW_cpFunctiesNodig = True Then
                            CP_FUNCTIES = MainForm.dsKING_DEBITEUREN.CP_FUNCTIES.NewCP_FUNCTIESRow
                            CP_FUNCTIES.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
                            MainForm.dsKING_DEBITEUREN.CP_FUNCTIES.AddCP_FUNCTIESRow(CP_FUNCTIES)
                            dsKING_Contactpersoonfuncties.CP_FUNCTIES_Id = CP_FUNCTIES.CP_FUNCTIES_Id
                            DD_NEW_cpFunctiesNodig = False
                        End If

                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.CP_FUNCTIES.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Contactpersoonfuncties.CP_FUNCTIES_Id = MainForm.dsKING_DEBITEUREN.CP_FUNCTIES.Rows(currentmaxId)("CP_FUNCTIES_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.CP_FUNCTIE.AddCP_FUNCTIERow(dsKING_Contactpersoonfuncties)
                    End If

                ElseIf tpg.Name.Contains("naw_cpselectieextra") Then
                    Dim DD_NEW_cpSelectieLeeg As Boolean = True
                    ' Fresh selection row per tab. Its container logic follows the extra function
                    ' tab, and the delete marker is not read for containers opened here.
                    dsKING_Contactpersoonselectiecodes = MainForm.dsKING_DEBITEUREN.CP_SELECTIE.NewCP_SELECTIERow

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            Try
                                If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            dsKING_Contactpersoonselectiecodes.Item(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_cpselectieextra", ""), "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.CP_SELECTIE.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_cpselectieextra", ""), "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.CP_SELECTIE.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_cpselectieextra", ""), "")).MaxLength)
                                            DD_NEW_cpSelectieLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next

                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_cpSelectieLeeg = False Then
                        If DDContactpersoonselectieLeeg = True And DDcontactpersoonLeeg = False Then
                            CP_SELECTIES.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
                            MainForm.dsKING_DEBITEUREN.CP_SELECTIES.AddCP_SELECTIESRow(CP_SELECTIES)
                            DDContactpersoonselectieLeeg = False
                            DD_NEW_cpSelectiesNodig = False
                        End If

                        If DD_NEW_cpSelectiesNodig = True Then
                            CP_SELECTIES = MainForm.dsKING_DEBITEUREN.CP_SELECTIES.NewCP_SELECTIESRow
                            CP_SELECTIES.NAW_CONTACTPERSOON_Id = dsKING_Contactpersoon.NAW_CONTACTPERSOON_Id
                            MainForm.dsKING_DEBITEUREN.CP_SELECTIES.AddCP_SELECTIESRow(CP_SELECTIES)
                            dsKING_Contactpersoonselectiecodes.CP_SELECTIES_Id = CP_SELECTIES.CP_SELECTIES_Id
                            DD_NEW_cpSelectiesNodig = False
                        End If

                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.CP_SELECTIES.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Contactpersoonselectiecodes.CP_SELECTIES_Id = MainForm.dsKING_DEBITEUREN.CP_SELECTIES.Rows(currentmaxId)("CP_SELECTIES_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.CP_SELECTIE.AddCP_SELECTIERow(dsKING_Contactpersoonselectiecodes)
                    End If

                ElseIf tpg.Name.Contains("naw_verzendadrextra") Then
                    Dim DD_NEW_verzendadresLeeg As Boolean = True
                    dsKING_Verzendadressen = MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRES.NewNAW_VERZENDADRESRow
                    ' Each extra shipping-address tab adds a further address; reassigning
                    ' dsKING_Verzendadressen makes a later address free-field tab link to this
                    ' one.
                    dsKING_Verzendadressen.NAW_VERZENDADRESSEN_Id = NAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_Id

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            Try
                                If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            ' The column is found by removing VERZ_ and then the
                                            ' tab suffix: tab naw_verzendadrextra2 with control
                                            ' VERZ_X2 feeds column X.
                                            dsKING_Verzendadressen.Item(Replace(LabelDropDown.Name, "VERZ_", "").Replace(tpg.Name.Replace("naw_verzendadrextra", ""), "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), Replace(LabelDropDown.Name, "BEST_", ""), MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRES.Columns(Replace(LabelDropDown.Name, "VERZ_", "").Replace(tpg.Name.Replace("naw_verzendadrextra", ""), "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRES.Columns(Replace(LabelDropDown.Name, "VERZ_", "").Replace(tpg.Name.Replace("naw_verzendadrextra", ""), "")).MaxLength)
                                            DD_NEW_verzendadresLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        Next

                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_verzendadresLeeg = False Then
                        ' The container is added here when the base address tab had none and
                        ' the debtor (this row's own or the one it continues) has none yet.
                        If DDverzendadressenLeeg = True And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_VERZENDADRESSEN").Length = 0 Then
                            NAW_VERZENDADRESSEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                            MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRESSEN.AddNAW_VERZENDADRESSENRow(NAW_VERZENDADRESSEN)
                            DDverzendadressenLeeg = False
                        End If

                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRESSEN.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Verzendadressen.NAW_VERZENDADRESSEN_Id = MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRESSEN.Rows(currentmaxId)("NAW_VERZENDADRESSEN_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.NAW_VERZENDADRES.AddNAW_VERZENDADRESRow(dsKING_Verzendadressen)
                        ' Tells the address free-field extra tab to open a new ADR_VRIJERUBRIEKEN
                        ' container for this address.
                        DD_NEW_adrVrijerubriekenNodig = True
                    End If

                ElseIf tpg.Name.Contains("incassomachtigingenextra") Then
                    Dim DD_NEW_incassomachtigingLeeg As Boolean = True
                    ' Each extra mandate tab adds a further mandate; dsKING_Incassomachtigingen
                    ' now points at it, so a later mandate-use tab links to this one.
                    dsKING_Incassomachtigingen = MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGING.NewBANK_INCASSOMACHTIGINGRow
                    dsKING_Incassomachtigingen.BANK_INCASSOMACHTIGING_Id = dsKING_Incassomachtigingen.BANK_INCASSOMACHTIGING_Id

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            Try
                                If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            dsKING_Incassomachtigingen.Item(LabelDropDown.Name.Replace(tpg.Name.Replace("incassomachtigingenextra", ""), "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGING.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("incassomachtigingenextra", ""), "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGING.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("incassomachtigingenextra", ""), "")).MaxLength)
                                            DD_NEW_incassomachtigingLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        Next

                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_incassomachtigingLeeg = False Then
                        ' When the base mandate tab had no data, the container is added here once
                        ' per spreadsheet row, if this row added a bank account. It hangs off the
                        ' last bank account added; the row of an empty extra bank tab was never
                        ' added, so the earlier link stays.
                        If DDIncassomachtigingenLeeg = True And (DDBankrekeningLeeg = False Or dsKING_Bankrekening.RowState <> DataRowState.Detached) Then
                            If dsKING_Bankrekening.RowState <> DataRowState.Detached Then BANK_INCASSOMACHTIGINGEN.NAW_BANKREKENING_Id = dsKING_Bankrekening.NAW_BANKREKENING_Id
                            MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGINGEN.AddBANK_INCASSOMACHTIGINGENRow(BANK_INCASSOMACHTIGINGEN)
                            DDIncassomachtigingenLeeg = False
                        End If

                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGINGEN.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Incassomachtigingen.BANK_INCASSOMACHTIGINGEN_Id = MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGINGEN.Rows(currentmaxId)("BANK_INCASSOMACHTIGINGEN_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.BANK_INCASSOMACHTIGING.AddBANK_INCASSOMACHTIGINGRow(dsKING_Incassomachtigingen)
                        ' Tells the mandate-use extra tab to open a container for this mandate.
                        DD_NEW_incassomachtigingenGebruiktNodig = True
                    End If

                ElseIf tpg.Name.Contains("incassomachtiginggebruiktextra") Then
                    Dim DD_NEW_incassomachtiginggebruiktLeeg As Boolean = True
                    dsKING_Incassomachtiginggebruikt = MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGING_GEBRUIKT.NewINCASSOMACHTIGING_GEBRUIKTRow
                    ' New mandate-use row per tab, defaulting to this pass's prepared
                    ' INCASSOMACHTIGINGEN_GEBRUIKT container.
                    dsKING_Incassomachtiginggebruikt.INCASSOMACHTIGINGEN_GEBRUIKT_Id = INCASSOMACHTIGINGEN_GEBRUIKT.INCASSOMACHTIGINGEN_GEBRUIKT_Id

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            Try
                                If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            dsKING_Incassomachtiginggebruikt.Item(LabelDropDown.Name.Replace(tpg.Name.Replace("incassomachtiginggebruiktextra", ""), "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGING_GEBRUIKT.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("incassomachtiginggebruiktextra", ""), "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGING_GEBRUIKT.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("incassomachtiginggebruiktextra", ""), "")).MaxLength)
                                            DD_NEW_incassomachtiginggebruiktLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        Next

                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_incassomachtiginggebruiktLeeg = False Then
                        ' With no base mandate-use data but a mandate in this row, the row's own
                        ' container is opened for the last mandate held, which may come from an
                        ' extra mandate tab; the extra flag is lowered so no second container
                        ' follows.
                        If DDMachtiginggebruiktLeeg = True And DDIncassomachtigingenLeeg = False Then
                            INCASSOMACHTIGINGEN_GEBRUIKT.BANK_INCASSOMACHTIGING_Id = dsKING_Incassomachtigingen.BANK_INCASSOMACHTIGING_Id
                            MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGINGEN_GEBRUIKT.AddINCASSOMACHTIGINGEN_GEBRUIKTRow(INCASSOMACHTIGINGEN_GEBRUIKT)
                            DDMachtiginggebruiktLeeg = False
                            DD_NEW_incassomachtigingenGebruiktNodig = False
                        End If

                        ' After an extra mandate, the first mandate-use tab opens a new container
                        ' for it; later ones in this row join that container.
                        If DD_NEW_incassomachtigingenGebruiktNodig = True Then
                            INCASSOMACHTIGINGEN_GEBRUIKT = MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGINGEN_GEBRUIKT.NewINCASSOMACHTIGINGEN_GEBRUIKTRow
                            INCASSOMACHTIGINGEN_GEBRUIKT.BANK_INCASSOMACHTIGING_Id = dsKING_Incassomachtigingen.BANK_INCASSOMACHTIGING_Id
                            MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGINGEN_GEBRUIKT.AddINCASSOMACHTIGINGEN_GEBRUIKTRow(INCASSOMACHTIGINGEN_GEBRUIKT)
                            dsKING_Incassomachtiginggebruikt.INCASSOMACHTIGINGEN_GEBRUIKT_Id = INCASSOMACHTIGINGEN_GEBRUIKT.INCASSOMACHTIGINGEN_GEBRUIKT_Id
                            DD_NEW_incassomachtigingenGebruiktNodig = False
                        End If

                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGINGEN_GEBRUIKT.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Incassomachtiginggebruikt.INCASSOMACHTIGINGEN_GEBRUIKT_Id = MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGINGEN_GEBRUIKT.Rows(currentmaxId)("INCASSOMACHTIGINGEN_GEBRUIKT_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.INCASSOMACHTIGING_GEBRUIKT.AddINCASSOMACHTIGING_GEBRUIKTRow(dsKING_Incassomachtiginggebruikt)
                    End If

                ElseIf tpg.Name.Contains("naw_verzvrextra") Then
                    Dim DD_NEW_verzendadresvrijerubriekLeeg As Boolean = True
                    ' Fresh address free-field row per tab, without a container id until one is
                    ' assigned below.
                    dsKING_Verzendadressenvrijerubriek = MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.NewADR_VRIJERUBRIEKRow

                    Dim nawverzvrGetal As Boolean = False
                    Dim nawverzvrDatum As Boolean = False
                    Dim nawverzvrTijd As Boolean = False
                    ' Same format scan as on the debtor free-field extra tabs, deciding number,
                    ' date or time for every value on this tab.
                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            If tpc.GetType Is GetType(CheckBox) AndAlso DirectCast(tpc, CheckBox).Checked Then
                                If tpc.Name.ToString.Contains("GETAL") Then
                                    nawverzvrGetal = True
                                    Exit For
                                ElseIf tpc.Name.ToString.Contains("DATUM") Then
                                    nawverzvrDatum = True
                                    Exit For
                                ElseIf tpc.Name.ToString.Contains("TIJD") Then
                                    nawverzvrTijd = True
                                    Exit For
                                End If
                            End If
                        Next
                    Catch IEx As InvalidCastException
                    End Try

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                If LabelDropDown.Name.Contains("ADR_VRIJERUBRIEK") Then
                                    If (LabelDropDown.ComboSelected <> "" And LabelDropDown.Enabled = True) AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            ' The name is the header minus the control name and an
                                            ' underscore, as on the debtor free-field extra tabs.
                                            dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(LabelDropDown.ComboSelected, LabelDropDown.Name & "_", ""), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").MaxLength)
                                            If nawverzvrGetal = True Then
                                                dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                            ElseIf nawverzvrDatum = True Then
                                                Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEK_WAARDE = newdate.ToString("yyyy-MM-dd")
                                            ElseIf nawverzvrTijd = True Then
                                                Dim newdate As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEK_WAARDE = newdate.ToString("HH:mm")
                                            Else
                                                dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)
                                            End If
                                            DD_NEW_verzendadresvrijerubriekLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            End If
                        Next
                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_verzendadresvrijerubriekLeeg = False Then
                        ' When the base free-field tab had no data and this row added a shipping
                        ' address, the container is added here, linked to the shipping address
                        ' that the variable currently holds.
                        If DDVerzendadresvrijerubriekLeeg = True And DDverzendadressenLeeg = False Then
                            ADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_Id = dsKING_Verzendadressen.NAW_VERZENDADRES_Id
                            MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEKEN.AddADR_VRIJERUBRIEKENRow(ADR_VRIJERUBRIEKEN)
                            DDVerzendadresvrijerubriekLeeg = False
                            DD_NEW_adrVrijerubriekenNodig = False
                        End If

                        ' DD_NEW_adrVrijerubriekenNodig is raised only after an extra shipping
                        ' address was added. Free fields that follow it get a new ADR_VRIJERUBRIEKEN
                        ' container linked to that address rather than to the first one.
                        If DD_NEW_adrVrijerubriekenNodig = True Then
                            ADR_VRIJERUBRIEKEN = MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEKEN.NewADR_VRIJERUBRIEKENRow
                            ADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_Id = dsKING_Verzendadressen.NAW_VERZENDADRES_Id
                            MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEKEN.AddADR_VRIJERUBRIEKENRow(ADR_VRIJERUBRIEKEN)
                            dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEKEN_Id = ADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_Id
                            DD_NEW_adrVrijerubriekenNodig = False
                        End If

                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEKEN.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Verzendadressenvrijerubriek.ADR_VRIJERUBRIEKEN_Id = MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEKEN.Rows(currentmaxId)("ADR_VRIJERUBRIEKEN_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.ADR_VRIJERUBRIEK.AddADR_VRIJERUBRIEKRow(dsKING_Verzendadressenvrijerubriek)
                    End If

                ElseIf tpg.Name.Contains("naw_selectieextra") Then
                    Dim DD_NEW_selectieLeeg As Boolean = True
                    dsKING_Selectiecodes = MainForm.dsKING_DEBITEUREN.NAW_SELECTIE.NewNAW_SELECTIERow
                    ' Each extra selection tab adds another selection-code row, defaulting to this
                    ' pass's prepared NAW_SELECTIES container.
                    dsKING_Selectiecodes.NAW_SELECTIES_Id = NAW_SELECTIES.NAW_SELECTIES_Id

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            Try
                                If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            dsKING_Selectiecodes.Item(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_selectieextra", ""), "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_SELECTIE.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_selectieextra", ""), "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_SELECTIE.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_selectieextra", ""), "")).MaxLength)
                                            DD_NEW_selectieLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        Next

                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_selectieLeeg = False Then
                        ' The container is added when the debtor (this row's own or the one it
                        ' continues) has none yet, without reading the delete marker, which only
                        ' the base section looks at.
                        If ddSelectieLeeg = True And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_SELECTIES").Length = 0 Then
                            NAW_SELECTIES.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                            MainForm.dsKING_DEBITEUREN.NAW_SELECTIES.AddNAW_SELECTIESRow(NAW_SELECTIES)
                            ddSelectieLeeg = False
                        End If

                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_SELECTIES.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Selectiecodes.NAW_SELECTIES_Id = MainForm.dsKING_DEBITEUREN.NAW_SELECTIES.Rows(currentmaxId)("NAW_SELECTIES_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.NAW_SELECTIE.AddNAW_SELECTIERow(dsKING_Selectiecodes)
                    End If

                ElseIf tpg.Name.Contains("naw_bankextra") Then
                    Dim DD_NEW_bankLeeg As Boolean = True
                    ' Each extra bank tab adds a further account; dsKING_Bankrekening now points
                    ' at it, which a later extra mandate tab checks and links to.
                    dsKING_Bankrekening = MainForm.dsKING_DEBITEUREN.NAW_BANKREKENING.NewNAW_BANKREKENINGRow
                    dsKING_Bankrekening.NAW_BANKREKENINGEN_Id = NAW_BANKREKENINGEN.NAW_BANKREKENINGEN_Id

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            Try
                                If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            dsKING_Bankrekening.Item(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_bankextra", ""), "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_BANKREKENING.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_bankextra", ""), "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_BANKREKENING.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_bankextra", ""), "")).MaxLength)
                                            DD_NEW_bankLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        Next

                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_bankLeeg = False Then
                        ' The container is added here when the base bank tab had none and the
                        ' debtor (this row's own or the one it continues) has none yet.
                        If DDBankrekeningLeeg = True And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_BANKREKENINGEN").Length = 0 Then
                            NAW_BANKREKENINGEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                            MainForm.dsKING_DEBITEUREN.NAW_BANKREKENINGEN.AddNAW_BANKREKENINGENRow(NAW_BANKREKENINGEN)
                            DDBankrekeningLeeg = False
                        End If

                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_BANKREKENINGEN.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Bankrekening.NAW_BANKREKENINGEN_Id = MainForm.dsKING_DEBITEUREN.NAW_BANKREKENINGEN.Rows(currentmaxId)("NAW_BANKREKENINGEN_Id")
                        End If
                        ' No flag is raised here, so a later extra mandate tab opens a new mandate
                        ' container only when this row has none yet; otherwise its mandate joins
                        ' the last one.
                        MainForm.dsKING_DEBITEUREN.NAW_BANKREKENING.AddNAW_BANKREKENINGRow(dsKING_Bankrekening)
                    End If

                ElseIf tpg.Name.Contains("naw_documentextra") Then
                    Dim DD_NEW_documentinstellingLeeg As Boolean = True

                    ' Each extra document tab adds a further document setting, and
                    ' dsKING_Documentinstelling now points at it for the document-lines tabs.
                    dsKING_Documentinstelling = MainForm.dsKING_DEBITEUREN.NAW_DOCUMENT_INSTELLING.NewNAW_DOCUMENT_INSTELLINGRow
                    dsKING_Documentinstelling.NAW_DOCUMENTEN_Id = NAW_DOCUMENTEN.NAW_DOCUMENTEN_Id

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            Try
                                If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            dsKING_Documentinstelling.Item(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_documentextra", ""), "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_DOCUMENT_INSTELLING.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_documentextra", ""), "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_DOCUMENT_INSTELLING.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_documentextra", ""), "")).MaxLength)
                                            DD_NEW_documentinstellingLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        Next

                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_documentinstellingLeeg = False Then
                        ' The container is added here when the base document tab had none and
                        ' the debtor (this row's own or the one it continues) has none yet.
                        If DDDocumentinstellingLeeg = True And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_DOCUMENTEN").Length = 0 Then
                            NAW_DOCUMENTEN.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                            MainForm.dsKING_DEBITEUREN.NAW_DOCUMENTEN.AddNAW_DOCUMENTENRow(NAW_DOCUMENTEN)
                            DDDocumentinstellingLeeg = False
                        End If

                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_DOCUMENTEN.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Documentinstelling.NAW_DOCUMENTEN_Id = MainForm.dsKING_DEBITEUREN.NAW_DOCUMENTEN.Rows(currentmaxId)("NAW_DOCUMENTEN_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.NAW_DOCUMENT_INSTELLING.AddNAW_DOCUMENT_INSTELLINGRow(dsKING_Documentinstelling)
                        ' Tells the document-lines extra tab to open a DOC_REGELS container for
                        ' this setting.
                        DD_NEW_docRegelsNodig = True
                    End If

                ElseIf tpg.Name.Contains("naw_documentregelsextra") Then
                    Dim DD_NEW_documentregelsLeeg As Boolean = True

                    ' Fresh document-line row per tab, without a container id until one is
                    ' assigned below.
                    dsKING_Documentregels = MainForm.dsKING_DEBITEUREN.DOC_REGEL.NewDOC_REGELRow

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            Try
                                If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            dsKING_Documentregels.Item(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_documentregelsextra", ""), "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.DOC_REGEL.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_documentregelsextra", ""), "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.DOC_REGEL.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_documentregelsextra", ""), "")).MaxLength)
                                            DD_NEW_documentregelsLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        Next

                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_documentregelsLeeg = False Then
                        ' Without base document lines but with a setting in this row, the row's
                        ' own DOC_REGELS container is opened for the last setting held, and the
                        ' extra flag is lowered.
                        If DDDocumentregelsLeeg = True And DDDocumentinstellingLeeg = False Then
                            DOC_REGELS.NAW_DOCUMENT_INSTELLING_Id = dsKING_Documentinstelling.NAW_DOCUMENT_INSTELLING_Id
                            MainForm.dsKING_DEBITEUREN.DOC_REGELS.AddDOC_REGELSRow(DOC_REGELS)
                            DDDocumentregelsLeeg = False
                            DD_NEW_docRegelsNodig = False
                        End If

                        ' After an extra document setting, the first document-lines tab opens a
                        ' new container for it; later ones in this row join it.
                        If DD_NEW_docRegelsNodig = True Then
                            DOC_REGELS = MainForm.dsKING_DEBITEUREN.DOC_REGELS.NewDOC_REGELSRow
                            DOC_REGELS.NAW_DOCUMENT_INSTELLING_Id = dsKING_Documentinstelling.NAW_DOCUMENT_INSTELLING_Id
                            MainForm.dsKING_DEBITEUREN.DOC_REGELS.AddDOC_REGELSRow(DOC_REGELS)
                            dsKING_Documentregels.DOC_REGELS_Id = DOC_REGELS.DOC_REGELS_Id
                            DD_NEW_docRegelsNodig = False
                        End If

                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.DOC_REGELS.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_Documentregels.DOC_REGELS_Id = MainForm.dsKING_DEBITEUREN.DOC_REGELS.Rows(currentmaxId)("DOC_REGELS_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.DOC_REGEL.AddDOC_REGELRow(dsKING_Documentregels)
                    End If

                ElseIf tpg.Name.Contains("naw_webwinkelextra") Then
                    Dim DD_NEW_NAWwebwinkelLeeg As Boolean = True
                    dsKING_NAWWebwinkel = MainForm.dsKING_DEBITEUREN.NAW_WEBWINKEL.NewNAW_WEBWINKELRow
                    ' Each extra webshop tab adds another webshop row, defaulting to this pass's
                    ' prepared NAW_WEBWINKELS container.
                    dsKING_NAWWebwinkel.NAW_WEBWINKELS_Id = NAW_WEBWINKELS.NAW_WEBWINKELS_Id

                    Try
                        For Each tpc As Control In MainForm.comboboxTabControl.TabPages(tpg.Name).Controls
                            Try
                                If tpc.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(tpc, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" AndAlso (rwExcel(LabelDropDown.ComboSelected) IsNot DBNull.Value And rwExcel(LabelDropDown.ComboSelected).ToString <> "") Then
                                        Try
                                            dsKING_NAWWebwinkel.Item(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_webwinkelextra", ""), "")) = MainForm.cleanUpData(rwExcel(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_DEBITEUREN.NAW_WEBWINKEL.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_webwinkelextra", ""), "")).DataType.ToString, MainForm.dsKING_DEBITEUREN.NAW_WEBWINKEL.Columns(LabelDropDown.Name.Replace(tpg.Name.Replace("naw_webwinkelextra", ""), "")).MaxLength)
                                            DD_NEW_NAWwebwinkelLeeg = False
                                        Catch IEx As InvalidCastException
                                            If MainForm.displayDutcherror(linecounter, IEx.Message.ToString, LabelDropDown.Name) = False Then Exit Sub
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        Next

                    Catch IEx As InvalidCastException
                    Catch LEx As FormatException
                        If MainForm.displayDutcherror(linecounter, LEx.Message.ToString) = False Then Exit Sub
                    End Try

                    If DD_NEW_NAWwebwinkelLeeg = False Then
                        ' When the base webshop tab had no data and the debtor (this row's own or
                        ' the one it continues) has none yet, the container is added here and the
                        ' delete marker is read the same way, with only "1" counting.
                        If DDNAWWebwinkelLeeg = True And dsKING_Debiteur.RowState <> DataRowState.Detached AndAlso dsKING_Debiteur.GetChildRows("DEBITEUR_NAW_WEBWINKELS").Length = 0 Then
                            NAW_WEBWINKELS.DEBITEUR_Id = dsKING_Debiteur.DEBITEUR_Id
                            If MainForm.VERWIJDERNAWWEBWINKEL.ComboSelected <> "" Then
                                If rwExcel(MainForm.VERWIJDERNAWWEBWINKEL.ComboSelected) IsNot DBNull.Value And rwExcel(MainForm.VERWIJDERNAWWEBWINKEL.ComboSelected).ToString <> "" Then
                                    Try
                                        If rwExcel(MainForm.VERWIJDERNAWWEBWINKEL.ComboSelected).ToString = "1" Then
                                            NAW_WEBWINKELS.action = "delete"
                                        End If
                                    Catch IEx As InvalidCastException
                                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERNAWWEBWINKEL'", linecounter, IEx.Message))
                                    Catch AEx As ArgumentException
                                        If MainForm.displayDutcherror(linecounter, AEx.Message.ToString) = False Then Exit Sub
                                    End Try
                                End If
                            End If
                            ' Only now, after the marker was read, is the container added; it then
                            ' takes this webshop row and any later ones for this debtor.
                            MainForm.dsKING_DEBITEUREN.NAW_WEBWINKELS.AddNAW_WEBWINKELSRow(NAW_WEBWINKELS)
                            ' Cleared so a second extra webshop tab in this row doesn't try to
                            ' open another container; the GetChildRows test would also stop it.
                            DDNAWWebwinkelLeeg = False
                        End If

                        Dim currentmaxId As Integer = MainForm.dsKING_DEBITEUREN.NAW_WEBWINKELS.Rows.Count - 1
                        If currentmaxId <> -1 Then
                            dsKING_NAWWebwinkel.NAW_WEBWINKELS_Id = MainForm.dsKING_DEBITEUREN.NAW_WEBWINKELS.Rows(currentmaxId)("NAW_WEBWINKELS_Id")
                        End If
                        MainForm.dsKING_DEBITEUREN.NAW_WEBWINKEL.AddNAW_WEBWINKELRow(dsKING_NAWWebwinkel)
                    End If

                End If
            Next

            ' The bar shows how many spreadsheet rows are done. Setting Value outside the bar's
            ' Minimum to Maximum range throws ArgumentOutOfRangeException, so Maximum has to cover
            ' the row count. Refresh repaints the bar at once.
            MainForm.ProgressBar1.Value = linecounter
            MainForm.ProgressBar1.Refresh()
            ' Advanced last, so the next pass reports its own line number; a row that ends the
            ' import by Exit Sub never gets here.
            linecounter += 1
        Next
    End Sub

End Class
