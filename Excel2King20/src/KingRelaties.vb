''' <summary>
''' Fills the typed KING_RELATIES dataset held by MainForm from the rows of the first table in
''' MainForm.excelDataSet, using the column choices made in LabelDropDown controls on named pages of
''' MainForm.comboboxTabControl. Its one method first asks for a relation file number and adds a
''' single RELATIES root row. It then reads the sheet row by row, in order, and builds a tree under
''' that root: relations, their addresses, contacts, shipping addresses, selection codes, bank
''' accounts, document settings and free fields, each with child rows of its own. A child finds its
''' parent either through a copied id or by taking the newest row of the parent table, so the tables
''' must only grow in sheet order while the method runs. Mapped cells pass through
''' MainForm.cleanUpData with the target column's type name and maximum length, and a False answer
''' from MainForm.displayDutcherror ends the method at once.
''' </summary>
Public Class KingRelaties

    ''' <summary>
    ''' Returns nothing, so its whole result is the rows it adds to MainForm.dsKING_RELATIES, plus
    ''' MainForm.importCancelled when the dialog is cancelled. The sheet must already be loaded and
    ''' the mappings already chosen, because both are read directly from MainForm. Nothing is
    ''' cleared here: each call adds one more RELATIES row and appends to whatever the tables
    ''' already hold.
    ''' </summary>
    Public Shared Sub matchRELATIESFields()
        Dim relatieRow As KING_RELATIES.RELATIESRow
        ' The root row is created before the dialog so the answer can be written straight into it.
        ' It joins the RELATIES table only after a valid answer, so a cancel leaves that table as
        ' it was.
        relatieRow = MainForm.dsKING_RELATIES.RELATIES.NewRELATIESRow
        ' vraag om het relatiebestandnummer
        Dim frm As UserQuestion
        ' UserQuestion is shown modally. Its Answer text box is read only when the dialog closes
        ' with OK, and any other close result counts as a cancel.
        frm = New UserQuestion()
        If frm.ShowDialog() = DialogResult.OK Then
            ' CLng applies Visual Basic conversion rules to the typed text. An empty answer, or
            ' text that is not a number such as "abc", throws InvalidCastException, and no handler
            ' in this method catches it.
            relatieRow.RELATIEBESTANDNUMMER = CLng(frm.Answer.Text)
        Else
            MessageBox.Show("Geen relatiebestandnummer opgegeven, export geannuleerd")
            ' importCancelled is the caller's only sign of the cancel, since the method has no
            ' return value. The message is shown first so the user sees why no sheet row was read.
            MainForm.importCancelled = True
            Exit Sub
        End If
        ' The root is added now, before the loop, so that every RELATIE created below can copy its
        ' RELATIES_Id. All relations of this run hang under this one row.
        MainForm.dsKING_RELATIES.RELATIES.AddRELATIESRow(relatieRow)
        'Go through each datarow...
        Dim lineCount As Integer = 1
        ' Each DataRow yields at most one RELATIE plus child rows. A DataRow without relation data
        ' continues the last RELATIE added, and a child joins the newest container, which may come
        ' from an earlier line.
        For Each row As DataRow In MainForm.excelDataSet.Tables(0).Rows

            ' Every per-line row is created fresh here with NewRow and stays detached until one of
            ' the Add calls below. A row whose block finds no data is never added and is simply
            ' dropped when the next line starts, so creating all of them up front adds nothing to
            ' the tables.
            Dim relatie As KING_RELATIES.RELATIERow
            relatie = MainForm.dsKING_RELATIES.RELATIE.NewRELATIERow

            Dim vestiging As KING_RELATIES.NAW_VESTIGINGADRESRow
            vestiging = MainForm.dsKING_RELATIES.NAW_VESTIGINGADRES.NewNAW_VESTIGINGADRESRow
            Dim corr As KING_RELATIES.NAW_CORRESPONDENTIEADRESRow
            corr = MainForm.dsKING_RELATIES.NAW_CORRESPONDENTIEADRES.NewNAW_CORRESPONDENTIEADRESRow
            Dim contactpersonen As KING_RELATIES.NAW_CONTACTPERSONENRow
            contactpersonen = MainForm.dsKING_RELATIES.NAW_CONTACTPERSONEN.NewNAW_CONTACTPERSONENRow
            Dim contactpersoon As KING_RELATIES.NAW_CONTACTPERSOONRow
            contactpersoon = MainForm.dsKING_RELATIES.NAW_CONTACTPERSOON.NewNAW_CONTACTPERSOONRow
            Dim cpFuncties As KING_RELATIES.CP_FUNCTIESRow
            cpFuncties = MainForm.dsKING_RELATIES.CP_FUNCTIES.NewCP_FUNCTIESRow
            Dim cpFunctie As KING_RELATIES.CP_FUNCTIERow
            cpFunctie = MainForm.dsKING_RELATIES.CP_FUNCTIE.NewCP_FUNCTIERow
            Dim cpSelecties As KING_RELATIES.CP_SELECTIESRow
            cpSelecties = MainForm.dsKING_RELATIES.CP_SELECTIES.NewCP_SELECTIESRow
            Dim cpSelectie As KING_RELATIES.CP_SELECTIERow
            cpSelectie = MainForm.dsKING_RELATIES.CP_SELECTIE.NewCP_SELECTIERow
            Dim cp_vr_rubrieken As KING_RELATIES.CP_VRIJERUBRIEKENRow
            cp_vr_rubrieken = MainForm.dsKING_RELATIES.CP_VRIJERUBRIEKEN.NewCP_VRIJERUBRIEKENRow
            Dim cp_vr_rubriek As KING_RELATIES.CP_VRIJERUBRIEKRow
            cp_vr_rubriek = MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.NewCP_VRIJERUBRIEKRow
            Dim verzadressen As KING_RELATIES.NAW_VERZENDADRESSENRow
            verzadressen = MainForm.dsKING_RELATIES.NAW_VERZENDADRESSEN.NewNAW_VERZENDADRESSENRow
            Dim verzadres As KING_RELATIES.NAW_VERZENDADRESRow
            verzadres = MainForm.dsKING_RELATIES.NAW_VERZENDADRES.NewNAW_VERZENDADRESRow
            Dim adr_rubrieken As KING_RELATIES.ADR_VRIJERUBRIEKENRow
            adr_rubrieken = MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEKEN.NewADR_VRIJERUBRIEKENRow
            Dim adr_rubriek As KING_RELATIES.ADR_VRIJERUBRIEKRow
            adr_rubriek = MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.NewADR_VRIJERUBRIEKRow
            Dim naw_selecties As KING_RELATIES.NAW_SELECTIESRow
            naw_selecties = MainForm.dsKING_RELATIES.NAW_SELECTIES.NewNAW_SELECTIESRow
            Dim naw_selectie As KING_RELATIES.NAW_SELECTIERow
            naw_selectie = MainForm.dsKING_RELATIES.NAW_SELECTIE.NewNAW_SELECTIERow
            Dim naw_bankrekeningen As KING_RELATIES.NAW_BANKREKENINGENRow
            naw_bankrekeningen = MainForm.dsKING_RELATIES.NAW_BANKREKENINGEN.NewNAW_BANKREKENINGENRow
            Dim naw_bankrekening As KING_RELATIES.NAW_BANKREKENINGRow
            naw_bankrekening = MainForm.dsKING_RELATIES.NAW_BANKREKENING.NewNAW_BANKREKENINGRow
            Dim naw_documenten As KING_RELATIES.NAW_DOCUMENTENRow
            naw_documenten = MainForm.dsKING_RELATIES.NAW_DOCUMENTEN.NewNAW_DOCUMENTENRow
            Dim naw_document As KING_RELATIES.NAW_DOCUMENTRow
            naw_document = MainForm.dsKING_RELATIES.NAW_DOCUMENT.NewNAW_DOCUMENTRow
            Dim doc_regels As KING_RELATIES.DOC_REGELSRow
            doc_regels = MainForm.dsKING_RELATIES.DOC_REGELS.NewDOC_REGELSRow
            Dim doc_regel As KING_RELATIES.DOC_REGELRow
            doc_regel = MainForm.dsKING_RELATIES.DOC_REGEL.NewDOC_REGELRow
            Dim naw_doc_inst As KING_RELATIES.NAW_DOCUMENT_INSTELLINGRow
            naw_doc_inst = MainForm.dsKING_RELATIES.NAW_DOCUMENT_INSTELLING.NewNAW_DOCUMENT_INSTELLINGRow
            Dim naw_vrijerubrieken As KING_RELATIES.NAW_VRIJERUBRIEKENRow
            naw_vrijerubrieken = MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEKEN.NewNAW_VRIJERUBRIEKENRow
            Dim naw_vrijerubriek As KING_RELATIES.NAW_VRIJERUBRIEKRow
            naw_vrijerubriek = MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.NewNAW_VRIJERUBRIEKRow

            ' These assignments give every child a default parent, the matching row created for
            ' this same line, by copying the parent's id while both are still detached. Several of
            ' them are overwritten later: with the current relation's id once relatie may have
            ' been switched, or with the id of the newest container row when a child joins an
            ' existing container.
            relatie.RELATIES_Id = relatieRow.RELATIES_Id
            vestiging.RELATIE_Id = relatie.RELATIE_Id
            corr.RELATIE_Id = relatie.RELATIE_Id

            contactpersonen.RELATIE_Id = relatie.RELATIE_Id

            ' The contact chain runs from the contacts container to the contact, then to its
            ' function, selection and free-field containers, and from each of those to a single
            ' row. Each level copies the id of the level above.
            contactpersoon.NAW_CONTACTPERSONEN_Id = contactpersonen.NAW_CONTACTPERSONEN_Id
            cpFuncties.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id
            cpFunctie.CP_FUNCTIES_Id = cpFuncties.CP_FUNCTIES_Id
            cpSelecties.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id
            cpSelectie.CP_SELECTIES_Id = cpSelecties.CP_SELECTIES_Id
            cp_vr_rubrieken.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id
            cp_vr_rubriek.CP_VRIJERUBRIEKEN_Id = cp_vr_rubrieken.CP_VRIJERUBRIEKEN_Id

            ' The shipping chain runs from the relation to its shipping-address container, then to
            ' one address, then to that address's free-field container and a free field. Selection
            ' codes, bank accounts and relation free fields each hang under the relation through a
            ' container of their own.
            verzadressen.RELATIE_Id = relatie.RELATIE_Id
            verzadres.NAW_VERZENDADRESSEN_Id = verzadressen.NAW_VERZENDADRESSEN_Id
            adr_rubrieken.NAW_VERZENDADRES_Id = verzadres.NAW_VERZENDADRES_Id
            adr_rubriek.ADR_VRIJERUBRIEKEN_Id = adr_rubrieken.ADR_VRIJERUBRIEKEN_Id
            naw_selecties.RELATIE_Id = relatie.RELATIE_Id
            naw_selectie.NAW_SELECTIES_Id = naw_selecties.NAW_SELECTIES_Id
            naw_bankrekeningen.RELATIE_Id = relatie.RELATIE_Id
            naw_bankrekening.NAW_BANKREKENINGEN_Id = naw_bankrekeningen.NAW_BANKREKENINGEN_Id
            ' Documents have three levels: the documents container under the relation, a document
            ' setting under that container, and a document-lines container under the setting,
            ' which holds the lines.
            naw_documenten.RELATIE_Id = relatie.RELATIE_Id
            naw_document.NAW_DOCUMENTEN_Id = naw_documenten.NAW_DOCUMENTEN_Id
            naw_doc_inst.NAW_DOCUMENTEN_Id = naw_documenten.NAW_DOCUMENTEN_Id
            doc_regels.NAW_DOCUMENT_INSTELLING_Id = naw_doc_inst.NAW_DOCUMENT_INSTELLING_Id
            doc_regel.DOC_REGELS_Id = doc_regels.DOC_REGELS_ID
            naw_vrijerubrieken.RELATIE_Id = relatie.RELATIE_Id
            naw_vrijerubriek.NAW_VRIJERUBRIEKEN_Id = naw_vrijerubrieken.NAW_VRIJERUBRIEKEN_Id

            ' This flag stays True until one mapped cell converts. The containers for contacts,
            ' shipping addresses, selection codes, bank accounts, documents and free fields are
            ' added once per relation, by the first line with data for them.
            Dim emptyRelatieRecord As Boolean = True

            ' Each LabelDropDown on the "NAW_Relaties" page pairs one sheet column, its
            ' ComboSelected, with one RELATIE column named after the control with "REL_" removed,
            ' so a control "REL_X" fills column "X". The loop variable is typed LabelDropDown, so
            ' every control on this page is cast to it, and the page must hold no other kind of
            ' control.
            For Each clb As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages.Item("NAW_Relaties").Controls
                ' An empty ComboSelected means the field has no sheet column. Disabled controls
                ' are skipped as well.
                If clb.ComboSelected <> "" And clb.Enabled = True Then
                    ' VB's And evaluates both sides, but DBNull.Value.ToString gives an empty
                    ' string, so the pair cannot throw for null cells. Null and empty cells are
                    ' passed over: they neither set a field nor count as data for the relation.
                    If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                        Try
                            ' cleanUpData gets the raw cell, the column name, the column's
                            ' DataType full name such as "System.String", and its MaxLength, which
                            ' ADO.NET reports as -1 when the length is unlimited. Its result is
                            ' stored through the row's string indexer, so the control name without
                            ' its prefix must match an existing RELATIE column.
                            relatie(Replace(clb.Name, "REL_", "")) = MainForm.cleanUpData(row(clb.ComboSelected), Replace(clb.Name, "REL_", ""), MainForm.dsKING_RELATIES.RELATIE.Columns(Replace(clb.Name, "REL_", "")).DataType.ToString, MainForm.dsKING_RELATIES.RELATIE.Columns(Replace(clb.Name, "REL_", "")).MaxLength)
                            ' The flag is cleared only after a value was stored, so a cell whose
                            ' conversion threw does not on its own make the relation count as
                            ' present.
                            emptyRelatieRecord = False
                        Catch ex As InvalidCastException
                            ' An InvalidCastException only shows a message with the sheet line
                            ' number and the exception text. The field stays empty and the loop
                            ' goes on with the next control.
                            MessageBox.Show("Fout op regel " & lineCount & " voor kolom: '" & ex.Message & "'")
                        Catch ex2 As ArgumentException
                            ' If displayDutcherror returns False, the whole import stops here and
                            ' importCancelled is set, so nothing is written.
                            If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                        End Try
                    End If
                End If
            Next

            ' A line without relation data continues the last relation added: the container blocks
            ' below hang its data under that relation. Before any relation was added, the line keeps
            ' its own relation, which is never added.
            If Not emptyRelatieRecord Then 'als er geen velddata is gevonden voor de betreffende relatie, dan dit record niet toevoegen
                ' A relation is added only when at least one mapped cell was stored. From then on
                ' it is the row that later lines without relation data continue, and the one the
                ' per-relation container checks below look at.
                MainForm.dsKING_RELATIES.RELATIE.AddRELATIERow(relatie)
            ElseIf MainForm.dsKING_RELATIES.RELATIE.Rows.Count > 0 Then
                ' Rows(Count - 1) is the newest relation; with four relations the index is 3. The
                ' DataRow is narrowed to the typed row at run time. The relation created for this
                ' line is dropped, but the links copied from it at the top of the line still point
                ' to it until a block below sets them again.
                relatie = MainForm.dsKING_RELATIES.RELATIE.Rows(MainForm.dsKING_RELATIES.RELATIE.Rows.Count - 1)
            End If

            Dim emptyVestigingRecord As Boolean = True

            ' The establishment-address page follows the same pattern as the relation page, with
            ' the control prefix "VEST_" removed to find the NAW_VESTIGINGADRES column. Here too
            ' every control on the page must be a LabelDropDown.
            For Each clbv As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages.Item("NAW_Vestigingsadressen").Controls
                If clbv.ComboSelected <> "" And clbv.Enabled = True Then
                    If Not row(clbv.ComboSelected) Is DBNull.Value And Not row(clbv.ComboSelected).ToString = "" Then
                        Try
                            ' The type and length passed to cleanUpData come from
                            ' NAW_VESTIGINGADRES, not from RELATIE, so each value is shaped for
                            ' the table it lands in.
                            vestiging(Replace(clbv.Name, "VEST_", "")) = MainForm.cleanUpData(row(clbv.ComboSelected), Replace(clbv.Name, "VEST_", ""), MainForm.dsKING_RELATIES.NAW_VESTIGINGADRES.Columns(Replace(clbv.Name, "VEST_", "")).DataType.ToString, MainForm.dsKING_RELATIES.NAW_VESTIGINGADRES.Columns(Replace(clbv.Name, "VEST_", "")).MaxLength)
                            emptyVestigingRecord = False
                        Catch ex As InvalidCastException
                            MessageBox.Show("Fout op regel " & lineCount & " voor kolom: '" & ex.Message & "'")
                        Catch ex2 As ArgumentException
                            If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                        End Try
                    End If
                End If
            Next

            ' The establishment address is added whenever it has data, whether or not the relation
            ' itself was added on this line, under this line's relation or the one it continues.
            If Not emptyVestigingRecord Then
                ' The link is set again here because relatie may have been switched to the
                ' continued relation after the link was copied at the top of the line. Without
                ' this step the address would point to the dropped row.
                vestiging.RELATIE_Id = relatie.RELATIE_Id
                MainForm.dsKING_RELATIES.NAW_VESTIGINGADRES.AddNAW_VESTIGINGADRESRow(vestiging)
            End If

            '************ CORRESPONDENTIEADRES ********

            Dim emptyCorrRecord As Boolean = True


            ' The correspondence page works the same way, with the prefix "CORR_" removed to find
            ' the NAW_CORRESPONDENTIEADRES column.
            For Each clbc As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("NAW_Correspondentieadressen").Controls
                If clbc.ComboSelected <> "" And clbc.Enabled = True Then
                    If Not row(clbc.ComboSelected) Is DBNull.Value And Not row(clbc.ComboSelected).ToString = "" Then
                        Try
                            corr(Replace(clbc.Name, "CORR_", "")) = MainForm.cleanUpData(row(clbc.ComboSelected), Replace(clbc.Name, "CORR_", ""), MainForm.dsKING_RELATIES.NAW_CORRESPONDENTIEADRES.Columns(Replace(clbc.Name, "CORR_", "")).DataType.ToString, MainForm.dsKING_RELATIES.NAW_CORRESPONDENTIEADRES.Columns(Replace(clbc.Name, "CORR_", "")).MaxLength)
                            emptyCorrRecord = False
                        Catch ex As InvalidCastException
                            MessageBox.Show("Fout op regel " & lineCount & " voor kolom: '" & ex.Message & "'")
                        Catch ex2 As ArgumentException
                            If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                        End Try
                    End If
                End If
            Next

            ' Correspondence and establishment addresses have no container and no per-relation
            ' limit: every line with such data adds another row. Two continuation lines with
            ' correspondence data therefore give the relation two correspondence addresses.
            If Not emptyCorrRecord Then
                ' As for the establishment address, the link must follow relatie, which may be the
                ' continued relation rather than this line's own row.
                corr.RELATIE_Id = relatie.RELATIE_Id
                MainForm.dsKING_RELATIES.NAW_CORRESPONDENTIEADRES.AddNAW_CORRESPONDENTIEADRESRow(corr)
            End If


            '*********** contactpersoon ******
            Dim emptyContactPersoonRecord As Boolean = True

            ' From the contact page on, each control's exact type is tested with GetType Is, so
            ' labels and other controls on a page are skipped rather than cast. The control name
            ' is used as the NAW_CONTACTPERSOON column as it stands, with no prefix to remove, and
            ' Enabled is not looked at on this page.
            Try
                For Each clbcp As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersonen").Controls
                    If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                        If Not clb.ComboSelected = "" Then
                            If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                Try
                                    ' A control name that matches no column makes Columns(...)
                                    ' return Nothing, and reading DataType then throws
                                    ' NullReferenceException. The empty handler below swallows it,
                                    ' so such a control is skipped without any message.
                                    contactpersoon(clb.Name) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_CONTACTPERSOON.Columns(clb.Name).DataType.ToString, MainForm.dsKING_RELATIES.NAW_CONTACTPERSOON.Columns(clb.Name).MaxLength)
                                    emptyContactPersoonRecord = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show("Fout op regel " & lineCount & " voor kolom: '" & ex.Message & "'")
                                Catch ex2 As NullReferenceException

                                Catch ex3 As ArgumentException
                                    If Not MainForm.displayDutcherror(lineCount, ex3.Message.ToString) Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex2 As FormatException
                ' By the time this handler runs, the FormatException has already left the control
                ' loop, so the page's remaining controls are not read for this line. If
                ' displayDutcherror lets the import go on, the fields stored so far still decide
                ' whether a contact is added.
                If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
            End Try

            ' The NAW_CONTACTPERSONEN container is added once per relation, by the first line with
            ' contact data for it.
            If Not emptyContactPersoonRecord And relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_CONTACTPERSONEN").Length = 0 Then
                ' The relation may be the continued one, so the container's RELATIE_Id is taken
                ' from relatie now and not from the copy made at the top of the line.
                contactpersonen.RELATIE_Id = relatie.RELATIE_Id
                MainForm.dsKING_RELATIES.NAW_CONTACTPERSONEN.AddNAW_CONTACTPERSONENRow(contactpersonen)
            End If

            If Not emptyContactPersoonRecord Then
                ' Rows.Count - 1 is the index of the newest container; 3 rows give index 2. If the
                ' container above was added, that index points to this line's container. If it was
                ' not, because the relation already has one, the contact joins that container, added
                ' for an earlier spreadsheet line. With an empty table the index is -1,
                ' and the link copied before the fields were read stays.
                Dim aantalRows As Integer = MainForm.dsKING_RELATIES.NAW_CONTACTPERSONEN.Rows.Count - 1
                If aantalRows <> -1 Then
                    contactpersoon.NAW_CONTACTPERSONEN_Id = MainForm.dsKING_RELATIES.NAW_CONTACTPERSONEN.Rows(aantalRows).Item("NAW_CONTACTPERSONEN_Id")
                End If
                MainForm.dsKING_RELATIES.NAW_CONTACTPERSOON.AddNAW_CONTACTPERSOONRow(contactpersoon)
            End If

            '******** Contactpersoonfuncties


            Dim emptyCPFunctieRecord As Boolean = True
            Try
                ' The functions page follows the contact pattern: exact-type filter, no Enabled
                ' check, and the control name used as the CP_FUNCTIE column.
                For Each clbcp As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersoonfuncties").Controls
                    If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                        If Not clb.ComboSelected = "" Then
                            If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                Try
                                    cpFunctie(clb.Name) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_FUNCTIE.Columns(clb.Name).DataType.ToString, MainForm.dsKING_RELATIES.CP_FUNCTIE.Columns(clb.Name).MaxLength)
                                    emptyCPFunctieRecord = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show("Fout op regel " & lineCount & " voor kolom: '" & ex.Message & "'")
                                Catch ex2 As ArgumentException
                                    If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex2 As FormatException
                If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
            End Try

            If Not emptyCPFunctieRecord And Not emptyContactPersoonRecord Then '07042016
                cpFuncties.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id
                MainForm.dsKING_RELATIES.CP_FUNCTIES.AddCP_FUNCTIESRow(cpFuncties)
            End If

            If Not emptyCPFunctieRecord Then
                ' Rows.Count - 1 picks the newest functions container, which is this line's when
                ' one was just added. With none at all, such as a function on the first line
                ' without a contact, the index is -1 and the function keeps the link to this
                ' line's container, which was never added.
                Dim aantalRows As Integer = MainForm.dsKING_RELATIES.CP_FUNCTIES.Rows.Count - 1
                If aantalRows <> -1 Then
                    cpFunctie.CP_FUNCTIES_Id = MainForm.dsKING_RELATIES.CP_FUNCTIES.Rows(aantalRows).Item("CP_FUNCTIES_Id")
                End If
                MainForm.dsKING_RELATIES.CP_FUNCTIE.AddCP_FUNCTIERow(cpFunctie)
            End If

            '********CONTACTPERSOONSELECTIECODES

            Dim emptyCPSelectieRecord As Boolean = True
            Try
                ' The selection-code page also holds the delete-flag control
                ' MainForm.VERWIJDERCPSELECTIECODE. It is skipped as a data field here and read
                ' only when a container is created.
                For Each clbcp As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersoonselectiecodes").Controls
                    If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                        If Not clb.ComboSelected = "" Then
                            If Not clb Is MainForm.VERWIJDERCPSELECTIECODE Then
                                If Not row(clb.ComboSelected) Is DBNull.Value AndAlso Not row(clb.ComboSelected).ToString = "" Then
                                    Try
                                        cpSelectie(clb.Name) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_SELECTIE.Columns(clb.Name).DataType.ToString, MainForm.dsKING_RELATIES.CP_SELECTIE.Columns(clb.Name).MaxLength)
                                        emptyCPSelectieRecord = False
                                    Catch ex As InvalidCastException
                                        MessageBox.Show("Fout op regel " & lineCount & " voor kolom: '" & ex.Message & "'")
                                    Catch ex2 As ArgumentException
                                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                                    End Try
                                End If
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex2 As FormatException
                If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
            End Try

            ' Like the functions container, a selection container needs a contact added on this
            ' same line and links to that contact. Lines with selection codes but no contact join
            ' the newest selection container instead.
            If Not emptyCPSelectieRecord AndAlso Not emptyContactPersoonRecord Then '07042016
                cpSelecties.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id

                If Not MainForm.VERWIJDERCPSELECTIECODE.ComboSelected = "" Then
                    If Not row(MainForm.VERWIJDERCPSELECTIECODE.ComboSelected) Is DBNull.Value AndAlso Not row(MainForm.VERWIJDERCPSELECTIECODE.ComboSelected).ToString = "" Then
                        Try
                            ' Only the exact text "1" marks the container for deletion: a numeric
                            ' cell holding 1 becomes "1" through ToString, but "1 " or "yes" do
                            ' not. The mark sits on the container, so it covers every selection
                            ' code linked to it, including codes from later lines that join it.
                            If row(MainForm.VERWIJDERCPSELECTIECODE.ComboSelected).ToString = "1" Then
                                cpSelecties.action = "delete"
                            End If
                        Catch ex As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERCPSELECTIECODE'", lineCount, ex.Message))
                        Catch ex2 As ArgumentException
                            If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                        End Try
                    End If
                End If

                MainForm.dsKING_RELATIES.CP_SELECTIES.AddCP_SELECTIESRow(cpSelecties)
            End If

            If Not emptyCPSelectieRecord Then
                Dim aantalRows As Integer = MainForm.dsKING_RELATIES.CP_SELECTIES.Rows.Count - 1
                If aantalRows <> -1 Then
                    cpSelectie.CP_SELECTIES_Id = MainForm.dsKING_RELATIES.CP_SELECTIES.Rows(aantalRows).Item("CP_SELECTIES_Id")
                End If
                MainForm.dsKING_RELATIES.CP_SELECTIE.AddCP_SELECTIERow(cpSelectie)
            End If

            '************CP VRIJERUBRIEKEN

            Dim emptyCPVrijerubriekRecord As Boolean = True
            Try
                For Each clbcp As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersoonvrijerubrieken").Controls
                    If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                        ' The test reads MainForm.CP_VRIJERUBRIEK, one fixed control, not the
                        ' control being visited. The whole page is therefore read or skipped
                        ' according to that one control's mapping and Enabled state.
                        If Not MainForm.CP_VRIJERUBRIEK.ComboSelected = "" And MainForm.CP_VRIJERUBRIEK.Enabled = True Then
                            If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                Try
                                    ' The free-field name comes from the mapped column's name, not
                                    ' from the cell: the text "CP_VRIJERUBRIEK_" is removed, so a
                                    ' column "CP_VRIJERUBRIEK_X" gives the name "X". The name
                                    ' still passes through cleanUpData with the name column's type
                                    ' and length.
                                    cp_vr_rubriek.CP_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(clb.ComboSelected, "CP_VRIJERUBRIEK_", ""), clb.Name, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").MaxLength)
                                    ' The three MainForm check boxes choose how the value is
                                    ' written. They are tested in the order number, date, time,
                                    ' and the first checked one wins. As a number, commas become
                                    ' dots, so "12,5" is stored as "12.5".
                                    If MainForm.CP_CHCK_VRIJERUBRIEK_GETAL.Checked Then
                                        cp_vr_rubriek.CP_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                    ElseIf MainForm.CP_CHCK_VRIJERUBRIEK_DATUM.Checked Then
                                        ' Date.Parse reads the cleaned value with the current
                                        ' culture. Text it cannot read throws FormatException,
                                        ' which the inner handler does not catch, so the page loop
                                        ' ends at the outer handler. A parsed date is written as a
                                        ' four-digit year, a two-digit month and a two-digit day
                                        ' joined by hyphens.
                                        Dim datumstring As Date = Date.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString())
                                        cp_vr_rubriek.CP_VRIJERUBRIEK_WAARDE = datumstring.ToString("yyyy-MM-dd")
                                    ElseIf MainForm.CP_CHCK_VRIJERUBRIEK_TIJD.Checked Then
                                        Dim tijdstring As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        ' Times are written on a 24-hour clock with minutes, so
                                        ' half past two in the afternoon becomes "14:30". Seconds
                                        ' are dropped.
                                        cp_vr_rubriek.CP_VRIJERUBRIEK_WAARDE = tijdstring.ToString("HH:mm")
                                    Else
                                        cp_vr_rubriek.CP_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)
                                    End If
                                    ' One free-field row serves the whole page, so each further
                                    ' control with data overwrites its name and value. Only the
                                    ' last one read is kept, and at most one free field is added
                                    ' per page and line.
                                    emptyCPVrijerubriekRecord = False
                                Catch ex As InvalidCastException
                                    ' On this page an InvalidCastException goes to
                                    ' displayDutcherror together with the control's name, so the
                                    ' user can stop the import here. The pages above only show a
                                    ' message for this exception.
                                    If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex2 As FormatException
                If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
            End Try

            ' The free-field container needs a contact added on this line and links to it, as for
            ' functions and selection codes.
            If Not emptyCPVrijerubriekRecord And Not emptyContactPersoonRecord Then '07042016
                cp_vr_rubrieken.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id
                MainForm.dsKING_RELATIES.CP_VRIJERUBRIEKEN.AddCP_VRIJERUBRIEKENRow(cp_vr_rubrieken)
            End If

            If Not emptyCPVrijerubriekRecord Then
                Dim aantalRows As Integer = MainForm.dsKING_RELATIES.CP_VRIJERUBRIEKEN.Rows.Count - 1
                ' The free field joins the newest contact free-field container. That container may
                ' belong to a contact from an earlier line when this line added none.
                If aantalRows <> -1 Then
                    cp_vr_rubriek.CP_VRIJERUBRIEKEN_Id = MainForm.dsKING_RELATIES.CP_VRIJERUBRIEKEN.Rows(aantalRows).Item("CP_VRIJERUBRIEKEN_Id")
                End If
                MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.AddCP_VRIJERUBRIEKRow(cp_vr_rubriek)
            End If

            '************Verzendadressen

            Dim emptyVerzendadresRecord As Boolean = True

            Try
                ' Shipping-address controls carry the prefix "VERZ_", which is removed to find the
                ' NAW_VERZENDADRES column. Unlike on the relation pages, the type filter here
                ' skips controls of other kinds.
                For Each clbcp As Control In MainForm.comboboxTabControl.TabPages("NAW_Verzendadressen").Controls
                    If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                        If Not clb.ComboSelected = "" Then
                            If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                Try
                                    verzadres(Replace(clb.Name, "VERZ_", "")) = MainForm.cleanUpData(row(clb.ComboSelected), Replace(clb.Name, "VERZ_", ""), MainForm.dsKING_RELATIES.NAW_VERZENDADRES.Columns(Replace(clb.Name, "VERZ_", "")).DataType.ToString, MainForm.dsKING_RELATIES.NAW_VERZENDADRES.Columns(Replace(clb.Name, "VERZ_", "")).MaxLength)
                                    emptyVerzendadresRecord = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show("Fout op regel " & lineCount & " voor kolom: '" & ex.Message & "'")
                                Catch ex2 As ArgumentException
                                    If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex2 As FormatException
                If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
            End Try

            ' The shipping-address container is added once per relation, by the first line with
            ' address data for it.
            If Not emptyVerzendadresRecord And relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_VERZENDADRESSEN").Length = 0 Then '07042016
                ' The link follows relatie, which may be the continued relation rather than this
                ' line's own row.
                verzadressen.RELATIE_Id = relatie.RELATIE_Id
                MainForm.dsKING_RELATIES.NAW_VERZENDADRESSEN.AddNAW_VERZENDADRESSENRow(verzadressen)
            End If

            If Not emptyVerzendadresRecord Then
                Dim aantalRows As Integer = MainForm.dsKING_RELATIES.NAW_VERZENDADRESSEN.Rows.Count - 1
                If aantalRows <> -1 Then
                    ' The address joins the newest shipping-address container, made either on this
                    ' line or, for a continuation line, on an earlier one.
                    verzadres.NAW_VERZENDADRESSEN_Id = MainForm.dsKING_RELATIES.NAW_VERZENDADRESSEN.Rows(aantalRows).Item("NAW_VERZENDADRESSEN_Id")
                End If
                MainForm.dsKING_RELATIES.NAW_VERZENDADRES.AddNAW_VERZENDADRESRow(verzadres)
            End If

            '************ Verzendadresvrijerubrieken

            Dim emptyVerzendadresvrijerubriekRecord As Boolean = True
            Try
                For Each clbcp As Control In MainForm.comboboxTabControl.TabPages("NAW_Verzendadresvrijerubriek").Controls
                    If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                        ' As on the contact free-field page, one fixed control,
                        ' MainForm.ADR_VRIJERUBRIEK, decides whether the whole page is read.
                        If Not MainForm.ADR_VRIJERUBRIEK.ComboSelected = "" And MainForm.ADR_VRIJERUBRIEK.Enabled = True Then
                            If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                Try
                                    ' The name is the mapped column's name without
                                    ' "ADR_VRIJERUBRIEK_". The value format follows the MainForm
                                    ' address check boxes, tested in the order number, date, time.
                                    adr_rubriek.ADR_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(clb.ComboSelected, "ADR_VRIJERUBRIEK_", ""), clb.Name, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").MaxLength)
                                    If MainForm.ADR_CHCK_VRIJERUBRIEK_GETAL.Checked Then
                                        adr_rubriek.ADR_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                    ElseIf MainForm.ADR_CHCK_VRIJERUBRIEK_DATUM.Checked Then
                                        Dim datumstring As Date = Date.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString())
                                        adr_rubriek.ADR_VRIJERUBRIEK_WAARDE = datumstring.ToString("yyyy-MM-dd")
                                    ElseIf MainForm.ADR_CHCK_VRIJERUBRIEK_TIJD.Checked Then
                                        Dim tijdstring As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        adr_rubriek.ADR_VRIJERUBRIEK_WAARDE = tijdstring.ToString("HH:mm")
                                    Else
                                        adr_rubriek.ADR_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)
                                    End If
                                    ' As on the contact free-field page, later controls overwrite
                                    ' earlier ones, so this page adds at most one free field per
                                    ' line.
                                    emptyVerzendadresvrijerubriekRecord = False
                                Catch ex As InvalidCastException
                                    If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex2 As FormatException
                If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
            End Try

            ' The address free-field container needs an address added on this line and links to
            ' it. Without one, the free field joins the newest address free-field container, which
            ' may belong to an address from an earlier line.
            If Not emptyVerzendadresvrijerubriekRecord And Not emptyVerzendadresRecord Then '07042016
                adr_rubrieken.NAW_VERZENDADRES_Id = verzadres.NAW_VERZENDADRES_Id
                MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEKEN.AddADR_VRIJERUBRIEKENRow(adr_rubrieken)
            End If

            If Not emptyVerzendadresvrijerubriekRecord Then
                Dim aantalRows As Integer = MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEKEN.Rows.Count - 1
                If aantalRows <> -1 Then
                    adr_rubriek.ADR_VRIJERUBRIEKEN_Id = MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEKEN.Rows(aantalRows).Item("ADR_VRIJERUBRIEKEN_Id")
                End If
                MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.AddADR_VRIJERUBRIEKRow(adr_rubriek)
            End If

            '******************* selectiecodes

            Dim emptySelectieRecord As Boolean = True
            Try
                ' The relation selection-code page skips MainForm.VERWIJDERSELECTIECODE as a data
                ' field. Its cell is read only when the relation's container is created.
                For Each clbcp As Control In MainForm.comboboxTabControl.TabPages.Item("NAW_Selectiecodes").Controls
                    If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                        If Not clb.ComboSelected = "" Then
                            If Not clb Is MainForm.VERWIJDERSELECTIECODE Then
                                If Not row(clb.ComboSelected) Is DBNull.Value AndAlso Not row(clb.ComboSelected).ToString = "" Then
                                    Try
                                        naw_selectie(clb.Name) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_SELECTIE.Columns(clb.Name).DataType.ToString, MainForm.dsKING_RELATIES.NAW_SELECTIE.Columns(clb.Name).MaxLength)
                                        emptySelectieRecord = False
                                    Catch ex As InvalidCastException
                                        MessageBox.Show("Fout op regel " & lineCount & " voor kolom: '" & ex.Message & "'")
                                    Catch ex2 As ArgumentException
                                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                                    End Try
                                End If
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex2 As FormatException
                If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
            End Try

            ' The selection-code container is added once per relation, by the first line with
            ' selection data for it.
            If Not emptySelectieRecord AndAlso relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_SELECTIES").Length = 0 Then
                naw_selecties.RELATIE_Id = relatie.RELATIE_Id

                ' The delete flag is read only on the line that creates the relation's selection
                ' container, so a "1" on a later line of the same relation is not looked at. As
                ' with contact selection codes, only the exact text "1" counts.
                If Not MainForm.VERWIJDERSELECTIECODE.ComboSelected = "" Then
                    If Not row(MainForm.VERWIJDERSELECTIECODE.ComboSelected) Is DBNull.Value AndAlso Not row(MainForm.VERWIJDERSELECTIECODE.ComboSelected).ToString = "" Then
                        Try
                            If row(MainForm.VERWIJDERSELECTIECODE.ComboSelected).ToString = "1" Then
                                naw_selecties.action = "delete"
                            End If
                        Catch ex As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERSELECTIECODE'", lineCount, ex.Message))
                        Catch ex2 As ArgumentException
                            If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                        End Try
                    End If
                End If
                MainForm.dsKING_RELATIES.NAW_SELECTIES.AddNAW_SELECTIESRow(naw_selecties)
            End If

            If Not emptySelectieRecord Then
                Dim aantalRows As Integer = MainForm.dsKING_RELATIES.NAW_SELECTIES.Rows.Count - 1
                If aantalRows <> -1 Then
                    ' Selection codes from later lines of the same relation reach this container
                    ' through this newest-row lookup.
                    naw_selectie.NAW_SELECTIES_Id = MainForm.dsKING_RELATIES.NAW_SELECTIES.Rows(aantalRows).Item("NAW_SELECTIES_Id")
                End If
                MainForm.dsKING_RELATIES.NAW_SELECTIE.AddNAW_SELECTIERow(naw_selectie)
            End If

            '********NAW_bankrekeningen

            Dim emptyNaw_bankrekeningRecord As Boolean = True

            Try
                ' Bank-account controls use their own names as NAW_BANKREKENING columns. As on the
                ' contact page, a NullReferenceException is swallowed and the control is skipped.
                For Each clbcp As Control In MainForm.comboboxTabControl.TabPages("NAW_Bankrekeningen").Controls
                    If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                        If Not clb.ComboSelected = "" Then
                            If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                Try
                                    naw_bankrekening(clb.Name) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_BANKREKENING.Columns(clb.Name).DataType.ToString, MainForm.dsKING_RELATIES.NAW_BANKREKENING.Columns(clb.Name).MaxLength)
                                    emptyNaw_bankrekeningRecord = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show("Fout op regel " & lineCount & " voor kolom: '" & ex.Message & "'")
                                Catch ex2 As ArgumentException
                                    If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                                Catch ex3 As NullReferenceException
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex2 As FormatException
                If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
            End Try
            ' The bank container is added once per relation, by the first line with bank data for
            ' it.
            If Not emptyNaw_bankrekeningRecord And relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_BANKREKENINGEN").Length = 0 Then '07042016
                naw_bankrekeningen.RELATIE_Id = relatie.RELATIE_Id
                MainForm.dsKING_RELATIES.NAW_BANKREKENINGEN.AddNAW_BANKREKENINGENRow(naw_bankrekeningen)
            End If

            If Not emptyNaw_bankrekeningRecord Then
                Dim aantalRows As Integer = MainForm.dsKING_RELATIES.NAW_BANKREKENINGEN.Rows.Count - 1
                If aantalRows <> -1 Then
                    naw_bankrekening.NAW_BANKREKENINGEN_Id = MainForm.dsKING_RELATIES.NAW_BANKREKENINGEN.Rows(aantalRows).Item("NAW_BANKREKENINGEN_Id")
                End If
                MainForm.dsKING_RELATIES.NAW_BANKREKENING.AddNAW_BANKREKENINGRow(naw_bankrekening)
            End If

            '*********Documentinstelling
            Dim emptyDocumentinstellingRecord As Boolean = True

            Try
                ' Document-setting controls use their own names as NAW_DOCUMENT_INSTELLING
                ' columns. Filters and error handling match the bank page, except that no
                ' NullReferenceException handler is present.
                For Each clbcp As Control In MainForm.comboboxTabControl.TabPages("NAW_Documentinstelling").Controls
                    If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                        If Not clb.ComboSelected = "" Then
                            If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                Try

                                    naw_doc_inst(clb.Name) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_DOCUMENT_INSTELLING.Columns(clb.Name).DataType.ToString, MainForm.dsKING_RELATIES.NAW_DOCUMENT_INSTELLING.Columns(clb.Name).MaxLength)
                                    emptyDocumentinstellingRecord = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show("Fout op regel " & lineCount & " voor kolom: '" & ex.Message & "'")
                                Catch ex2 As ArgumentException
                                    If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex2 As FormatException
                If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
            End Try
            ' The documents container is added once per relation, by the first line with
            ' document-setting data for it.
            If Not emptyDocumentinstellingRecord And relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_DOCUMENTEN").Length = 0 Then '07042016
                naw_documenten.RELATIE_Id = relatie.RELATIE_Id
                MainForm.dsKING_RELATIES.NAW_DOCUMENTEN.AddNAW_DOCUMENTENRow(naw_documenten)
            End If

            If Not emptyDocumentinstellingRecord Then
                Dim aantalRows As Integer = MainForm.dsKING_RELATIES.NAW_DOCUMENTEN.Rows.Count - 1
                If aantalRows <> -1 Then
                    ' The setting joins the newest documents container, made either on this line
                    ' or on an earlier one.
                    naw_doc_inst.NAW_DOCUMENTEN_Id = MainForm.dsKING_RELATIES.NAW_DOCUMENTEN.Rows(aantalRows).Item("NAW_DOCUMENTEN_Id")
                End If
                MainForm.dsKING_RELATIES.NAW_DOCUMENT_INSTELLING.AddNAW_DOCUMENT_INSTELLINGRow(naw_doc_inst)
            End If

            '**********NAW_Documentregels

            Dim emptydocRegelRecord As Boolean = True

            Try
                ' Document-line controls map onto DOC_REGEL columns by their own names.
                For Each clbcp As Control In MainForm.comboboxTabControl.TabPages("NAW_Documentregels").Controls
                    If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                        If Not clb.ComboSelected = "" Then
                            If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                Try
                                    doc_regel(clb.Name) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.DOC_REGEL.Columns(clb.Name).DataType.ToString, MainForm.dsKING_RELATIES.DOC_REGEL.Columns(clb.Name).MaxLength)
                                    emptydocRegelRecord = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show("Fout op regel " & lineCount & " voor kolom: '" & ex.Message & "'")
                                Catch ex2 As ArgumentException
                                    If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub

                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex2 As FormatException
                If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
            End Try
            ' A document-lines container is created only when this line also added a setting, and
            ' it links to that setting. Lines that carry only document lines join the newest
            ' container.
            If Not emptydocRegelRecord And Not emptyDocumentinstellingRecord Then '07042016
                doc_regels.NAW_DOCUMENT_INSTELLING_Id = naw_doc_inst.NAW_DOCUMENT_INSTELLING_Id
                MainForm.dsKING_RELATIES.DOC_REGELS.AddDOC_REGELSRow(doc_regels)
            End If

            If Not emptydocRegelRecord Then
                Dim aantalRows As Integer = MainForm.dsKING_RELATIES.DOC_REGELS.Rows.Count - 1
                If aantalRows <> -1 Then
                    doc_regel.DOC_REGELS_Id = MainForm.dsKING_RELATIES.DOC_REGELS.Rows(aantalRows).Item("DOC_REGELS_Id")
                End If
                MainForm.dsKING_RELATIES.DOC_REGEL.AddDOC_REGELRow(doc_regel)
            End If
            '************* NAW_vrijerubrieken 

            Dim emptyNaw_vrijerubrieksRecord As Boolean = True

            ' The relation free-field page works like the contact and address ones.
            ' MainForm.NAW_VRIJERUBRIEK decides whether the page is read, the name comes from the
            ' column name without "NAW_VRIJERUBRIEK_", and the value format follows the MainForm
            ' check boxes.
            Try
                For Each clbcp As Control In MainForm.comboboxTabControl.TabPages("NAW_Vrijerubrieken").Controls
                    If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                        If Not MainForm.NAW_VRIJERUBRIEK.ComboSelected = "" And MainForm.NAW_VRIJERUBRIEK.Enabled = True Then
                            If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                Try
                                    naw_vrijerubriek.NAW_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(clb.ComboSelected, "NAW_VRIJERUBRIEK_", ""), clb.Name, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").MaxLength)
                                    If MainForm.NAW_CHCK_VRIJERUBRIEK_GETAL.Checked Then
                                        naw_vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                    ElseIf MainForm.NAW_CHCK_VRIJERUBRIEK_DATUM.Checked Then
                                        Dim datumstring As Date = Date.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString())
                                        naw_vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = datumstring.ToString("yyyy-MM-dd")
                                    ElseIf MainForm.NAW_CHCK_VRIJERUBRIEK_TIJD.Checked Then
                                        Dim tijdstring As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        naw_vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = tijdstring.ToString("HH:mm")
                                    Else
                                        naw_vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)
                                    End If
                                    ' The same single row is overwritten by each control with
                                    ' data, so only the last one read on this page is added.
                                    emptyNaw_vrijerubrieksRecord = False
                                Catch ex As InvalidCastException
                                    If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex2 As FormatException
                If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
            End Try
            ' The free-field container is added once per relation, by the first line with
            ' free-field data for it.
            If Not emptyNaw_vrijerubrieksRecord And relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_VRIJERUBRIEKEN").Length = 0 Then '07042016
                naw_vrijerubrieken.RELATIE_Id = relatie.RELATIE_Id
                MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEKEN.AddNAW_VRIJERUBRIEKENRow(naw_vrijerubrieken)
            End If

            If Not emptyNaw_vrijerubrieksRecord Then
                ' The free field joins the newest relation free-field container, made either on
                ' this line or on an earlier one.
                Dim aantalRows As Integer = MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEKEN.Rows.Count - 1
                If aantalRows <> -1 Then
                    naw_vrijerubriek.NAW_VRIJERUBRIEKEN_Id = MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEKEN.Rows(aantalRows).Item("NAW_VRIJERUBRIEKEN_Id")
                End If
                MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.AddNAW_VRIJERUBRIEKRow(naw_vrijerubriek)
            End If


            ' These flags hand a new parent from an extra page to the child extra pages after it
            ' on the same line. An extra contact, shipping address or document setting sets them.
            ' The next extra page for the matching child type then adds a fresh container for that
            ' new parent and clears the flag. All flags start False on every line.
            Dim needNewDocRegels As Boolean = False
            Dim needNewAdrVrijerubrieken As Boolean = False
            Dim needNewCPSelecties As Boolean = False
            Dim needNewCPFuncties As Boolean = False
            Dim needNewCPVrijerubrieken As Boolean = False

            '******************EXTRA RECORDS

            For Each tp As TabPage In MainForm.comboboxTabControl.TabPages
                ' Extra pages are recognised by a text fragment in their name and handled in
                ' TabPages order. A parent's extra page must therefore come before its children's
                ' extra pages for the children to hang under the new parent. For the kinds that
                ' are not free fields, the rest of the page name is a suffix that is removed from
                ' control names to find the column.
                If tp.Name.Contains("naw_vrextra") Then
                    ' emptyExtraRecord turns False at the first converted cell and then decides
                    ' whether the row and its container are added.
                    Dim emptyExtraRecord As Boolean = True
                    ' Each extra free-field page gets its own row. The row is first linked to this
                    ' line's relation free-field container as a fallback, and the lookup below
                    ' replaces that link when any container exists.
                    naw_vrijerubriek = MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.NewNAW_VRIJERUBRIEKRow
                    naw_vrijerubriek.NAW_VRIJERUBRIEKEN_Id = naw_vrijerubrieken.NAW_VRIJERUBRIEKEN_Id
                    Dim maakGetal As Boolean = False
                    Dim maakDatum As Boolean = False
                    Dim maakTijd As Boolean = False

                    Try
                        ' The first checked box whose name contains "GETAL", "DATUM" or "TIJD"
                        ' sets the format and ends the scan; checked boxes with other names are
                        ' passed over. Unlike the main page, each extra page carries its own
                        ' boxes, so each page can format its values differently.
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            If ctrl.GetType Is GetType(CheckBox) Then
                                Dim chk As CheckBox = CType(ctrl, CheckBox)
                                If chk.Checked Then
                                    If chk.Name.ToString.Contains("GETAL") Then
                                        maakGetal = True
                                        Exit For
                                    ElseIf chk.Name.ToString.Contains("DATUM") Then
                                        maakDatum = True
                                        Exit For
                                    ElseIf chk.Name.ToString.Contains("TIJD") Then
                                        maakTijd = True
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try

                    Try
                        For Each clbcp As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                                ' Only enabled controls whose name contains "NAW_VRIJERUBRIEK" are
                                ' read. Each one is tested by its own mapping, not by a fixed
                                ' MainForm control.
                                If clb.Name.Contains("NAW_VRIJERUBRIEK") Then
                                    If Not clb.ComboSelected = "" And clb.Enabled = True Then
                                        If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                            Try
                                                ' The name is the column name with the control's own
                                                ' name plus "_" removed: a control
                                                ' "NAW_VRIJERUBRIEK2" mapped to a column
                                                ' "NAW_VRIJERUBRIEK2_X" gives "X". As on the main
                                                ' page, later controls overwrite earlier ones, so
                                                ' each page yields at most one free field per line.
                                                naw_vrijerubriek.NAW_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(clb.ComboSelected, clb.Name + "_", ""), clb.Name, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").MaxLength)
                                                If maakGetal Then
                                                    naw_vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                                ElseIf maakDatum Then
                                                    Dim datumstring As Date = Date.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString())
                                                    naw_vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = datumstring.ToString("yyyy-MM-dd")
                                                ElseIf maakTijd Then
                                                    Dim tijdstring As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                    naw_vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = tijdstring.ToString("HH:mm")
                                                Else
                                                    naw_vrijerubriek.NAW_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)
                                                End If
                                                emptyExtraRecord = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try
                    ' A container is added here only when the main free-field tab found nothing on
                    ' this line and, as on the main tab, the relation has none yet. Clearing the
                    ' flag makes later extra tabs reuse this container.
                    If emptyNaw_vrijerubrieksRecord And Not emptyExtraRecord And relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_VRIJERUBRIEKEN").Length = 0 Then
                        naw_vrijerubrieken.RELATIE_Id = relatie.RELATIE_Id
                        MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEKEN.AddNAW_VRIJERUBRIEKENRow(naw_vrijerubrieken)
                        emptyNaw_vrijerubrieksRecord = False
                    End If
                    If Not emptyExtraRecord Then
                        ' The free field joins the newest relation free-field container: the one
                        ' added on this line by the main page or an earlier extra page, or else
                        ' one added on an earlier line.
                        Dim aantalRows As Integer = MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEKEN.Rows.Count - 1
                        If aantalRows <> -1 Then
                            naw_vrijerubriek.NAW_VRIJERUBRIEKEN_Id = MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEKEN.Rows(aantalRows).Item("NAW_VRIJERUBRIEKEN_Id")
                        End If

                        MainForm.dsKING_RELATIES.NAW_VRIJERUBRIEK.AddNAW_VRIJERUBRIEKRow(naw_vrijerubriek)

                    End If
                ElseIf tp.Name.Contains("naw_verzvrextra") Then
                    ' A preceding extra shipping page on this line added a new address, which
                    ' verzadres now holds. A container for that address is added before this page
                    ' is read, even if this page turns out to have no data. Clearing
                    ' emptyVerzendadresvrijerubriekRecord stops the block below from adding a
                    ' second container.
                    If needNewAdrVrijerubrieken = True Then
                        adr_rubrieken = MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEKEN.NewADR_VRIJERUBRIEKENRow
                        adr_rubrieken.NAW_VERZENDADRES_Id = verzadres.NAW_VERZENDADRES_Id
                        MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEKEN.AddADR_VRIJERUBRIEKENRow(adr_rubrieken)
                        needNewAdrVrijerubrieken = False
                        emptyVerzendadresvrijerubriekRecord = False
                    End If
                    Dim emptyExtraRecord As Boolean = True
                    ' The free field is first linked to the current address container variable as
                    ' a fallback. The newest-container lookup below replaces that link when any
                    ' container exists.
                    adr_rubriek = MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.NewADR_VRIJERUBRIEKRow
                    adr_rubriek.ADR_VRIJERUBRIEKEN_Id = adr_rubrieken.ADR_VRIJERUBRIEKEN_Id
                    Dim maakGetal As Boolean = False
                    Dim maakDatum As Boolean = False
                    Dim maakTijd As Boolean = False

                    Try
                        ' As on the relation extra page, the first checked box with "GETAL",
                        ' "DATUM" or "TIJD" in its name picks the format. Only
                        ' InvalidCastException is handled around this scan.
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            If ctrl.GetType Is GetType(CheckBox) Then
                                Dim chk As CheckBox = CType(ctrl, CheckBox)
                                If chk.Checked Then
                                    If chk.Name.ToString.Contains("GETAL") Then
                                        maakGetal = True
                                        Exit For
                                    ElseIf chk.Name.ToString.Contains("DATUM") Then
                                        maakDatum = True
                                        Exit For
                                    ElseIf chk.Name.ToString.Contains("TIJD") Then
                                        maakTijd = True
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    Catch ex As InvalidCastException
                    End Try

                    Try
                        For Each clbcp As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                                ' Only enabled controls whose name contains "ADR_VRIJERUBRIEK" are
                                ' read. The name is the column name with the control's name and
                                ' "_" removed.
                                If clb.Name.Contains("ADR_VRIJERUBRIEK") Then
                                    If Not clb.ComboSelected = "" And clb.Enabled = True Then
                                        If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                            Try
                                                adr_rubriek.ADR_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(clb.ComboSelected, clb.Name + "_", ""), clb.Name, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").MaxLength)
                                                If maakGetal Then
                                                    adr_rubriek.ADR_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                                ElseIf maakDatum Then
                                                    Dim datumstring As Date = Date.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString())
                                                    adr_rubriek.ADR_VRIJERUBRIEK_WAARDE = datumstring.ToString("yyyy-MM-dd")
                                                ElseIf maakTijd Then
                                                    Dim tijdstring As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                    adr_rubriek.ADR_VRIJERUBRIEK_WAARDE = tijdstring.ToString("HH:mm")
                                                Else
                                                    adr_rubriek.ADR_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)
                                                End If
                                                emptyExtraRecord = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try
                    ' When no container came from an extra address, and the main address
                    ' free-field tab found nothing, a container is added for the current address
                    ' row if this line added an address.
                    If emptyVerzendadresvrijerubriekRecord And Not emptyExtraRecord And Not emptyVerzendadresRecord Then
                        adr_rubrieken.NAW_VERZENDADRES_Id = verzadres.NAW_VERZENDADRES_Id
                        MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEKEN.AddADR_VRIJERUBRIEKENRow(adr_rubrieken)
                        emptyVerzendadresvrijerubriekRecord = False
                    End If
                    If Not emptyExtraRecord Then
                        ' The free field joins the newest address free-field container. After an
                        ' extra address, that is the container added for it at the top of this
                        ' branch.
                        Dim aantalRows As Integer = MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEKEN.Rows.Count - 1
                        If aantalRows <> -1 Then
                            adr_rubriek.ADR_VRIJERUBRIEKEN_Id = MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEKEN.Rows(aantalRows).Item("ADR_VRIJERUBRIEKEN_Id")
                        End If

                        MainForm.dsKING_RELATIES.ADR_VRIJERUBRIEK.AddADR_VRIJERUBRIEKRow(adr_rubriek)

                    End If
                ElseIf tp.Name.Contains("naw_cpvrextra") Then
                    ' As for extra addresses, an extra contact added earlier on this line gets its
                    ' own free-field container here, before this page is read. The flag is then
                    ' cleared, so later pages reuse that container.
                    If needNewCPVrijerubrieken = True Then
                        cp_vr_rubrieken = MainForm.dsKING_RELATIES.CP_VRIJERUBRIEKEN.NewCP_VRIJERUBRIEKENRow
                        cp_vr_rubrieken.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id
                        MainForm.dsKING_RELATIES.CP_VRIJERUBRIEKEN.AddCP_VRIJERUBRIEKENRow(cp_vr_rubrieken)
                        needNewCPVrijerubrieken = False
                        emptyCPVrijerubriekRecord = False
                    End If

                    Dim emptyExtraRecord As Boolean = True
                    cp_vr_rubriek = MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.NewCP_VRIJERUBRIEKRow
                    ' This fallback link to the container variable is replaced below by the
                    ' newest-container lookup whenever a container exists.
                    cp_vr_rubriek.CP_VRIJERUBRIEKEN_Id = cp_vr_rubrieken.CP_VRIJERUBRIEKEN_Id
                    Dim maakGetal As Boolean = False
                    Dim maakDatum As Boolean = False
                    Dim maakTijd As Boolean = False
                    Try
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            If ctrl.GetType Is GetType(CheckBox) Then
                                Dim chk As CheckBox = CType(ctrl, CheckBox)
                                If chk.Checked Then
                                    If chk.Name.ToString.Contains("GETAL") Then
                                        maakGetal = True
                                        Exit For
                                    ElseIf chk.Name.ToString.Contains("DATUM") Then
                                        maakDatum = True
                                        Exit For
                                    ElseIf chk.Name.ToString.Contains("TIJD") Then
                                        maakTijd = True
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    Catch ex As InvalidCastException
                    End Try

                    Try
                        For Each clbcp As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            If clbcp.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                Dim clb As LabelDropDown.LabelDropDown = CType(clbcp, LabelDropDown.LabelDropDown)
                                ' Only enabled controls whose name contains "CP_VRIJERUBRIEK" are
                                ' read. The name is the column name with the control's name and
                                ' "_" removed.
                                If clb.Name.Contains("CP_VRIJERUBRIEK") Then
                                    If Not clb.ComboSelected = "" And clb.Enabled = True Then
                                        If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                            Try
                                                cp_vr_rubriek.CP_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(clb.ComboSelected, clb.Name + "_", ""), clb.Name, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").MaxLength)
                                                If maakGetal Then
                                                    cp_vr_rubriek.CP_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                                ElseIf maakDatum Then
                                                    Dim datumstring As Date = Date.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString())
                                                    cp_vr_rubriek.CP_VRIJERUBRIEK_WAARDE = datumstring.ToString("yyyy-MM-dd")
                                                ElseIf maakTijd Then
                                                    Dim tijdstring As DateTime = DateTime.Parse(CStr(MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                    cp_vr_rubriek.CP_VRIJERUBRIEK_WAARDE = tijdstring.ToString("HH:mm")
                                                Else
                                                    cp_vr_rubriek.CP_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)
                                                End If
                                                emptyExtraRecord = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try
                    ' A container for the current contact is added when this line added a
                    ' contact, the main contact free-field tab found nothing and no earlier extra
                    ' tab on this line added one.
                    If emptyCPVrijerubriekRecord And Not emptyExtraRecord And Not emptyContactPersoonRecord Then
                        cp_vr_rubrieken.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id
                        MainForm.dsKING_RELATIES.CP_VRIJERUBRIEKEN.AddCP_VRIJERUBRIEKENRow(cp_vr_rubrieken)
                        emptyCPVrijerubriekRecord = False
                    End If
                    If Not emptyExtraRecord Then
                        ' The free field joins the newest contact free-field container, which is
                        ' the extra contact's own when one was added above.
                        Dim aantalRows As Integer = MainForm.dsKING_RELATIES.CP_VRIJERUBRIEKEN.Rows.Count - 1
                        If aantalRows <> -1 Then
                            cp_vr_rubriek.CP_VRIJERUBRIEKEN_Id = MainForm.dsKING_RELATIES.CP_VRIJERUBRIEKEN.Rows(aantalRows).Item("CP_VRIJERUBRIEKEN_Id")
                        End If

                        MainForm.dsKING_RELATIES.CP_VRIJERUBRIEK.AddCP_VRIJERUBRIEKRow(cp_vr_rubriek)
                    End If

                ElseIf tp.Name.Contains("naw_cpextra") Then
                    Dim emptyExtraRecord As Boolean = True
                    ' The contactpersoon variable now refers to this page's new contact. Any extra
                    ' function, selection or free-field page later on this line therefore links to
                    ' it rather than to the main page's contact.
                    contactpersoon = MainForm.dsKING_RELATIES.NAW_CONTACTPERSOON.NewNAW_CONTACTPERSOONRow
                    contactpersoon.NAW_CONTACTPERSONEN_Id = contactpersonen.NAW_CONTACTPERSONEN_Id
                    Try
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            ' This per-control handler catches every exception and ignores it. A
                            ' missing column, an empty suffix or a value cleanUpData rejects
                            ' therefore skips just that control, and only an InvalidCastException
                            ' reaches displayDutcherror. The handlers around the loop see only
                            ' errors raised outside a single control's step.
                            Try
                                If ctrl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim clb As LabelDropDown.LabelDropDown = CType(ctrl, LabelDropDown.LabelDropDown)
                                    If Not clb.ComboSelected = "" Then
                                        If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                            Try
                                                ' The column is the control name without this page's
                                                ' suffix, which is the page name minus
                                                ' "naw_cpextra": page "naw_cpextra2" gives "2", and
                                                ' a control "X2" fills column "X". Replace removes
                                                ' every occurrence of the suffix, so the suffix must
                                                ' not appear inside a column name. cleanUpData still
                                                ' receives the full control name.
                                                contactpersoon(clb.Name.Replace(tp.Name.Replace("naw_cpextra", ""), "")) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_CONTACTPERSOON.Columns(clb.Name.Replace(tp.Name.Replace("naw_cpextra", ""), "")).DataType.ToString, MainForm.dsKING_RELATIES.NAW_CONTACTPERSOON.Columns(clb.Name.Replace(tp.Name.Replace("naw_cpextra", ""), "")).MaxLength)
                                                emptyExtraRecord = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try
                    ' A contacts container is added here only when the main contact tab found
                    ' nothing. As on the main tab, the relation must have none yet.
                    If emptyContactPersoonRecord And Not emptyExtraRecord And relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_CONTACTPERSONEN").Length = 0 Then '07042016
                        contactpersonen.RELATIE_Id = relatie.RELATIE_Id
                        MainForm.dsKING_RELATIES.NAW_CONTACTPERSONEN.AddNAW_CONTACTPERSONENRow(contactpersonen)
                        ' Clearing the flag keeps later extra contact pages on this line from
                        ' adding another container. It also lets extra function, selection and
                        ' free-field pages see that this line has a contact.
                        emptyContactPersoonRecord = False
                    End If
                    If Not emptyExtraRecord Then
                        Dim aantalRows As Integer = MainForm.dsKING_RELATIES.NAW_CONTACTPERSONEN.Rows.Count - 1
                        If aantalRows <> -1 Then
                            ' The extra contact joins the newest contacts container, made either
                            ' on this line or on an earlier one.
                            contactpersoon.NAW_CONTACTPERSONEN_Id = MainForm.dsKING_RELATIES.NAW_CONTACTPERSONEN.Rows(aantalRows).Item("NAW_CONTACTPERSONEN_Id")
                        End If
                        MainForm.dsKING_RELATIES.NAW_CONTACTPERSOON.AddNAW_CONTACTPERSOONRow(contactpersoon)
                        ' The three flags are set only when the extra contact was really added.
                        ' Only then do the next extra child pages create containers for it.
                        needNewCPFuncties = True
                        needNewCPSelecties = True
                        needNewCPVrijerubrieken = True

                    End If
                ElseIf tp.Name.Contains("naw_cpfunctieextra") Then
                    ' A preceding extra contact on this line gets its own functions container,
                    ' added before this page is read. Clearing emptyCPFunctieRecord stops the
                    ' block below from adding a second one.
                    If needNewCPFuncties = True Then
                        cpFuncties = MainForm.dsKING_RELATIES.CP_FUNCTIES.NewCP_FUNCTIESRow
                        cpFuncties.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id
                        MainForm.dsKING_RELATIES.CP_FUNCTIES.AddCP_FUNCTIESRow(cpFuncties)
                        needNewCPFuncties = False
                        emptyCPFunctieRecord = False
                    End If
                    Dim emptyExtraRecord As Boolean = True
                    cpFunctie = MainForm.dsKING_RELATIES.CP_FUNCTIE.NewCP_FUNCTIERow
                    cpFunctie.CP_FUNCTIES_Id = cpFuncties.CP_FUNCTIES_Id
                    Try
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            Try
                                If ctrl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim clb As LabelDropDown.LabelDropDown = CType(ctrl, LabelDropDown.LabelDropDown)
                                    If Not clb.ComboSelected = "" Then
                                        If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                            Try
                                                ' As for extra contacts, the column is the control
                                                ' name without the page's suffix after
                                                ' "naw_cpfunctieextra". A page "naw_cpfunctieextra3"
                                                ' with a control "X3" fills column "X".
                                                cpFunctie(clb.Name.Replace(tp.Name.Replace("naw_cpfunctieextra", ""), "")) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_FUNCTIE.Columns(clb.Name.Replace(tp.Name.Replace("naw_cpfunctieextra", ""), "")).DataType.ToString, MainForm.dsKING_RELATIES.CP_FUNCTIE.Columns(clb.Name.Replace(tp.Name.Replace("naw_cpfunctieextra", ""), "")).MaxLength)
                                                emptyExtraRecord = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try
                    ' A container for the current contact is added only when this line added a
                    ' contact, the main functions tab found nothing on this line and no container
                    ' was added above.
                    If emptyCPFunctieRecord And Not emptyExtraRecord And Not emptyContactPersoonRecord Then '07042016
                        cpFuncties.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id
                        MainForm.dsKING_RELATIES.CP_FUNCTIES.AddCP_FUNCTIESRow(cpFuncties)
                        emptyCPFunctieRecord = False
                    End If
                    If Not emptyExtraRecord Then
                        Dim aantalRows As Integer = MainForm.dsKING_RELATIES.CP_FUNCTIES.Rows.Count - 1
                        If aantalRows <> -1 Then
                            ' The function joins the newest functions container, which is the
                            ' extra contact's own when one was added above.
                            cpFunctie.CP_FUNCTIES_Id = MainForm.dsKING_RELATIES.CP_FUNCTIES.Rows(aantalRows).Item("CP_FUNCTIES_Id")
                        End If

                        MainForm.dsKING_RELATIES.CP_FUNCTIE.AddCP_FUNCTIERow(cpFunctie)
                    End If
                ElseIf tp.Name.Contains("naw_cpselectieextra") Then
                    ' An extra contact gets its selection container here in the same way. Extra
                    ' selection pages read no delete flag, so such a container gets no action set.
                    If needNewCPSelecties = True Then
                        cpSelecties = MainForm.dsKING_RELATIES.CP_SELECTIES.NewCP_SELECTIESRow
                        cpSelecties.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id
                        MainForm.dsKING_RELATIES.CP_SELECTIES.AddCP_SELECTIESRow(cpSelecties)
                        needNewCPSelecties = False
                        emptyCPSelectieRecord = False
                    End If
                    Dim emptyExtraRecord As Boolean = True
                    cpSelectie = MainForm.dsKING_RELATIES.CP_SELECTIE.NewCP_SELECTIERow
                    cpSelectie.CP_SELECTIES_Id = cpSelecties.CP_SELECTIES_Id
                    Try
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            Try
                                If ctrl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim clb As LabelDropDown.LabelDropDown = CType(ctrl, LabelDropDown.LabelDropDown)
                                    If Not clb.ComboSelected = "" Then
                                        If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                            Try
                                                ' The column is the control name without the page's
                                                ' suffix after "naw_cpselectieextra".
                                                cpSelectie(clb.Name.Replace(tp.Name.Replace("naw_cpselectieextra", ""), "")) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.CP_SELECTIE.Columns(clb.Name.Replace(tp.Name.Replace("naw_cpselectieextra", ""), "")).DataType.ToString, MainForm.dsKING_RELATIES.CP_SELECTIE.Columns(clb.Name.Replace(tp.Name.Replace("naw_cpselectieextra", ""), "")).MaxLength)
                                                emptyExtraRecord = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try
                    ' A container for the current contact is added only when this line added a
                    ' contact, the main selection-code tab found nothing on this line and none was
                    ' added above.
                    If emptyCPSelectieRecord And Not emptyExtraRecord And Not emptyContactPersoonRecord Then '07042016
                        cpSelecties.NAW_CONTACTPERSOON_Id = contactpersoon.NAW_CONTACTPERSOON_Id
                        MainForm.dsKING_RELATIES.CP_SELECTIES.AddCP_SELECTIESRow(cpSelecties)
                        emptyCPSelectieRecord = False
                    End If
                    If Not emptyExtraRecord Then
                        Dim aantalRows As Integer = MainForm.dsKING_RELATIES.CP_SELECTIES.Rows.Count - 1
                        If aantalRows <> -1 Then
                            cpSelectie.CP_SELECTIES_Id = MainForm.dsKING_RELATIES.CP_SELECTIES.Rows(aantalRows).Item("CP_SELECTIES_Id")
                        End If

                        MainForm.dsKING_RELATIES.CP_SELECTIE.AddCP_SELECTIERow(cpSelectie)
                    End If

                ElseIf tp.Name.Contains("naw_verzendadrextra") Then
                    Dim emptyExtraRecord As Boolean = True
                    ' The verzadres variable now holds this page's address, so a later extra
                    ' address free-field page on this line links to it.
                    verzadres = MainForm.dsKING_RELATIES.NAW_VERZENDADRES.NewNAW_VERZENDADRESRow
                    verzadres.NAW_VERZENDADRESSEN_Id = verzadressen.NAW_VERZENDADRESSEN_Id
                    Try
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            Try
                                If ctrl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim clb As LabelDropDown.LabelDropDown = CType(ctrl, LabelDropDown.LabelDropDown)
                                    If Not clb.ComboSelected = "" Then
                                        If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                            Try
                                                ' The column is the control name with "VERZ_"
                                                ' removed and then the page's suffix after
                                                ' "naw_verzendadrextra" removed: page
                                                ' "naw_verzendadrextra2" with control "VERZ_X2"
                                                ' gives column "X".
                                                verzadres(Replace(clb.Name, "VERZ_", "").Replace(tp.Name.Replace("naw_verzendadrextra", ""), "")) = MainForm.cleanUpData(row(clb.ComboSelected), Replace(clb.Name, "BEST_", ""), MainForm.dsKING_RELATIES.NAW_VERZENDADRES.Columns(Replace(clb.Name, "VERZ_", "").Replace(tp.Name.Replace("naw_verzendadrextra", ""), "")).DataType.ToString, MainForm.dsKING_RELATIES.NAW_VERZENDADRES.Columns(Replace(clb.Name, "VERZ_", "").Replace(tp.Name.Replace("naw_verzendadrextra", ""), "")).MaxLength)
                                                emptyExtraRecord = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try
                    ' A container is added only when the main shipping-address tab found nothing
                    ' and, as on the main tab, the relation has none yet.
                    If emptyVerzendadresRecord And Not emptyExtraRecord And relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_VERZENDADRESSEN").Length = 0 Then '07042016
                        verzadressen.RELATIE_Id = relatie.RELATIE_Id
                        MainForm.dsKING_RELATIES.NAW_VERZENDADRESSEN.AddNAW_VERZENDADRESSENRow(verzadressen)
                        ' Clearing the flag also lets a later extra address free-field page on
                        ' this line add a container for the current address.
                        emptyVerzendadresRecord = False
                    End If
                    If Not emptyExtraRecord Then
                        Dim aantalRows As Integer = MainForm.dsKING_RELATIES.NAW_VERZENDADRESSEN.Rows.Count - 1
                        If aantalRows <> -1 Then
                            verzadres.NAW_VERZENDADRESSEN_Id = MainForm.dsKING_RELATIES.NAW_VERZENDADRESSEN.Rows(aantalRows).Item("NAW_VERZENDADRESSEN_Id")
                        End If
                        MainForm.dsKING_RELATIES.NAW_VERZENDADRES.AddNAW_VERZENDADRESRow(verzadres)
                        ' This flag tells the next extra address free-field page to start a
                        ' container for this new address.
                        needNewAdrVrijerubrieken = True
                    End If
                ElseIf tp.Name.Contains("naw_selectieextra") Then
                    Dim emptyExtraRecord As Boolean = True
                    ' Extra selection pages fill NAW_SELECTIE columns named by the control name
                    ' minus the suffix after "naw_selectieextra". They read no delete flag.
                    naw_selectie = MainForm.dsKING_RELATIES.NAW_SELECTIE.NewNAW_SELECTIERow
                    naw_selectie.NAW_SELECTIES_Id = naw_selecties.NAW_SELECTIES_Id
                    Try
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            Try
                                If ctrl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim clb As LabelDropDown.LabelDropDown = CType(ctrl, LabelDropDown.LabelDropDown)
                                    If Not clb.ComboSelected = "" Then
                                        If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                            Try
                                                naw_selectie(clb.Name.Replace(tp.Name.Replace("naw_selectieextra", ""), "")) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_SELECTIE.Columns(clb.Name.Replace(tp.Name.Replace("naw_selectieextra", ""), "")).DataType.ToString, MainForm.dsKING_RELATIES.NAW_SELECTIE.Columns(clb.Name.Replace(tp.Name.Replace("naw_selectieextra", ""), "")).MaxLength)
                                                emptyExtraRecord = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try
                    ' A container is added only when the main selection-code tab found nothing on
                    ' this line and the relation has none yet.
                    If emptySelectieRecord And Not emptyExtraRecord And relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_SELECTIES").Length = 0 Then '07042016
                        naw_selecties.RELATIE_Id = relatie.RELATIE_Id
                        MainForm.dsKING_RELATIES.NAW_SELECTIES.AddNAW_SELECTIESRow(naw_selecties)
                        emptySelectieRecord = False
                    End If
                    If Not emptyExtraRecord Then
                        Dim aantalRows As Integer = MainForm.dsKING_RELATIES.NAW_SELECTIES.Rows.Count - 1
                        If aantalRows <> -1 Then
                            ' The selection code joins the newest selection container, made either
                            ' on this line or on an earlier one.
                            naw_selectie.NAW_SELECTIES_Id = MainForm.dsKING_RELATIES.NAW_SELECTIES.Rows(aantalRows).Item("NAW_SELECTIES_Id")
                        End If
                        MainForm.dsKING_RELATIES.NAW_SELECTIE.AddNAW_SELECTIERow(naw_selectie)
                    End If
                ElseIf tp.Name.Contains("naw_bankextra") Then
                    Dim emptyExtraRecord As Boolean = True
                    ' Extra bank pages work the same way, using the suffix after "naw_bankextra"
                    ' to find the NAW_BANKREKENING column.
                    naw_bankrekening = MainForm.dsKING_RELATIES.NAW_BANKREKENING.NewNAW_BANKREKENINGRow
                    naw_bankrekening.NAW_BANKREKENINGEN_Id = naw_bankrekeningen.NAW_BANKREKENINGEN_Id
                    Try
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            Try
                                If ctrl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim clb As LabelDropDown.LabelDropDown = CType(ctrl, LabelDropDown.LabelDropDown)
                                    If Not clb.ComboSelected = "" Then
                                        If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                            Try
                                                naw_bankrekening(clb.Name.Replace(tp.Name.Replace("naw_bankextra", ""), "")) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_BANKREKENING.Columns(clb.Name.Replace(tp.Name.Replace("naw_bankextra", ""), "")).DataType.ToString, MainForm.dsKING_RELATIES.NAW_BANKREKENING.Columns(clb.Name.Replace(tp.Name.Replace("naw_bankextra", ""), "")).MaxLength)
                                                emptyExtraRecord = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try
                    ' A container is added only when the main bank tab found nothing on this line
                    ' and, as on the main tab, the relation has none yet.
                    If emptyNaw_bankrekeningRecord And Not emptyExtraRecord And relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_BANKREKENINGEN").Length = 0 Then '07042016
                        naw_bankrekeningen.RELATIE_Id = relatie.RELATIE_Id
                        MainForm.dsKING_RELATIES.NAW_BANKREKENINGEN.AddNAW_BANKREKENINGENRow(naw_bankrekeningen)
                        emptyNaw_bankrekeningRecord = False

                    End If
                    If Not emptyExtraRecord Then
                        Dim aantalrows As Integer = MainForm.dsKING_RELATIES.NAW_BANKREKENINGEN.Rows.Count - 1
                        If aantalrows <> -1 Then
                            naw_bankrekening.NAW_BANKREKENINGEN_Id = MainForm.dsKING_RELATIES.NAW_BANKREKENINGEN.Rows(aantalrows).Item("NAW_BANKREKENINGEN_Id")
                        End If
                        MainForm.dsKING_RELATIES.NAW_BANKREKENING.AddNAW_BANKREKENINGRow(naw_bankrekening)
                    End If
                ElseIf tp.Name.Contains("naw_documentextra") Then
                    Dim emptyExtraRecord As Boolean = True
                    ' The naw_doc_inst variable now holds this page's setting, so a later extra
                    ' document-lines page on this line can link its container to it.
                    naw_doc_inst = MainForm.dsKING_RELATIES.NAW_DOCUMENT_INSTELLING.NewNAW_DOCUMENT_INSTELLINGRow
                    naw_doc_inst.NAW_DOCUMENTEN_Id = naw_documenten.NAW_DOCUMENTEN_Id
                    Try
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            Try
                                If ctrl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim clb As LabelDropDown.LabelDropDown = CType(ctrl, LabelDropDown.LabelDropDown)
                                    If Not clb.ComboSelected = "" Then
                                        If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                            Try
                                                naw_doc_inst(clb.Name.Replace(tp.Name.Replace("naw_documentextra", ""), "")) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.NAW_DOCUMENT_INSTELLING.Columns(clb.Name.Replace(tp.Name.Replace("naw_documentextra", ""), "")).DataType.ToString, MainForm.dsKING_RELATIES.NAW_DOCUMENT_INSTELLING.Columns(clb.Name.Replace(tp.Name.Replace("naw_documentextra", ""), "")).MaxLength)
                                                emptyExtraRecord = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try
                    ' A container is added only when the main document-setting tab found nothing
                    ' on this line and the relation has none yet.
                    If emptyDocumentinstellingRecord And Not emptyExtraRecord And relatie.RowState <> DataRowState.Detached AndAlso relatie.GetChildRows("RELATIE_NAW_DOCUMENTEN").Length = 0 Then '07042016
                        naw_documenten.RELATIE_Id = relatie.RELATIE_Id
                        MainForm.dsKING_RELATIES.NAW_DOCUMENTEN.AddNAW_DOCUMENTENRow(naw_documenten)
                        emptyDocumentinstellingRecord = False
                    End If
                    If Not emptyExtraRecord Then
                        Dim aantalrows As Integer = MainForm.dsKING_RELATIES.NAW_DOCUMENTEN.Rows.Count - 1
                        If aantalrows <> -1 Then
                            naw_doc_inst.NAW_DOCUMENTEN_Id = MainForm.dsKING_RELATIES.NAW_DOCUMENTEN.Rows(aantalrows).Item("NAW_DOCUMENTEN_Id")
                        End If
                        MainForm.dsKING_RELATIES.NAW_DOCUMENT_INSTELLING.AddNAW_DOCUMENT_INSTELLINGRow(naw_doc_inst)
                        ' This flag tells the next extra document-lines page to start a container
                        ' for this new setting.
                        needNewDocRegels = True
                    End If
                ElseIf tp.Name.Contains("naw_documentregelsextra") Then
                    ' A preceding extra setting on this line gets its own document-lines
                    ' container, added before this page is read. Clearing emptydocRegelRecord
                    ' stops the block below from adding a second one.
                    If needNewDocRegels = True Then
                        doc_regels = MainForm.dsKING_RELATIES.DOC_REGELS.NewDOC_REGELSRow
                        doc_regels.NAW_DOCUMENT_INSTELLING_Id = naw_doc_inst.NAW_DOCUMENT_INSTELLING_Id
                        MainForm.dsKING_RELATIES.DOC_REGELS.AddDOC_REGELSRow(doc_regels)
                        needNewDocRegels = False
                        emptydocRegelRecord = False
                    End If
                    Dim emptyExtraRecord As Boolean = True
                    doc_regel = MainForm.dsKING_RELATIES.DOC_REGEL.NewDOC_REGELRow
                    ' This fallback link is replaced below by the newest DOC_REGELS container
                    ' whenever one exists.
                    doc_regel.DOC_REGELS_Id = doc_regels.DOC_REGELS_ID
                    Try
                        For Each ctrl As Control In MainForm.comboboxTabControl.TabPages.Item(tp.Name).Controls
                            Try
                                If ctrl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim clb As LabelDropDown.LabelDropDown = CType(ctrl, LabelDropDown.LabelDropDown)
                                    If Not clb.ComboSelected = "" Then
                                        If Not row(clb.ComboSelected) Is DBNull.Value And Not row(clb.ComboSelected).ToString = "" Then
                                            Try
                                                ' The column is the control name without the page's
                                                ' suffix after "naw_documentregelsextra".
                                                doc_regel(clb.Name.Replace(tp.Name.Replace("naw_documentregelsextra", ""), "")) = MainForm.cleanUpData(row(clb.ComboSelected), clb.Name, MainForm.dsKING_RELATIES.DOC_REGEL.Columns(clb.Name.Replace(tp.Name.Replace("naw_documentregelsextra", ""), "")).DataType.ToString, MainForm.dsKING_RELATIES.DOC_REGEL.Columns(clb.Name.Replace(tp.Name.Replace("naw_documentregelsextra", ""), "")).MaxLength)
                                                emptyExtraRecord = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(lineCount, ex.Message.ToString, clb.Name) Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex2 As FormatException
                        If Not MainForm.displayDutcherror(lineCount, ex2.Message.ToString) Then Exit Sub
                    End Try
                    ' A container linked to the current setting is added only when this line
                    ' added a setting, the main document-lines tab found nothing on this line and
                    ' none was added above.
                    If emptydocRegelRecord And Not emptyExtraRecord And Not emptyDocumentinstellingRecord Then '07042016
                        doc_regels.NAW_DOCUMENT_INSTELLING_Id = naw_doc_inst.NAW_DOCUMENT_INSTELLING_Id
                        MainForm.dsKING_RELATIES.DOC_REGELS.AddDOC_REGELSRow(doc_regels)
                        emptydocRegelRecord = False
                    End If
                    If Not emptyExtraRecord Then
                        Dim aantalrows As Integer = MainForm.dsKING_RELATIES.DOC_REGELS.Rows.Count - 1
                        If aantalrows <> -1 Then
                            ' The line joins the newest document-lines container, which is the
                            ' extra setting's own when one was added above.
                            doc_regel.DOC_REGELS_Id = MainForm.dsKING_RELATIES.DOC_REGELS.Rows(aantalrows).Item("DOC_REGELS_Id")
                        End If
                        MainForm.dsKING_RELATIES.DOC_REGEL.AddDOC_REGELRow(doc_regel)
                    End If
                End If
            Next


            ' ProgressBar.Value throws ArgumentOutOfRangeException outside Minimum to Maximum, so
            ' the caller must set Maximum to at least the number of sheet rows; with 250 rows, the
            ' last value set is 250. Refresh repaints at once, because this loop keeps the UI
            ' thread busy.
            MainForm.ProgressBar1.Value = lineCount
            MainForm.ProgressBar1.Refresh()
            ' lineCount starts at 1 and goes up after the progress bar, once for every sheet row,
            ' including rows that added nothing. The bar therefore shows the number of lines done,
            ' and the next line's messages use the next number.
            lineCount = lineCount + 1
        Next
    End Sub

End Class
