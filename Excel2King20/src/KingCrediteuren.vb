''' <summary>
''' Converts the rows of a loaded spreadsheet into the nested tables of MainForm's KING_CREDITEUREN
''' typed dataset, following the column choices made on the mapping tab pages. For each sheet row,
''' one block per tab copies the mapped cells through MainForm.cleanUpData into a supplier and its
''' child records. On each LabelDropDown, ComboSelected names the sheet column, and the control's
''' Name, with any prefix or suffix removed, names the target column. Child records hang under
''' container rows, and each child takes its key from the newest row of its container table, so
''' parent blocks run before their children. Rows with no supplier fields continue the last supplier
''' added. Extra tab pages, recognised by a marker in their name, add further records and pass flags
''' to later tabs in TabPages order.
''' </summary>
Public Class KingCrediteuren

    ''' <summary>
    ''' Reads every row of the first table in MainForm.excelDataSet and appends the converted
    ''' records to MainForm.dskING_CREDITEUREN. It takes no arguments and returns nothing; problems
    ''' are reported through message boxes and MainForm.displayDutcherror. Each fixed tab page it
    ''' looks up by name must exist on comboboxTabControl, because a name lookup that finds no page
    ''' yields Nothing. ProgressBar1.Maximum must be at least the sheet's row count. An early Exit
    ''' Sub keeps every row already added to the dataset, including the records already built for
    ''' the current sheet row.
    ''' </summary>
    Public Shared Sub matchCREDITEURENFields()


        Dim currentRij As DataRow

        'maak nieuwe Crediteur aan
        Dim newctm As KING_CREDITEUREN.CREDITEURENRow = MainForm.dskING_CREDITEUREN.CREDITEUREN.NewCREDITEURENRow
        ' The root CREDITEUREN row is created and added once per call, before the loop, and every
        ' supplier built below is pre-linked to it. A second call therefore adds a second root,
        ' and the suppliers from the first call stay under the first root.
        MainForm.dskING_CREDITEUREN.CREDITEUREN.AddCREDITEURENRow(newctm)

        ' rijnummer counts sheet rows from 1. It is the row number shown in every error message,
        ' and the value written to ProgressBar1 at the end of each pass, so after the third row
        ' the bar stands at 3.
        Dim rijnummer As Integer = 1

        ' Only the first table of the loaded sheet is read. Each row is converted independently,
        ' apart from the supplier and containers it may share with earlier rows through the
        ' last-row lookups.
        For Each currentRij In MainForm.excelDataSet.Tables(0).Rows

            ' A fresh, unadded row is made for every target table on each pass, and none of them
            ' enters its table until a block below decides it holds data. Rows left unused are
            ' dropped when the pass ends. The extra-tab section further down replaces several of
            ' these variables with newer rows, so from that point on they may no longer refer to
            ' the rows created here.
            Dim newCrediteur As KING_CREDITEUREN.CREDITEURRow = MainForm.dskING_CREDITEUREN.CREDITEUR.NewCREDITEURRow
            Dim newADR_VRIJERUBRIEKEN As KING_CREDITEUREN.ADR_VRIJERUBRIEKENRow = MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEKEN.NewADR_VRIJERUBRIEKENRow
            Dim newADR_VRIJERUBRIEK As KING_CREDITEUREN.ADR_VRIJERUBRIEKRow = MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.NewADR_VRIJERUBRIEKRow
            Dim newCP_FUNCTIES As KING_CREDITEUREN.CP_FUNCTIESRow = MainForm.dskING_CREDITEUREN.CP_FUNCTIES.NewCP_FUNCTIESRow
            Dim newCP_FUNCTIE As KING_CREDITEUREN.CP_FUNCTIERow = MainForm.dskING_CREDITEUREN.CP_FUNCTIE.NewCP_FUNCTIERow
            Dim newCP_SELECTIES As KING_CREDITEUREN.CP_SELECTIESRow = MainForm.dskING_CREDITEUREN.CP_SELECTIES.NewCP_SELECTIESRow
            Dim newCP_SELECTIE As KING_CREDITEUREN.CP_SELECTIERow = MainForm.dskING_CREDITEUREN.CP_SELECTIE.NewCP_SELECTIERow
            Dim newCP_VRIJERUBRIEKEN As KING_CREDITEUREN.CP_VRIJERUBRIEKENRow = MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEKEN.NewCP_VRIJERUBRIEKENRow
            Dim newCP_VRIJERUBRIEK As KING_CREDITEUREN.CP_VRIJERUBRIEKRow = MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.NewCP_VRIJERUBRIEKRow
            ' Two DOC_REGELS and two DOC_REGEL rows are prepared. The fixed document-lines block
            ' uses newDOC_REGELS1 and newDOC_REGEL1, while the naw_documentregelsextra branch uses
            ' newDOC_REGELS and a fresh newDOC_REGEL for each tab.
            Dim newDOC_REGELS As KING_CREDITEUREN.DOC_REGELSRow = MainForm.dskING_CREDITEUREN.DOC_REGELS.NewDOC_REGELSRow
            Dim newDOC_REGEL As KING_CREDITEUREN.DOC_REGELRow = MainForm.dskING_CREDITEUREN.DOC_REGEL.NewDOC_REGELRow
            Dim newNAW_BANKREKENINGEN As KING_CREDITEUREN.NAW_BANKREKENINGENRow = MainForm.dskING_CREDITEUREN.NAW_BANKREKENINGEN.NewNAW_BANKREKENINGENRow
            Dim newNAW_BANKREKENING As KING_CREDITEUREN.NAW_BANKREKENINGRow = MainForm.dskING_CREDITEUREN.NAW_BANKREKENING.NewNAW_BANKREKENINGRow
            Dim newNAW_CONTACTPERSONEN As KING_CREDITEUREN.NAW_CONTACTPERSONENRow = MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSONEN.NewNAW_CONTACTPERSONENRow
            Dim newNAW_CONTACTPERSOON As KING_CREDITEUREN.NAW_CONTACTPERSOONRow = MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSOON.NewNAW_CONTACTPERSOONRow
            Dim newNAW_CORRESPONDENTIEADRES As KING_CREDITEUREN.NAW_CORRESPONDENTIEADRESRow = MainForm.dskING_CREDITEUREN.NAW_CORRESPONDENTIEADRES.NewNAW_CORRESPONDENTIEADRESRow
            Dim newNAW_DOCUMENTEN As KING_CREDITEUREN.NAW_DOCUMENTENRow = MainForm.dskING_CREDITEUREN.NAW_DOCUMENTEN.NewNAW_DOCUMENTENRow
            Dim newNAW_DOCUMENT_INSTELLING As KING_CREDITEUREN.NAW_DOCUMENT_INSTELLINGRow = MainForm.dskING_CREDITEUREN.NAW_DOCUMENT_INSTELLING.NewNAW_DOCUMENT_INSTELLINGRow
            Dim newDOC_REGELS1 As KING_CREDITEUREN.DOC_REGELSRow = MainForm.dskING_CREDITEUREN.DOC_REGELS.NewDOC_REGELSRow
            Dim newDOC_REGEL1 As KING_CREDITEUREN.DOC_REGELRow = MainForm.dskING_CREDITEUREN.DOC_REGEL.NewDOC_REGELRow
            Dim newNAW_AFLEVERDAGEN As KING_CREDITEUREN.NAW_AFLEVERDAGENRow = MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAGEN.NewNAW_AFLEVERDAGENRow
            Dim newNAW_AFLEVERDAG As KING_CREDITEUREN.NAW_AFLEVERDAGRow = MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAG.NewNAW_AFLEVERDAGRow
            Dim newNAW_SELECTIES As KING_CREDITEUREN.NAW_SELECTIESRow = MainForm.dskING_CREDITEUREN.NAW_SELECTIES.NewNAW_SELECTIESRow
            Dim newNAW_SELECTIE As KING_CREDITEUREN.NAW_SELECTIERow = MainForm.dskING_CREDITEUREN.NAW_SELECTIE.NewNAW_SELECTIERow
            Dim newNAW_VERZENDADRESSEN As KING_CREDITEUREN.NAW_VERZENDADRESSENRow = MainForm.dskING_CREDITEUREN.NAW_VERZENDADRESSEN.NewNAW_VERZENDADRESSENRow
            Dim newNAW_VERZENDADRES As KING_CREDITEUREN.NAW_VERZENDADRESRow = MainForm.dskING_CREDITEUREN.NAW_VERZENDADRES.NewNAW_VERZENDADRESRow
            Dim newNAW_VESTIGINGADRES As KING_CREDITEUREN.NAW_VESTIGINGADRESRow = MainForm.dskING_CREDITEUREN.NAW_VESTIGINGADRES.NewNAW_VESTIGINGADRESRow
            Dim newNAW_VRIJERUBRIEKEN As KING_CREDITEUREN.NAW_VRIJERUBRIEKENRow = MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEKEN.NewNAW_VRIJERUBRIEKENRow
            Dim newNAW_VRIJERUBRIEK As KING_CREDITEUREN.NAW_VRIJERUBRIEKRow = MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.NewNAW_VRIJERUBRIEKRow

            ' These assignments pre-link each prepared child to its prepared parent, using the Id
            ' the unadded parent carries at this moment. Most of these links are overwritten
            ' later. The blocks below set the parent key again when they add a container, and
            ' before a child is added a newest-row lookup replaces its key. A link made here
            ' survives only where that lookup finds an empty container table.
            newCrediteur.CREDITEUREN_Id = newctm.CREDITEUREN_Id
            newADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_Id = newNAW_VERZENDADRES.NAW_VERZENDADRES_Id
            newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_Id = newADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_Id
            newCP_FUNCTIES.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
            newCP_FUNCTIE.CP_FUNCTIES_Id = newCP_FUNCTIES.CP_FUNCTIES_Id
            newCP_SELECTIES.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
            newCP_SELECTIE.CP_SELECTIES_Id = newCP_SELECTIES.CP_SELECTIES_Id
            newCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
            newCP_VRIJERUBRIEK.CP_VRIJERUBRIEKEN_Id = newCP_VRIJERUBRIEKEN.CP_VRIJERUBRIEKEN_Id
            newDOC_REGELS.DOC_REGELS_Id = newDOC_REGELS1.DOC_REGELS_Id
            newDOC_REGEL.DOC_REGELS_Id = newDOC_REGELS.DOC_REGELS_Id
            newNAW_BANKREKENINGEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
            newNAW_BANKREKENING.NAW_BANKREKENINGEN_Id = newNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_Id
            newNAW_CONTACTPERSONEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
            newNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_Id = newNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_Id
            newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
            newNAW_CORRESPONDENTIEADRES.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
            newNAW_DOCUMENTEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
            newNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_Id = newNAW_DOCUMENTEN.NAW_DOCUMENTEN_Id
            newDOC_REGELS1.NAW_DOCUMENT_INSTELLING_Id = newNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_Id
            newDOC_REGEL1.DOC_REGELS_Id = newDOC_REGELS1.DOC_REGELS_Id
            newNAW_AFLEVERDAGEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
            newNAW_AFLEVERDAG.NAW_AFLEVERDAGEN_Id = newNAW_AFLEVERDAGEN.NAW_AFLEVERDAGEN_Id
            newNAW_SELECTIES.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
            newNAW_SELECTIE.NAW_SELECTIES_Id = newNAW_SELECTIES.NAW_SELECTIES_Id
            newNAW_VERZENDADRESSEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
            newNAW_VERZENDADRES.NAW_VERZENDADRESSEN_Id = newNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_Id
            newNAW_VERZENDADRES.NAW_VERZENDADRES_Id = newADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_Id
            newNAW_VESTIGINGADRES.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
            newNAW_VRIJERUBRIEKEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
            newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_Id = newNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_Id

            'check of alle CREDITEUR velden zijn gekoppelds

            Dim isCreditEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            ' Field copy for the supplier itself. Each enabled control whose ComboSelected names a
            ' sheet column copies that cell into the CREDITEUR column named by the control's Name
            ' with CRED_ removed, so a control named CRED_X fills column X. Replace removes every
            ' occurrence of CRED_, not only a leading one. The loop variable is typed
            ' LabelDropDown, so each control on this page is cast to that type as the loop reaches
            ' it.
            For Each ctrl As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("NAW_Crediteuren").Controls
                If ctrl.ComboSelected <> "" And ctrl.Enabled = True Then
                    ' Cells holding DBNull or an empty string are skipped, so a blank cell never
                    ' overwrites a value and never counts as a filled supplier. And evaluates both
                    ' operands, which does no harm here because DBNull converts to an empty
                    ' string.
                    If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                        Try
                            ' cleanUpData receives the raw cell, the target column name, the
                            ' column's type name and its MaxLength, which is -1 when the column
                            ' sets no limit. Its result is stored by column name. A name with no
                            ' matching column, or a value the column cannot hold, makes the
                            ' DataRow indexer raise ArgumentException, which is handled below.
                            newCrediteur(Replace(ctrl.Name, "CRED_", "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), Replace(ctrl.Name, "CRED_", ""), MainForm.dskING_CREDITEUREN.CREDITEUR.Columns(Replace(ctrl.Name, "CRED_", "")).DataType.ToString, MainForm.dskING_CREDITEUREN.CREDITEUR.Columns(Replace(ctrl.Name, "CRED_", "")).MaxLength)
                            ' The flag is cleared only after the value has been stored. A cell
                            ' whose conversion fails therefore cannot by itself cause an otherwise
                            ' empty supplier to be added.
                            isCreditEmpty = False
                        Catch InvEx As InvalidCastException
                            ' An InvalidCastException from cleanUpData only shows a message with
                            ' the row number. The field stays unset, and the loop goes on with the
                            ' next control.
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                        Catch ex As ArgumentException
                            ' For ArgumentException the outcome is left to displayDutcherror. True
                            ' carries on with this field unset. False ends the whole import at
                            ' once, and every row added so far stays in the dataset.
                            If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If
            Next
            ' Supplier fields are spread over a second tab page with the same prefix and rules,
            ' and it writes into the same newCrediteur row. A column mapped on both pages
            ' therefore keeps the value from this page, because this loop runs second.
            For Each ctrl As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("NAW_Crediteuren2").Controls
                If ctrl.ComboSelected <> "" And ctrl.Enabled = True Then
                    If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                        Try
                            newCrediteur(Replace(ctrl.Name, "CRED_", "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), Replace(ctrl.Name, "CRED_", ""), MainForm.dskING_CREDITEUREN.CREDITEUR.Columns(Replace(ctrl.Name, "CRED_", "")).DataType.ToString, MainForm.dskING_CREDITEUREN.CREDITEUR.Columns(Replace(ctrl.Name, "CRED_", "")).MaxLength)
                            isCreditEmpty = False
                        Catch InvEx As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                        Catch ex As ArgumentException
                            If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If
            Next
            ' A supplier with no converted field is never added. Its Id is still copied into the
            ' child rows above, and the two address blocks below are added without checking this
            ' flag. Such a row continues the last supplier added: the container blocks below hang
            ' its data under that supplier, which gets each container from the first row that needs
            ' it. Before any supplier was added, the row keeps its own supplier, which is never added.
            If isCreditEmpty = False Then
                MainForm.dskING_CREDITEUREN.CREDITEUR.AddCREDITEURRow(newCrediteur)
            ElseIf MainForm.dskING_CREDITEUREN.CREDITEUR.Rows.Count > 0 Then
                ' Rows(Count - 1) is the supplier added most recently; with five suppliers in the
                ' table the index is 4. From here on newCrediteur refers to that attached
                ' supplier, so the RowState tests below pass and the GetChildRows tests look at
                ' children it already has.
                newCrediteur = MainForm.dskING_CREDITEUREN.CREDITEUR.Rows(MainForm.dskING_CREDITEUREN.CREDITEUR.Rows.Count - 1)
            End If

            '---- check of alle NAW_VESTIGINGADRES velden zijn gekoppelds
            Dim isNAW_VESTIGINGSADRESEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            ' Establishment address fields follow the supplier tabs' rules, including the Enabled
            ' test. The VEST_ prefix is removed both for the NAW_VESTIGINGADRES column lookup and
            ' for the name passed to cleanUpData, so a control named VEST_X fills column X.
            For Each ctrl As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("NAW_Vestigingsadressen").Controls
                If ctrl.ComboSelected <> "" And ctrl.Enabled = True Then
                    If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                        Try
                            newNAW_VESTIGINGADRES(Replace(ctrl.Name, "VEST_", "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), Replace(ctrl.Name, "VEST_", ""), MainForm.dskING_CREDITEUREN.NAW_VESTIGINGADRES.Columns(Replace(ctrl.Name, "VEST_", "")).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VESTIGINGADRES.Columns(Replace(ctrl.Name, "VEST_", "")).MaxLength)
                            isNAW_VESTIGINGSADRESEmpty = False
                        Catch InvEx As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                        Catch ex As ArgumentException
                            If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If
            Next
            ' The establishment address is added whenever one of its fields was filled, regardless
            ' of isCreditEmpty, under this row's creditor or the one it continues.
            If isNAW_VESTIGINGSADRESEmpty = False Then
                ' CREDITEUR_Id is set again here because newCrediteur may have been replaced by
                ' the last added supplier after the pre-link at the top of the loop. The earlier
                ' value would point at a supplier row that never entered the table.
                newNAW_VESTIGINGADRES.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                MainForm.dskING_CREDITEUREN.NAW_VESTIGINGADRES.AddNAW_VESTIGINGADRESRow(newNAW_VESTIGINGADRES)
            End If

            '---- check of alle NAW_CORRESPONDENTIEADRES velden zijn gekoppelds
            Dim isNAW_CORRESPONDENTIEADRESEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            ' Correspondence address fields use the CORR_ prefix and the same rules as the
            ' establishment address, including the Enabled test and the two-level error handling.
            For Each ctrl As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("NAW_Correspondentieadressen").Controls
                If ctrl.ComboSelected <> "" And ctrl.Enabled = True Then
                    If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                        Try
                            newNAW_CORRESPONDENTIEADRES(Replace(ctrl.Name, "CORR_", "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), Replace(ctrl.Name, "CORR_", ""), MainForm.dskING_CREDITEUREN.NAW_CORRESPONDENTIEADRES.Columns(Replace(ctrl.Name, "CORR_", "")).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_CORRESPONDENTIEADRES.Columns(Replace(ctrl.Name, "CORR_", "")).MaxLength)
                            isNAW_CORRESPONDENTIEADRESEmpty = False
                        Catch InvEx As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                        Catch ex As ArgumentException
                            If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If
            Next
            ' As with the establishment address, a correspondence address is added for every sheet
            ' row that fills one, and nothing checks for an address already under the same
            ' supplier. Two rows for one supplier therefore give it two correspondence addresses.
            If isNAW_CORRESPONDENTIEADRESEmpty = False Then
                newNAW_CORRESPONDENTIEADRES.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                MainForm.dskING_CREDITEUREN.NAW_CORRESPONDENTIEADRES.AddNAW_CORRESPONDENTIEADRESRow(newNAW_CORRESPONDENTIEADRES)
            End If

            ' dim al velden in dit tabblad na
            Dim isCpEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Contact person fields. Unlike the tabs above, this loop walks every control and
                ' takes only those whose exact type is LabelDropDown, so labels and other controls
                ' on the page are passed over, and it does not test Enabled. The control's Name is
                ' used unchanged as the NAW_CONTACTPERSOON column name.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersonen").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If ctrl.ComboSelected <> "" Then
                            If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                Try
                                    newNAW_CONTACTPERSOON(ctrl.Name) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSOON.Columns(ctrl.Name).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSOON.Columns(ctrl.Name).MaxLength)
                                    isCpEmpty = False
                                Catch InvEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                ' A FormatException that escapes the inner handlers ends this tab's control loop
                ' for the current row. If displayDutcherror returns True, the row goes on with the
                ' fields stored before the failure, and isCpEmpty keeps whatever value it had
                ' reached.
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'commit alleen nieuwe rij rij als er al een Creditadres is 
            If isCpEmpty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_CONTACTPERSONEN").Length = 0 Then
                newNAW_CONTACTPERSONEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSONEN.AddNAW_CONTACTPERSONENRow(newNAW_CONTACTPERSONEN)
            End If
            ' Every row that fills a contact adds a new contact person, even when it continues an
            ' earlier supplier. Several sheet rows in a row therefore build a list of contacts
            ' under the same container.
            If isCpEmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSONEN.Rows.Count - 1
                ' Rows.Count - 1 is the newest container in the table: the one the block above
                ' added, or else the one an earlier row added for the supplier this row continues.
                ' With 4 containers in the table the index is 3. On an empty table the index is -1,
                ' and the Id copied at the top of the loop stays.
                If AddedRowcount <> -1 Then newNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_Id = MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSONEN.Rows(AddedRowcount)("NAW_CONTACTPERSONEN_Id")
                MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSOON.AddNAW_CONTACTPERSOONRow(newNAW_CONTACTPERSOON)
            End If


            'maak aan CP_FUNCTIE
            Dim isCP_FUNCTIEEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Function fields for the contact person are copied with the contact tab's rules:
                ' exact LabelDropDown type, no Enabled test, and the control name unchanged as the
                ' CP_FUNCTIE column.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersoonfuncties").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If ctrl.ComboSelected <> "" Then
                            If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                Try
                                    newCP_FUNCTIE(ctrl.Name) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_FUNCTIE.Columns(ctrl.Name).DataType.ToString, MainForm.dskING_CREDITEUREN.CP_FUNCTIE.Columns(ctrl.Name).MaxLength)
                                    isCP_FUNCTIEEmpty = False
                                Catch InvEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'commit alleen nieuwe rij rij als er al een Creditadres is 
            If isCP_FUNCTIEEmpty = False And isCpEmpty = False Then
                newCP_FUNCTIES.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
                MainForm.dskING_CREDITEUREN.CP_FUNCTIES.AddCP_FUNCTIESRow(newCP_FUNCTIES)
            End If
            ' When a row fills a function but no contact, no container is added, and the function
            ' joins the newest CP_FUNCTIES in the table, which belongs to an earlier row's
            ' contact. For example, if row 2 adds a contact with a function and row 3 fills only a
            ' function, row 3's function lands in row 2's container.
            If isCP_FUNCTIEEmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.CP_FUNCTIES.Rows.Count - 1
                If AddedRowcount <> -1 Then newCP_FUNCTIE.CP_FUNCTIES_Id = MainForm.dskING_CREDITEUREN.CP_FUNCTIES.Rows(AddedRowcount)("CP_FUNCTIES_Id")
                MainForm.dskING_CREDITEUREN.CP_FUNCTIE.AddCP_FUNCTIERow(newCP_FUNCTIE)
            End If



            'maak nieuwe select code aan
            Dim isCP_RECORDEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Contact selection codes. The control bound to MainForm.VERWIJDERCPSELECTIECODE
                ' is left out of the field copy, because its cell is not a CP_SELECTIE column but
                ' a delete marker, read when the container is added.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersoonselectiecodes").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If ctrl.ComboSelected <> "" Then
                            If ctrl IsNot MainForm.VERWIJDERCPSELECTIECODE Then
                                If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                    Try
                                        ' Columns are the control names as they stand. The marker
                                        ' control was excluded one test earlier, so its mapping
                                        ' never reaches this column lookup.
                                        newCP_SELECTIE(ctrl.Name) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_SELECTIE.Columns(ctrl.Name).DataType.ToString, MainForm.dskING_CREDITEUREN.CP_SELECTIE.Columns(ctrl.Name).MaxLength)
                                        isCP_RECORDEmpty = False
                                    Catch InvEx As InvalidCastException
                                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                                    Catch ex As ArgumentException
                                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                            Exit Sub
                                        End If
                                    End Try
                                End If
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'commit alleen nieuwe rij rij als er al een Creditadres is 
            If isCP_RECORDEmpty = False And isCpEmpty = False Then
                newCP_SELECTIES.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
                ' The delete marker is read only when it has a mapping and its cell is filled.
                ' Only the exact text 1 sets the container's action to delete; any other text,
                ' such as 0 or yes, leaves action unset.
                If MainForm.VERWIJDERCPSELECTIECODE.ComboSelected <> "" Then
                    If currentRij(MainForm.VERWIJDERCPSELECTIECODE.ComboSelected) IsNot DBNull.Value AndAlso currentRij(MainForm.VERWIJDERCPSELECTIECODE.ComboSelected).ToString <> "" Then
                        Try
                            Select Case currentRij(MainForm.VERWIJDERCPSELECTIECODE.ComboSelected).ToString
                                Case "1" : newCP_SELECTIES.action = "delete"
                            End Select
                        Catch InvEx As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERCPSELECTIECODE'", rijnummer, InvEx.Message))
                        Catch ex As ArgumentException
                            If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If
                ' This container is made per sheet row for the contact of that row, so the delete
                ' marker applies only to the selection codes of this row's contact person.
                MainForm.dskING_CREDITEUREN.CP_SELECTIES.AddCP_SELECTIESRow(newCP_SELECTIES)
            End If
            ' As with functions, a selection code whose row has no contact is linked to the newest
            ' CP_SELECTIES container in the table, which an earlier row opened.
            If isCP_RECORDEmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.CP_SELECTIES.Rows.Count - 1
                If AddedRowcount <> -1 Then newCP_SELECTIE.CP_SELECTIES_Id = MainForm.dskING_CREDITEUREN.CP_SELECTIES.Rows(AddedRowcount)("CP_SELECTIES_Id")
                MainForm.dskING_CREDITEUREN.CP_SELECTIE.AddCP_SELECTIERow(newCP_SELECTIE)
            End If

            'maak nieuwe CP_VRIJERUBRIEK aan
            Dim isCP_RECORDVREmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Contact free fields. The mapping test reads MainForm.CP_VRIJERUBRIEK, a single
                ' control, for every control on the page. When that control is unmapped or
                ' disabled, nothing on this page is copied; when it is mapped, each control's own
                ' cell is still read.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Contactpersoonvrijerubrieken").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If MainForm.CP_VRIJERUBRIEK.ComboSelected <> "" And MainForm.CP_VRIJERUBRIEK.Enabled = True Then
                            If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                Try
                                    ' The field name is not taken from a cell. It is the chosen
                                    ' sheet column name with CP_VRIJERUBRIEK_ removed, so a column
                                    ' headed CP_VRIJERUBRIEK_X gives the name X. All controls on
                                    ' this page write into the same row, so with several filled
                                    ' cells the last control visited decides both name and value.
                                    newCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(ctrl.ComboSelected, "CP_VRIJERUBRIEK_", ""), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").MaxLength)
                                    ' The checkboxes on the form pick one format for every value
                                    ' on this page: number, date, time, or the cleaned value as it
                                    ' is. They are tested in that order, so if more than one is
                                    ' checked the number format wins.
                                    If MainForm.CP_CHCK_VRIJERUBRIEK_GETAL.Checked Then
                                        ' The number format swaps each comma for a dot after
                                        ' cleaning, so 12,5 is stored as 12.5.
                                        newCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                    ElseIf MainForm.CP_CHCK_VRIJERUBRIEK_DATUM.Checked Then
                                        ' The date format parses the cleaned text with Date.Parse
                                        ' under the current culture and writes it back as year,
                                        ' month and day separated by dashes. Text that does not
                                        ' parse raises FormatException. The inner handler does not
                                        ' catch it, so the outer one ends this tab's loop.
                                        Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        newCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDE = tempdate.ToString("yyyy-MM-dd")
                                    ElseIf MainForm.CP_CHCK_VRIJERUBRIEK_TIJD.Checked Then
                                        Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        ' The time format keeps hours and minutes in 24-hour form,
                                        ' so a cleaned value of 14:05:30 is stored as 14:05.
                                        newCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDE = tempdate.ToString("HH:mm")
                                    Else
                                        newCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)
                                    End If
                                    isCP_RECORDVREmpty = False
                                Catch InvEx As InvalidCastException
                                    ' Here an InvalidCastException goes to displayDutcherror along
                                    ' with the control name, and a False answer stops the import.
                                    ' The fixed field tabs above only show a message for this
                                    ' exception.
                                    If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'commit alleen nieuwe rij rij als er al een Creditadres is 
            If isCP_RECORDVREmpty = False And isCpEmpty = False Then
                newCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
                MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEKEN.AddCP_VRIJERUBRIEKENRow(newCP_VRIJERUBRIEKEN)
            End If
            If isCP_RECORDVREmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEKEN.Rows.Count - 1
                If AddedRowcount <> -1 Then newCP_VRIJERUBRIEK.CP_VRIJERUBRIEKEN_Id = MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEKEN.Rows(AddedRowcount)("CP_VRIJERUBRIEKEN_Id")
                MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.AddCP_VRIJERUBRIEKRow(newCP_VRIJERUBRIEK)
            End If

            'vullen velden voor naw_verzendadres
            Dim isNAW_VERZENDADRESEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Order address fields are stored in NAW_VERZENDADRES, in the column named by the
                ' control without its BEST_ prefix. Enabled is not tested on this page.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Besteladressen").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If ctrl.ComboSelected <> "" Then
                            If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                Try
                                    newNAW_VERZENDADRES(Replace(ctrl.Name, "BEST_", "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), Replace(ctrl.Name, "BEST_", ""), MainForm.dskING_CREDITEUREN.NAW_VERZENDADRES.Columns(Replace(ctrl.Name, "BEST_", "")).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VERZENDADRES.Columns(Replace(ctrl.Name, "BEST_", "")).MaxLength)
                                    isNAW_VERZENDADRESEmpty = False
                                Catch InvEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'commit alleen nieuwe rij rij als er al een Creditadres is 
            If isNAW_VERZENDADRESEmpty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_VERZENDADRESSEN").Length = 0 Then
                newNAW_VERZENDADRESSEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                MainForm.dskING_CREDITEUREN.NAW_VERZENDADRESSEN.AddNAW_VERZENDADRESSENRow(newNAW_VERZENDADRESSEN)
            End If

            ' Supplier-level containers are added only for the last supplier added, so the newest
            ' container in this table belongs to the supplier this row adds or continues. The
            ' lookup below therefore files the address under the right supplier, except when the
            ' table is still empty.
            If isNAW_VERZENDADRESEmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_VERZENDADRESSEN.Rows.Count - 1
                If AddedRowcount <> -1 Then newNAW_VERZENDADRES.NAW_VERZENDADRESSEN_Id = MainForm.dskING_CREDITEUREN.NAW_VERZENDADRESSEN.Rows(AddedRowcount)("NAW_VERZENDADRESSEN_Id")
                MainForm.dskING_CREDITEUREN.NAW_VERZENDADRES.AddNAW_VERZENDADRESRow(newNAW_VERZENDADRES)
            End If

            'maak nieuwe adres selectiecode aan
            Dim isADR_VRIJERUBRIEKEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Order-address free fields follow the contact free-field rules.
                ' MainForm.ADR_VRIJERUBRIEK alone gates the whole page, the name comes from the
                ' chosen column without ADR_VRIJERUBRIEK_, and the last filled control decides the
                ' stored field.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Verzendadresvrijerubriek").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If MainForm.ADR_VRIJERUBRIEK.ComboSelected <> "" And MainForm.ADR_VRIJERUBRIEK.Enabled = True Then
                            If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                Try
                                    newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(ctrl.ComboSelected, "ADR_VRIJERUBRIEK_", ""), ctrl.Name, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").MaxLength)
                                    If MainForm.ADR_CHCK_VRIJERUBRIEK_GETAL.Checked Then
                                        newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                    ElseIf MainForm.ADR_CHCK_VRIJERUBRIEK_DATUM.Checked Then
                                        Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDE = tempdate.ToString("yyyy-MM-dd")
                                    ElseIf MainForm.ADR_CHCK_VRIJERUBRIEK_TIJD.Checked Then
                                        Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDE = tempdate.ToString("HH:mm")
                                    Else
                                        newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)
                                    End If
                                    isADR_VRIJERUBRIEKEmpty = False
                                Catch InvEx As InvalidCastException
                                    If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'commit alleen nieuwe rij als er al een verzendadres is 
            If isADR_VRIJERUBRIEKEmpty = False And isNAW_VERZENDADRESEmpty = False Then
                newADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_Id = newNAW_VERZENDADRES.NAW_VERZENDADRES_Id
                MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEKEN.AddADR_VRIJERUBRIEKENRow(newADR_VRIJERUBRIEKEN)
            End If
            If isADR_VRIJERUBRIEKEmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEKEN.Rows.Count - 1
                If AddedRowcount <> -1 Then newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_Id = MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEKEN.Rows(AddedRowcount)("ADR_VRIJERUBRIEKEN_Id")
                MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.AddADR_VRIJERUBRIEKRow(newADR_VRIJERUBRIEK)
            End If


            'maak nieuwe selekctie code aan
            Dim isNAW_SELECTIEEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Supplier selection codes. The VERWIJDERSELECTIECODE control is left out, as on
                ' the contact tab. The cell test here uses AndAlso, so ToString runs only after
                ' the cell is known not to be DBNull.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Selectiecodes").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If ctrl.ComboSelected <> "" Then
                            If ctrl IsNot MainForm.VERWIJDERSELECTIECODE Then
                                If currentRij(ctrl.ComboSelected) IsNot DBNull.Value AndAlso currentRij(ctrl.ComboSelected).ToString <> "" Then
                                    Try
                                        newNAW_SELECTIE(ctrl.Name) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_SELECTIE.Columns(ctrl.Name).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_SELECTIE.Columns(ctrl.Name).MaxLength)
                                        isNAW_SELECTIEEmpty = False
                                    Catch InvEx As InvalidCastException
                                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                                    Catch ex As ArgumentException
                                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                            Exit Sub
                                        End If
                                    End Try
                                End If
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'commit alleen nieuwe rij rij als er al een Creditadres is 
            If isNAW_SELECTIEEmpty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_SELECTIES").Length = 0 Then
                newNAW_SELECTIES.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                If MainForm.VERWIJDERSELECTIECODE.ComboSelected <> "" Then
                    If currentRij(MainForm.VERWIJDERSELECTIECODE.ComboSelected) IsNot DBNull.Value AndAlso currentRij(MainForm.VERWIJDERSELECTIECODE.ComboSelected).ToString <> "" Then
                        Try
                            Select Case currentRij(MainForm.VERWIJDERSELECTIECODE.ComboSelected).ToString
                                Case "1" : newNAW_SELECTIES.action = "delete"
                            End Select
                        Catch InvEx As InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERSELECTIECODE'", rijnummer, InvEx.Message))
                        Catch ex As ArgumentException
                            If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If
                MainForm.dskING_CREDITEUREN.NAW_SELECTIES.AddNAW_SELECTIESRow(newNAW_SELECTIES)
            End If
            ' Selection codes from every row of a supplier gather in its one container. Each
            ' filled row adds one NAW_SELECTIE.
            If isNAW_SELECTIEEmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_SELECTIES.Rows.Count - 1
                If AddedRowcount <> -1 Then newNAW_SELECTIE.NAW_SELECTIES_Id = MainForm.dskING_CREDITEUREN.NAW_SELECTIES.Rows(AddedRowcount)("NAW_SELECTIES_Id")
                MainForm.dskING_CREDITEUREN.NAW_SELECTIE.AddNAW_SELECTIERow(newNAW_SELECTIE)
            End If


            ' vul naw_bank
            Dim isNAW_BANKREKENINGEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Bank account fields use the control names unchanged as NAW_BANKREKENING columns
                ' and follow the contact tab's control rules.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Bankrekeningen").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If ctrl.ComboSelected <> "" Then
                            If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                Try
                                    newNAW_BANKREKENING(ctrl.Name) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_BANKREKENING.Columns(ctrl.Name).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_BANKREKENING.Columns(ctrl.Name).MaxLength)
                                    isNAW_BANKREKENINGEmpty = False
                                Catch InvEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'commit alleen nieuwe rij rij als er al een Creditadres is 
            If isNAW_BANKREKENINGEmpty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_BANKREKENINGEN").Length = 0 Then
                newNAW_BANKREKENINGEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                MainForm.dskING_CREDITEUREN.NAW_BANKREKENINGEN.AddNAW_BANKREKENINGENRow(newNAW_BANKREKENINGEN)
            End If
            If isNAW_BANKREKENINGEmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_BANKREKENINGEN.Rows.Count - 1
                If AddedRowcount <> -1 Then newNAW_BANKREKENING.NAW_BANKREKENINGEN_Id = MainForm.dskING_CREDITEUREN.NAW_BANKREKENINGEN.Rows(AddedRowcount)("NAW_BANKREKENINGEN_Id")
                MainForm.dskING_CREDITEUREN.NAW_BANKREKENING.AddNAW_BANKREKENINGRow(newNAW_BANKREKENING)
            End If

            ' vul naw_documentinstelling
            Dim isNAW_DOCUMENT_INSTELLINGEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Document setting fields use the control names unchanged as
                ' NAW_DOCUMENT_INSTELLING columns.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Documentinstelling").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If ctrl.ComboSelected <> "" Then
                            If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                Try
                                    newNAW_DOCUMENT_INSTELLING(ctrl.Name) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_DOCUMENT_INSTELLING.Columns(ctrl.Name).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_DOCUMENT_INSTELLING.Columns(ctrl.Name).MaxLength)
                                    isNAW_DOCUMENT_INSTELLINGEmpty = False
                                Catch InvEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'commit alleen nieuwe rij rij als er al een Creditadres is 
            If isNAW_DOCUMENT_INSTELLINGEmpty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_DOCUMENTEN").Length = 0 Then
                newNAW_DOCUMENTEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                MainForm.dskING_CREDITEUREN.NAW_DOCUMENTEN.AddNAW_DOCUMENTENRow(newNAW_DOCUMENTEN)
            End If
            ' Every row that fills a document setting adds a new NAW_DOCUMENT_INSTELLING to the
            ' supplier's container. That new setting is what the document-lines block below hangs
            ' its container under.
            If isNAW_DOCUMENT_INSTELLINGEmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_DOCUMENTEN.Rows.Count - 1
                If AddedRowcount <> -1 Then newNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_Id = MainForm.dskING_CREDITEUREN.NAW_DOCUMENTEN.Rows(AddedRowcount)("NAW_DOCUMENTEN_Id")
                MainForm.dskING_CREDITEUREN.NAW_DOCUMENT_INSTELLING.AddNAW_DOCUMENT_INSTELLINGRow(newNAW_DOCUMENT_INSTELLING)
            End If

            ' vul doc_regels
            Dim isDOC_REGELSEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Document line fields fill newDOC_REGEL1, the DOC_REGEL row set aside for this
                ' fixed tab.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Documentregels").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If ctrl.ComboSelected <> "" Then
                            If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                Try
                                    newDOC_REGEL1(ctrl.Name) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.DOC_REGEL.Columns(ctrl.Name).DataType.ToString, MainForm.dskING_CREDITEUREN.DOC_REGEL.Columns(ctrl.Name).MaxLength)
                                    isDOC_REGELSEmpty = False
                                Catch InvEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'commit alleen nieuwe rij als er al een documentinstelling is 
            If isDOC_REGELSEmpty = False And isNAW_DOCUMENT_INSTELLINGEmpty = False Then
                newDOC_REGELS1.NAW_DOCUMENT_INSTELLING_Id = newNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_Id
                MainForm.dskING_CREDITEUREN.DOC_REGELS.AddDOC_REGELSRow(newDOC_REGELS1)
            End If
            ' If the row has no setting, the line joins the newest DOC_REGELS container in the
            ' table, which an earlier row opened.
            If isDOC_REGELSEmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.DOC_REGELS.Rows.Count - 1
                If AddedRowcount <> -1 Then newDOC_REGEL1.DOC_REGELS_Id = MainForm.dskING_CREDITEUREN.DOC_REGELS.Rows(AddedRowcount)("DOC_REGELS_Id")
                MainForm.dskING_CREDITEUREN.DOC_REGEL.AddDOC_REGELRow(newDOC_REGEL1)
            End If

            'vul naw_afleverdagen
            Dim isAFLEVERDAGENEmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Delivery day fields use the control names unchanged as NAW_AFLEVERDAG columns.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Afleverdagen").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If ctrl.ComboSelected <> "" Then
                            If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                Try
                                    newNAW_AFLEVERDAG(ctrl.Name) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAG.Columns(ctrl.Name).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAG.Columns(ctrl.Name).MaxLength)
                                    isAFLEVERDAGENEmpty = False
                                Catch InvEx As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rijnummer, InvEx.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'commit alleen nieuwe rij rij als er al een Creditadres is 
            If isAFLEVERDAGENEmpty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_AFLEVERDAGEN").Length = 0 Then
                newNAW_AFLEVERDAGEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAGEN.AddNAW_AFLEVERDAGENRow(newNAW_AFLEVERDAGEN)
            End If
            If isAFLEVERDAGENEmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAGEN.Rows.Count - 1
                If AddedRowcount <> -1 Then newNAW_AFLEVERDAG.NAW_AFLEVERDAGEN_Id = MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAGEN.Rows(AddedRowcount)("NAW_AFLEVERDAGEN_Id")
                MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAG.AddNAW_AFLEVERDAGRow(newNAW_AFLEVERDAG)
            End If


            'maak nieuwe NAW_VRIJERUBRIEK aan
            Dim isNAW_RECORDVREmpty As Boolean = True 'state if there are no fields checked so we can skip adding this row
            Try
                ' Supplier free fields. MainForm.NAW_VRIJERUBRIEK alone gates the page, just as
                ' the contact and address free-field pages are gated.
                For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages("NAW_Vrijerubrieken").Controls
                    If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                        If MainForm.NAW_VRIJERUBRIEK.ComboSelected <> "" And MainForm.NAW_VRIJERUBRIEK.Enabled = True Then
                            If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                Try
                                    ' The name is the chosen column without NAW_VRIJERUBRIEK_,
                                    ' formatted by the NAW_ checkboxes in the same number, date
                                    ' and time order. The last filled control wins.
                                    newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(ctrl.ComboSelected, "NAW_VRIJERUBRIEK_", ""), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").MaxLength)
                                    If MainForm.NAW_CHCK_VRIJERUBRIEK_GETAL.Checked Then
                                        newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                    ElseIf MainForm.NAW_CHCK_VRIJERUBRIEK_DATUM.Checked Then
                                        Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDE = tempdate.ToString("yyyy-MM-dd")
                                    ElseIf MainForm.NAW_CHCK_VRIJERUBRIEK_TIJD.Checked Then
                                        Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                        newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDE = tempdate.ToString("HH:mm")
                                    Else
                                        newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)
                                    End If
                                    isNAW_RECORDVREmpty = False
                                Catch InvEx As InvalidCastException
                                    If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch InvEx As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            'voeg rij toe aan NAW vrijerubrieken
            If isNAW_RECORDVREmpty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_VRIJERUBRIEKEN").Length = 0 Then
                newNAW_VRIJERUBRIEKEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEKEN.AddNAW_VRIJERUBRIEKENRow(newNAW_VRIJERUBRIEKEN)
            End If
            'voeg nieuwe row toe aan de NAW_VRIJERUBRIEK table
            If isNAW_RECORDVREmpty = False Then
                'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEKEN.Rows.Count - 1
                If AddedRowcount <> -1 Then newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_Id = MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEKEN.Rows(AddedRowcount)("NAW_VRIJERUBRIEKEN_Id")
                MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.AddNAW_VRIJERUBRIEKRow(newNAW_VRIJERUBRIEK)
            End If


            'code for custom mapping insertion
            Dim needNewCP_FUNCTIES As Boolean = False
            ' These flags start False on every sheet row. A parent added by an extra tab in one
            ' row therefore never causes a new container in the next.
            Dim needNewCP_SELECTIES As Boolean = False
            Dim needNewDOC_REGELS As Boolean = False
            Dim needNewADR_VRIJERUBRIEKEN As Boolean = False
            Dim needNewCP_VRIJERUBRIEKEN As Boolean = False
            ' Tabs are visited in TabPages order, and that order carries state between them. A
            ' naw_cpextra tab sets needNewCP_FUNCTIES, needNewCP_SELECTIES and
            ' needNewCP_VRIJERUBRIEKEN. A naw_besteladrextra tab sets needNewADR_VRIJERUBRIEKEN,
            ' and a naw_documentextra tab sets needNewDOC_REGELS. The next matching child tab reads
            ' its flag and opens a new container under the parent row that was just added. A child
            ' tab placed before its parent tab therefore joins the container of the fixed tabs instead.
            For Each t As TabPage In MainForm.comboboxTabControl.TabPages
                If t.Name.Contains("naw_vrextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' Each naw_vrextra tab builds its own NAW_VRIJERUBRIEK row, pre-linked to the
                    ' container prepared at the top. Every such tab therefore adds at most one
                    ' free field per sheet row.
                    newNAW_VRIJERUBRIEK = MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.NewNAW_VRIJERUBRIEKRow
                    newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_Id = newNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_Id
                    Dim getal, datum, tijd As Boolean
                    getal = False : datum = False : tijd = False
                    Try
                        ' The format for this tab comes from the first checked checkbox, in
                        ' control order, whose name contains GETAL, DATUM or TIJD. A checked box
                        ' with none of these words is passed over. With none checked, the value is
                        ' stored as cleaned.
                        For Each ct As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            If ct.GetType Is GetType(CheckBox) Then
                                If DirectCast(ct, CheckBox).Checked = True Then
                                    If ct.Name.ToString.Contains("GETAL") Then
                                        getal = True
                                        Exit For
                                    ElseIf ct.Name.ToString.Contains("DATUM") Then
                                        datum = True
                                        Exit For
                                    ElseIf ct.Name.ToString.Contains("TIJD") Then
                                        tijd = True
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    Catch InvEx As InvalidCastException
                    End Try
                    'add columns
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then

                                Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                ' Only LabelDropDowns whose name contains NAW_VRIJERUBRIEK take
                                ' part. Unlike the fixed free-field page, each control's own
                                ' mapping and Enabled state are tested.
                                If ctrl.Name.Contains("NAW_VRIJERUBRIEK") Then
                                    If ctrl.ComboSelected <> "" And ctrl.Enabled = True Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                ' The field name is the chosen sheet column name
                                                ' with the control's own name and an underscore
                                                ' removed, so a control named N mapped to column N_X
                                                ' gives the name X. As on the fixed page, several
                                                ' filled controls on one tab overwrite each other.
                                                newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(ctrl.ComboSelected, ctrl.Name & "_", ""), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_NAAM").MaxLength)
                                                If getal Then
                                                    newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                                ElseIf datum Then
                                                    Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                    newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDE = tempdate.ToString("yyyy-MM-dd")
                                                ElseIf tijd Then
                                                    Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                    newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDE = tempdate.ToString("HH:mm")
                                                Else
                                                    newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.Columns("NAW_VRIJERUBRIEK_WAARDE").MaxLength)
                                                End If
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                    'insert row if data is available
                    If isNAW_RECORDVREmpty = True And iscustomnaw_empty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_VRIJERUBRIEKEN").Length = 0 Then
                        newNAW_VRIJERUBRIEKEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                        MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEKEN.AddNAW_VRIJERUBRIEKENRow(newNAW_VRIJERUBRIEKEN)
                        isNAW_RECORDVREmpty = False
                    End If
                    If iscustomnaw_empty = False Then
                        'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEKEN.Rows.Count - 1
                        ' No new-container flag is needed at this level. All free fields of one
                        ' supplier share its single container, which the newest-row lookup finds.
                        If AddedRowcount <> -1 Then newNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_Id = MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEKEN.Rows(AddedRowcount)("NAW_VRIJERUBRIEKEN_Id")
                        MainForm.dskING_CREDITEUREN.NAW_VRIJERUBRIEK.AddNAW_VRIJERUBRIEKRow(newNAW_VRIJERUBRIEK)
                    End If



                ElseIf t.Name.Contains("naw_verzvrextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' No container key is pre-set on this row. It gets one only from the
                    ' needNewADR_VRIJERUBRIEKEN branch or from the newest-container lookup below,
                    ' and if the container table is empty no key is set on it.
                    newADR_VRIJERUBRIEK = MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.NewADR_VRIJERUBRIEKRow
                    Dim getal, datum, tijd As Boolean
                    getal = False : datum = False : tijd = False
                    Try
                        For Each ct As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            If ct.GetType Is GetType(CheckBox) Then
                                If DirectCast(ct, CheckBox).Checked = True Then
                                    If ct.Name.ToString.Contains("GETAL") Then
                                        getal = True
                                        Exit For
                                    ElseIf ct.Name.ToString.Contains("DATUM") Then
                                        datum = True
                                        Exit For
                                    ElseIf ct.Name.ToString.Contains("TIJD") Then
                                        tijd = True
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    Catch InvEx As InvalidCastException
                    End Try
                    'add columns
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                ' Only controls whose name contains ADR_VRIJERUBRIEK take part.
                                ' The name is derived as in the naw_vrextra branch, and the format
                                ' comes from this tab's checked box.
                                If ctrl.Name.Contains("ADR_VRIJERUBRIEK") Then
                                    If ctrl.ComboSelected <> "" And ctrl.Enabled = True Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(ctrl.ComboSelected, ctrl.Name & "_", ""), ctrl.Name, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_NAAM").MaxLength)
                                                If getal Then
                                                    newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                                ElseIf datum Then
                                                    Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                    newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDE = tempdate.ToString("yyyy-MM-dd")
                                                ElseIf tijd Then
                                                    Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                    newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDE = tempdate.ToString("HH:mm")
                                                Else
                                                    newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.Columns("ADR_VRIJERUBRIEK_WAARDE").MaxLength)
                                                End If
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                    'insert row if data is available
                    If isADR_VRIJERUBRIEKEmpty = True And iscustomnaw_empty = False And isNAW_VERZENDADRESEmpty = False Then
                        newADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_Id = newNAW_VERZENDADRES.NAW_VERZENDADRES_Id
                        MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEKEN.AddADR_VRIJERUBRIEKENRow(newADR_VRIJERUBRIEKEN)
                        isADR_VRIJERUBRIEKEmpty = False
                        needNewADR_VRIJERUBRIEKEN = False
                    End If
                    If iscustomnaw_empty = False Then
                        ' This consumes needNewADR_VRIJERUBRIEKEN, set by a preceding naw_besteladrextra
                        ' tab. newNAW_VERZENDADRES then holds that extra address, so the new
                        ' container hangs under it. Clearing the flag lets further free-field tabs
                        ' for the same address share this container.
                        If needNewADR_VRIJERUBRIEKEN Then
                            newADR_VRIJERUBRIEKEN = MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEKEN.NewADR_VRIJERUBRIEKENRow
                            newADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_Id = newNAW_VERZENDADRES.NAW_VERZENDADRES_Id
                            MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEKEN.AddADR_VRIJERUBRIEKENRow(newADR_VRIJERUBRIEKEN)
                            newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_Id = newADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_Id
                            needNewADR_VRIJERUBRIEKEN = False
                        End If
                        'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEKEN.Rows.Count - 1
                        ' If the needNewADR_VRIJERUBRIEKEN branch just ran, this lookup finds that
                        ' same container, so the key set there is written again unchanged.
                        If AddedRowcount <> -1 Then newADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_Id = MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEKEN.Rows(AddedRowcount)("ADR_VRIJERUBRIEKEN_Id")
                        MainForm.dskING_CREDITEUREN.ADR_VRIJERUBRIEK.AddADR_VRIJERUBRIEKRow(newADR_VRIJERUBRIEK)
                    End If

                ElseIf t.Name.Contains("naw_cpvrextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' Each naw_cpvrextra tab makes one contact free field. As with order-address
                    ' free fields, its container key comes only from the branch or the lookup
                    ' below.
                    newCP_VRIJERUBRIEK = MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.NewCP_VRIJERUBRIEKRow
                    Dim getal, datum, tijd As Boolean
                    getal = False : datum = False : tijd = False
                    Try
                        For Each ct As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            If ct.GetType Is GetType(CheckBox) Then
                                If DirectCast(ct, CheckBox).Checked = True Then
                                    If ct.Name.ToString.Contains("GETAL") Then
                                        getal = True
                                        Exit For
                                    ElseIf ct.Name.ToString.Contains("DATUM") Then
                                        datum = True
                                        Exit For
                                    ElseIf ct.Name.ToString.Contains("TIJD") Then
                                        tijd = True
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    Catch InvEx As InvalidCastException
                    End Try
                    'add columns
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                ' Controls must have CP_VRIJERUBRIEK in their name. The field name
                                ' is derived from the chosen column as in the naw_vrextra branch.
                                If ctrl.Name.Contains("CP_VRIJERUBRIEK") Then
                                    If ctrl.ComboSelected <> "" And ctrl.Enabled = True Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                newCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(ctrl.ComboSelected, ctrl.Name & "_", ""), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_NAAM").MaxLength)
                                                If getal Then
                                                    newCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                                ElseIf datum Then
                                                    Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                    newCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDE = tempdate.ToString("yyyy-MM-dd")
                                                ElseIf tijd Then
                                                    Dim tempdate As Date = Date.Parse(CStr(MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                                    newCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDE = tempdate.ToString("HH:mm")
                                                Else
                                                    newCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.Columns("CP_VRIJERUBRIEK_WAARDE").MaxLength)
                                                End If
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try
                    'insert row if data is available
                    If isCP_RECORDVREmpty = True And iscustomnaw_empty = False And isCpEmpty = False Then
                        newCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
                        MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEKEN.AddCP_VRIJERUBRIEKENRow(newCP_VRIJERUBRIEKEN)
                        isCP_RECORDVREmpty = False
                        needNewCP_VRIJERUBRIEKEN = False
                    End If
                    If iscustomnaw_empty = False Then
                        ' This consumes needNewCP_VRIJERUBRIEKEN, set by a preceding naw_cpextra tab.
                        ' It opens a CP_VRIJERUBRIEKEN container under the newest contact person, then
                        ' clears the flag so later free-field tabs for that person reuse it.
                        If needNewCP_VRIJERUBRIEKEN Then
                            newCP_VRIJERUBRIEKEN = MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEKEN.NewCP_VRIJERUBRIEKENRow
                            newCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
                            MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEKEN.AddCP_VRIJERUBRIEKENRow(newCP_VRIJERUBRIEKEN)
                            newCP_VRIJERUBRIEK.CP_VRIJERUBRIEKEN_Id = newCP_VRIJERUBRIEKEN.CP_VRIJERUBRIEKEN_Id
                            needNewCP_VRIJERUBRIEKEN = False
                        End If
                        'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEKEN.Rows.Count - 1
                        If AddedRowcount <> -1 Then newCP_VRIJERUBRIEK.CP_VRIJERUBRIEKEN_Id = MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEKEN.Rows(AddedRowcount)("CP_VRIJERUBRIEKEN_Id")
                        MainForm.dskING_CREDITEUREN.CP_VRIJERUBRIEK.AddCP_VRIJERUBRIEKRow(newCP_VRIJERUBRIEK)
                    End If

                ElseIf t.Name.Contains("naw_cpextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' Each naw_cpextra tab adds a separate contact person, pre-linked to the
                    ' container prepared at the top of the pass. Replacing newNAW_CONTACTPERSOON
                    ' here makes every later contact branch in this pass link to this new contact.
                    newNAW_CONTACTPERSOON = MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSOON.NewNAW_CONTACTPERSOONRow
                    newNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_Id = newNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_Id
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            ' Any exception for one control is swallowed here and only that
                            ' control is skipped, for example when the derived column name is not
                            ' in the table. An InvalidCastException from the value itself is
                            ' caught one level deeper and still goes to displayDutcherror.
                            Try
                                If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                    If ctrl.ComboSelected <> "" Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                ' The column is the control name with the tab's
                                                ' suffix removed, the suffix being the tab name
                                                ' without naw_cpextra. For a tab naw_cpextra2, a
                                                ' control named FIELD2 fills column FIELD. Replace
                                                ' removes every occurrence of the suffix, and
                                                ' cleanUpData still receives the unstripped name. A
                                                ' tab named exactly naw_cpextra has an empty suffix,
                                                ' String.Replace throws on that, and the tab copies
                                                ' nothing.
                                                newNAW_CONTACTPERSOON(ctrl.Name.Replace(t.Name.Replace("naw_cpextra", ""), "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSOON.Columns(ctrl.Name.Replace(t.Name.Replace("naw_cpextra", ""), "")).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSOON.Columns(ctrl.Name.Replace(t.Name.Replace("naw_cpextra", ""), "")).MaxLength)
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    'voeg de bovenliggende rij alleen toe als die nog niet is toegevoegd
                    If isCpEmpty = True And iscustomnaw_empty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_CONTACTPERSONEN").Length = 0 Then
                        newNAW_CONTACTPERSONEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                        MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSONEN.AddNAW_CONTACTPERSONENRow(newNAW_CONTACTPERSONEN)
                        isCpEmpty = False
                    End If
                    If iscustomnaw_empty = False Then
                        'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSONEN.Rows.Count - 1
                        ' The extra contact joins the newest NAW_CONTACTPERSONEN container. That
                        ' is the supplier's single container, whether this branch has just added
                        ' it or an earlier row did.
                        If AddedRowcount <> -1 Then newNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_Id = MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSONEN.Rows(AddedRowcount)("NAW_CONTACTPERSONEN_Id")
                        MainForm.dskING_CREDITEUREN.NAW_CONTACTPERSOON.AddNAW_CONTACTPERSOONRow(newNAW_CONTACTPERSOON)
                        ' With tabs ordered naw_cpextra1, naw_cpfunctieextra1, naw_cpextra2,
                        ' naw_cpfunctieextra2 and all filled, each function tab ends up with a
                        ' CP_FUNCTIES container for the contact just before it. The first may
                        ' reuse the pre-made container; the second opens a new one through this
                        ' flag.
                        needNewCP_FUNCTIES = True
                        needNewCP_SELECTIES = True
                        needNewCP_VRIJERUBRIEKEN = True
                    End If
                ElseIf t.Name.Contains("naw_cpfunctieextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' A fresh function row for each tab, with no container key yet. The branch
                    ' below or the newest CP_FUNCTIES lookup supplies it.
                    newCP_FUNCTIE = MainForm.dskING_CREDITEUREN.CP_FUNCTIE.NewCP_FUNCTIERow
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                    If ctrl.ComboSelected <> "" Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                ' The column is the control name minus the tab
                                                ' suffix, which is found by removing
                                                ' naw_cpfunctieextra from the tab name. As on the
                                                ' contact tab, an empty suffix makes the copy fail
                                                ' silently.
                                                newCP_FUNCTIE(ctrl.Name.Replace(t.Name.Replace("naw_cpfunctieextra", ""), "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_FUNCTIE.Columns(ctrl.Name.Replace(t.Name.Replace("naw_cpfunctieextra", ""), "")).DataType.ToString, MainForm.dskING_CREDITEUREN.CP_FUNCTIE.Columns(ctrl.Name.Replace(t.Name.Replace("naw_cpfunctieextra", ""), "")).MaxLength)
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    'voeg de bovenliggende rij alleen toe als die nog niet is toegevoegd
                    If isCP_FUNCTIEEmpty = True And iscustomnaw_empty = False And isCpEmpty = False Then
                        newCP_FUNCTIES.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
                        MainForm.dskING_CREDITEUREN.CP_FUNCTIES.AddCP_FUNCTIESRow(newCP_FUNCTIES)
                        isCP_FUNCTIEEmpty = False
                        needNewCP_FUNCTIES = False
                    End If
                    If iscustomnaw_empty = False Then
                        ' This consumes needNewCP_FUNCTIES, set by a preceding naw_cpextra tab. A new
                        ' CP_FUNCTIES container is linked to the newest contact person. The flag
                        ' is then cleared so further function tabs for that person share it.
                        If needNewCP_FUNCTIES Then
                            newCP_FUNCTIES = MainForm.dskING_CREDITEUREN.CP_FUNCTIES.NewCP_FUNCTIESRow
                            newCP_FUNCTIES.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
                            MainForm.dskING_CREDITEUREN.CP_FUNCTIES.AddCP_FUNCTIESRow(newCP_FUNCTIES)
                            newCP_FUNCTIE.CP_FUNCTIES_Id = newCP_FUNCTIES.CP_FUNCTIES_Id
                            needNewCP_FUNCTIES = False
                        End If
                        'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.CP_FUNCTIES.Rows.Count - 1
                        If AddedRowcount <> -1 Then newCP_FUNCTIE.CP_FUNCTIES_Id = MainForm.dskING_CREDITEUREN.CP_FUNCTIES.Rows(AddedRowcount)("CP_FUNCTIES_Id")
                        MainForm.dskING_CREDITEUREN.CP_FUNCTIE.AddCP_FUNCTIERow(newCP_FUNCTIE)
                    End If
                ElseIf t.Name.Contains("naw_cpselectieextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' A fresh selection-code row for each tab, filled like the function branch
                    ' with naw_cpselectieextra as the marker removed from the tab name.
                    newCP_SELECTIE = MainForm.dskING_CREDITEUREN.CP_SELECTIE.NewCP_SELECTIERow
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                    If ctrl.ComboSelected <> "" Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                newCP_SELECTIE(ctrl.Name.Replace(t.Name.Replace("naw_cpselectieextra", ""), "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.CP_SELECTIE.Columns(ctrl.Name.Replace(t.Name.Replace("naw_cpselectieextra", ""), "")).DataType.ToString, MainForm.dskING_CREDITEUREN.CP_SELECTIE.Columns(ctrl.Name.Replace(t.Name.Replace("naw_cpselectieextra", ""), "")).MaxLength)
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    'voeg de bovenliggende rij alleen toe als die nog niet is toegevoegd
                    If isCP_RECORDEmpty = True And iscustomnaw_empty = False And isCpEmpty = False Then
                        newCP_SELECTIES.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
                        MainForm.dskING_CREDITEUREN.CP_SELECTIES.AddCP_SELECTIESRow(newCP_SELECTIES)
                        isCP_RECORDEmpty = False
                        needNewCP_SELECTIES = False
                    End If
                    If iscustomnaw_empty = False Then
                        ' This consumes needNewCP_SELECTIES in the same way. It opens a CP_SELECTIES
                        ' container for the newest contact person. No delete marker is read for
                        ' selection codes on extra tabs.
                        If needNewCP_SELECTIES Then
                            newCP_SELECTIES = MainForm.dskING_CREDITEUREN.CP_SELECTIES.NewCP_SELECTIESRow
                            newCP_SELECTIES.NAW_CONTACTPERSOON_Id = newNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id
                            MainForm.dskING_CREDITEUREN.CP_SELECTIES.AddCP_SELECTIESRow(newCP_SELECTIES)
                            newCP_SELECTIE.CP_SELECTIES_Id = newCP_SELECTIES.CP_SELECTIES_Id
                            needNewCP_SELECTIES = False
                        End If
                        'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.CP_SELECTIES.Rows.Count - 1
                        If AddedRowcount <> -1 Then newCP_SELECTIE.CP_SELECTIES_Id = MainForm.dskING_CREDITEUREN.CP_SELECTIES.Rows(AddedRowcount)("CP_SELECTIES_Id")
                        MainForm.dskING_CREDITEUREN.CP_SELECTIE.AddCP_SELECTIERow(newCP_SELECTIE)
                    End If
                ElseIf t.Name.Contains("naw_besteladrextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' Each naw_besteladrextra tab adds a separate order address. After this line
                    ' newNAW_VERZENDADRES refers to it, and the later order-address free-field
                    ' branches link their containers to it.
                    newNAW_VERZENDADRES = MainForm.dskING_CREDITEUREN.NAW_VERZENDADRES.NewNAW_VERZENDADRESRow
                    newNAW_VERZENDADRES.NAW_VERZENDADRESSEN_Id = newNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_Id
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                    If ctrl.ComboSelected <> "" Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                ' Both the BEST_ prefix and the tab suffix are
                                                ' removed to find the NAW_VERZENDADRES column, while
                                                ' cleanUpData receives the name with only the prefix
                                                ' removed. With tab naw_besteladrextra1, a control
                                                ' BEST_X1 fills column X.
                                                newNAW_VERZENDADRES(Replace(ctrl.Name, "BEST_", "").Replace(t.Name.Replace("naw_besteladrextra", ""), "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), Replace(ctrl.Name, "BEST_", ""), MainForm.dskING_CREDITEUREN.NAW_VERZENDADRES.Columns(Replace(ctrl.Name, "BEST_", "").Replace(t.Name.Replace("naw_besteladrextra", ""), "")).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_VERZENDADRES.Columns(Replace(ctrl.Name, "BEST_", "").Replace(t.Name.Replace("naw_besteladrextra", ""), "")).MaxLength)
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    'voeg de bovenliggende rij alleen toe als die nog niet is toegevoegd
                    If isNAW_VERZENDADRESEmpty = True And iscustomnaw_empty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_VERZENDADRESSEN").Length = 0 Then
                        newNAW_VERZENDADRESSEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                        MainForm.dskING_CREDITEUREN.NAW_VERZENDADRESSEN.AddNAW_VERZENDADRESSENRow(newNAW_VERZENDADRESSEN)
                        isNAW_VERZENDADRESEmpty = False
                    End If
                    If iscustomnaw_empty = False Then
                        'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_VERZENDADRESSEN.Rows.Count - 1
                        If AddedRowcount <> -1 Then newNAW_VERZENDADRES.NAW_VERZENDADRESSEN_Id = MainForm.dskING_CREDITEUREN.NAW_VERZENDADRESSEN.Rows(AddedRowcount)("NAW_VERZENDADRESSEN_Id")
                        MainForm.dskING_CREDITEUREN.NAW_VERZENDADRES.AddNAW_VERZENDADRESRow(newNAW_VERZENDADRES)
                        ' needNewADR_VRIJERUBRIEKEN makes the next naw_verzvrextra tab open a
                        ' free-field container for this extra address, instead of adding its field
                        ' to the previous address's container.
                        needNewADR_VRIJERUBRIEKEN = True
                    End If
                ElseIf t.Name.Contains("naw_selectieextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' A new supplier selection code for each tab, pre-linked to the prepared
                    ' container. As on the fixed page, the codes of one supplier all end up in its
                    ' single container.
                    newNAW_SELECTIE = MainForm.dskING_CREDITEUREN.NAW_SELECTIE.NewNAW_SELECTIERow
                    newNAW_SELECTIE.NAW_SELECTIES_Id = newNAW_SELECTIES.NAW_SELECTIES_Id
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                    If ctrl.ComboSelected <> "" Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                newNAW_SELECTIE(ctrl.Name.Replace(t.Name.Replace("naw_selectieextra", ""), "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_SELECTIE.Columns(ctrl.Name.Replace(t.Name.Replace("naw_selectieextra", ""), "")).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_SELECTIE.Columns(ctrl.Name.Replace(t.Name.Replace("naw_selectieextra", ""), "")).MaxLength)
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    'voeg de bovenliggende rij alleen toe als die nog niet is toegevoegd
                    If isNAW_SELECTIEEmpty = True And iscustomnaw_empty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_SELECTIES").Length = 0 Then
                        newNAW_SELECTIES.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                        MainForm.dskING_CREDITEUREN.NAW_SELECTIES.AddNAW_SELECTIESRow(newNAW_SELECTIES)
                        isNAW_SELECTIEEmpty = False
                    End If
                    If iscustomnaw_empty = False Then
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_SELECTIES.Rows.Count - 1
                        If AddedRowcount <> -1 Then newNAW_SELECTIE.NAW_SELECTIES_Id = MainForm.dskING_CREDITEUREN.NAW_SELECTIES.Rows(AddedRowcount)("NAW_SELECTIES_Id")
                        MainForm.dskING_CREDITEUREN.NAW_SELECTIE.AddNAW_SELECTIERow(newNAW_SELECTIE)
                    End If
                ElseIf t.Name.Contains("naw_bankextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' A new bank account for each naw_bankextra tab, pre-linked to the prepared
                    ' container. With tab naw_bankextra3, a control named FIELD3 fills column
                    ' FIELD.
                    newNAW_BANKREKENING = MainForm.dskING_CREDITEUREN.NAW_BANKREKENING.NewNAW_BANKREKENINGRow
                    newNAW_BANKREKENING.NAW_BANKREKENINGEN_Id = newNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_Id
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                    If ctrl.ComboSelected <> "" Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                newNAW_BANKREKENING(ctrl.Name.Replace(t.Name.Replace("naw_bankextra", ""), "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_BANKREKENING.Columns(ctrl.Name.Replace(t.Name.Replace("naw_bankextra", ""), "")).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_BANKREKENING.Columns(ctrl.Name.Replace(t.Name.Replace("naw_bankextra", ""), "")).MaxLength)
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    'voeg de bovenliggende rij alleen toe als die nog niet is toegevoegd
                    If isNAW_BANKREKENINGEmpty = True And iscustomnaw_empty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_BANKREKENINGEN").Length = 0 Then
                        newNAW_BANKREKENINGEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                        MainForm.dskING_CREDITEUREN.NAW_BANKREKENINGEN.AddNAW_BANKREKENINGENRow(newNAW_BANKREKENINGEN)
                        isNAW_BANKREKENINGEmpty = False
                    End If
                    If iscustomnaw_empty = False Then
                        ' Extra accounts join the newest container, which is the supplier's own,
                        ' because containers at this level are only added for the last supplier
                        ' added.
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_BANKREKENINGEN.Rows.Count - 1
                        If AddedRowcount <> -1 Then newNAW_BANKREKENING.NAW_BANKREKENINGEN_Id = MainForm.dskING_CREDITEUREN.NAW_BANKREKENINGEN.Rows(AddedRowcount)("NAW_BANKREKENINGEN_Id")
                        MainForm.dskING_CREDITEUREN.NAW_BANKREKENING.AddNAW_BANKREKENINGRow(newNAW_BANKREKENING)
                    End If
                ElseIf t.Name.Contains("naw_documentextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' A new document setting for each naw_documentextra tab. Replacing
                    ' newNAW_DOCUMENT_INSTELLING makes a later document-lines branch hang its
                    ' container under this setting.
                    newNAW_DOCUMENT_INSTELLING = MainForm.dskING_CREDITEUREN.NAW_DOCUMENT_INSTELLING.NewNAW_DOCUMENT_INSTELLINGRow
                    newNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_Id = newNAW_DOCUMENTEN.NAW_DOCUMENTEN_Id
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                    If ctrl.ComboSelected <> "" Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                newNAW_DOCUMENT_INSTELLING(ctrl.Name.Replace(t.Name.Replace("naw_documentextra", ""), "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_DOCUMENT_INSTELLING.Columns(ctrl.Name.Replace(t.Name.Replace("naw_documentextra", ""), "")).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_DOCUMENT_INSTELLING.Columns(ctrl.Name.Replace(t.Name.Replace("naw_documentextra", ""), "")).MaxLength)
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    'voeg de bovenliggende rij alleen toe als die nog niet is toegevoegd
                    If isNAW_DOCUMENT_INSTELLINGEmpty = True And iscustomnaw_empty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_DOCUMENTEN").Length = 0 Then
                        newNAW_DOCUMENTEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                        MainForm.dskING_CREDITEUREN.NAW_DOCUMENTEN.AddNAW_DOCUMENTENRow(newNAW_DOCUMENTEN)
                        isNAW_DOCUMENT_INSTELLINGEmpty = False
                    End If
                    If iscustomnaw_empty = False Then
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_DOCUMENTEN.Rows.Count - 1
                        If AddedRowcount <> -1 Then newNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_Id = MainForm.dskING_CREDITEUREN.NAW_DOCUMENTEN.Rows(AddedRowcount)("NAW_DOCUMENTEN_Id")
                        MainForm.dskING_CREDITEUREN.NAW_DOCUMENT_INSTELLING.AddNAW_DOCUMENT_INSTELLINGRow(newNAW_DOCUMENT_INSTELLING)
                        ' needNewDOC_REGELS asks the next naw_documentregelsextra tab to open a
                        ' DOC_REGELS container under this new setting.
                        needNewDOC_REGELS = True
                    End If
                ElseIf t.Name.Contains("naw_documentregelsextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' Each naw_documentregelsextra tab replaces newDOC_REGEL with a fresh row. Its
                    ' container key comes from the branches or the lookup below.
                    newDOC_REGEL = MainForm.dskING_CREDITEUREN.DOC_REGEL.NewDOC_REGELRow
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                    If ctrl.ComboSelected <> "" Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                newDOC_REGEL(ctrl.Name.Replace(t.Name.Replace("naw_documentregelsextra", ""), "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.DOC_REGEL.Columns(ctrl.Name.Replace(t.Name.Replace("naw_documentregelsextra", ""), "")).DataType.ToString, MainForm.dskING_CREDITEUREN.DOC_REGEL.Columns(ctrl.Name.Replace(t.Name.Replace("naw_documentregelsextra", ""), "")).MaxLength)
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    'voeg de bovenliggende rij alleen toe als die nog niet is toegevoegd
                    If isDOC_REGELSEmpty = True And iscustomnaw_empty = False And isNAW_DOCUMENT_INSTELLINGEmpty = False Then
                        newDOC_REGELS.NAW_DOCUMENT_INSTELLING_Id = newNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_Id
                        MainForm.dskING_CREDITEUREN.DOC_REGELS.AddDOC_REGELSRow(newDOC_REGELS)
                        isDOC_REGELSEmpty = False
                        needNewDOC_REGELS = False
                    End If
                    If iscustomnaw_empty = False Then
                        ' This consumes needNewDOC_REGELS, set by a preceding naw_documentextra tab.
                        ' A new DOC_REGELS1 container goes under the newest document setting, and
                        ' the lookup below then links this line to it.
                        If needNewDOC_REGELS Then
                            newDOC_REGELS1 = MainForm.dskING_CREDITEUREN.DOC_REGELS.NewDOC_REGELSRow
                            newDOC_REGELS1.NAW_DOCUMENT_INSTELLING_Id = newNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_Id
                            MainForm.dskING_CREDITEUREN.DOC_REGELS.AddDOC_REGELSRow(newDOC_REGELS1)
                            newDOC_REGEL.DOC_REGELS_Id = newDOC_REGELS.DOC_REGELS_Id
                            needNewDOC_REGELS = False
                        End If
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.DOC_REGELS.Rows.Count - 1
                        If AddedRowcount <> -1 Then newDOC_REGEL.DOC_REGELS_Id = MainForm.dskING_CREDITEUREN.DOC_REGELS.Rows(AddedRowcount)("DOC_REGELS_Id")
                        MainForm.dskING_CREDITEUREN.DOC_REGEL.AddDOC_REGELRow(newDOC_REGEL)
                    End If

                ElseIf t.Name.Contains("naw_afleverextra") Then
                    Dim iscustomnaw_empty As Boolean = True
                    ' A new delivery day for each naw_afleverextra tab, pre-linked to the prepared
                    ' container, with the column found by removing the tab suffix from the control
                    ' name.
                    newNAW_AFLEVERDAG = MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAG.NewNAW_AFLEVERDAGRow
                    newNAW_AFLEVERDAG.NAW_AFLEVERDAGEN_Id = newNAW_AFLEVERDAGEN.NAW_AFLEVERDAGEN_Id
                    Try
                        For Each ctrl1 As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If ctrl1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim ctrl = CType(ctrl1, LabelDropDown.LabelDropDown)
                                    If ctrl.ComboSelected <> "" Then
                                        If currentRij(ctrl.ComboSelected) IsNot DBNull.Value And currentRij(ctrl.ComboSelected).ToString <> "" Then
                                            Try
                                                newNAW_AFLEVERDAG(ctrl.Name.Replace(t.Name.Replace("naw_afleverextra", ""), "")) = MainForm.cleanUpData(currentRij(ctrl.ComboSelected), ctrl.Name, MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAG.Columns(ctrl.Name.Replace(t.Name.Replace("naw_afleverextra", ""), "")).DataType.ToString, MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAG.Columns(ctrl.Name.Replace(t.Name.Replace("naw_afleverextra", ""), "")).MaxLength)
                                                iscustomnaw_empty = False
                                            Catch InvEx As InvalidCastException
                                                If MainForm.displayDutcherror(rijnummer, InvEx.Message.ToString, ctrl.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch InvEx As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(rijnummer, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    'voeg de bovenliggende rij alleen toe als die nog niet is toegevoegd
                    If isAFLEVERDAGENEmpty = True And iscustomnaw_empty = False And newCrediteur.RowState <> DataRowState.Detached AndAlso newCrediteur.GetChildRows("CREDITEUR_NAW_AFLEVERDAGEN").Length = 0 Then
                        newNAW_AFLEVERDAGEN.CREDITEUR_Id = newCrediteur.CREDITEUR_Id
                        MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAGEN.AddNAW_AFLEVERDAGENRow(newNAW_AFLEVERDAGEN)
                        isAFLEVERDAGENEmpty = False
                    End If
                    If iscustomnaw_empty = False Then
                        'maak marker voor het toeveogen van rijen in andere tabellen met verwijzing naar nieuwe primarykey van de geimporteerde rij
                        Dim AddedRowcount As Integer = MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAGEN.Rows.Count - 1
                        If AddedRowcount <> -1 Then newNAW_AFLEVERDAG.NAW_AFLEVERDAGEN_Id = MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAGEN.Rows(AddedRowcount)("NAW_AFLEVERDAGEN_Id")
                        MainForm.dskING_CREDITEUREN.NAW_AFLEVERDAG.AddNAW_AFLEVERDAGRow(newNAW_AFLEVERDAG)
                    End If
                End If
            Next
            ' ProgressBar.Value must stay between the bar's Minimum and Maximum, or the setter
            ' throws ArgumentOutOfRangeException. Refresh repaints the bar immediately rather than
            ' waiting for a later paint.
            MainForm.ProgressBar1.Value = rijnummer
            MainForm.ProgressBar1.Refresh()
            ' The counter advances only after the whole row, extra tabs included, has been
            ' handled, so every error raised for one sheet row reports the same number.
            rijnummer += 1
        Next
    End Sub
End Class
