' The members of KING_RELATIES that none of its first-commit pieces holds, written in the style of the
' generated pieces beside them (without their attribute lines): only what those pieces and the
' match sub use. Columns of tables without an InitClass piece come from their callers and Row pieces.
Partial Public Class KING_RELATIES
    ''' <summary>
    ''' Builds the schema in three passes. First each typed table is created and added to Tables.
    ''' Then each parent-child link is enforced by a ForeignKeyConstraint placed on the child table.
    ''' Last, the matching DataRelations are added. The passes cannot be reordered: a constraint or
    ''' relation may only join columns of tables that already belong to this DataSet. A foreign key
    ''' also needs a unique parent key. RELATIES, RELATIE, NAW_CONTACTPERSONEN, NAW_BANKREKENINGEN
    ''' and DOC_REGELS get one from the primary-key UniqueConstraint their InitClass adds. In all,
    ''' 27 tables, 26 constraints and 26 relations are set up.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written as XML or its schema
        ' is produced. The empty Prefix puts no namespace prefix on that element.
        Me.DataSetName = "KING_RELATIES"
        Me.Prefix = ""
        ' With EnforceConstraints on, the unique keys and the foreign keys added below are checked
        ' as rows are added or changed. Setting it to false lets rows arrive in any order, for
        ' example children before parents. Setting it back to true rechecks everything and throws
        ' if any child key has no parent.
        Me.EnforceConstraints = true
        ' IncludeSchema makes a serialized copy of this set carry the full table, column and
        ' relation schema. A deserialized instance can then rebuild its structure from the stream
        ' instead of from this method.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table goes into a field as well as into Tables. The constraints and relations below
        ' need its typed column properties, such as RELATIES_IdColumn. Those properties are
        ' already filled because each table constructor runs its own InitClass before returning.
        Me.tableRELATIES = New RELATIESDataTable()
        MyBase.Tables.Add(Me.tableRELATIES)
        ' Tables are added parent before child throughout, so by the time the constraint pass
        ' starts, every table either side of a link is present.
        Me.tableRELATIE = New RELATIEDataTable()
        MyBase.Tables.Add(Me.tableRELATIE)
        Me.tableNAW_VESTIGINGADRES = New NAW_VESTIGINGADRESDataTable()
        MyBase.Tables.Add(Me.tableNAW_VESTIGINGADRES)
        Me.tableNAW_CORRESPONDENTIEADRES = New NAW_CORRESPONDENTIEADRESDataTable()
        MyBase.Tables.Add(Me.tableNAW_CORRESPONDENTIEADRES)
        Me.tableNAW_CONTACTPERSONEN = New NAW_CONTACTPERSONENDataTable()
        MyBase.Tables.Add(Me.tableNAW_CONTACTPERSONEN)
        ' NAW_CONTACTPERSONEN and NAW_CONTACTPERSOON form a pair: the plural table holds only its
        ' own key and the RELATIE link, and each singular row points back to one plural row.
        Me.tableNAW_CONTACTPERSOON = New NAW_CONTACTPERSOONDataTable()
        MyBase.Tables.Add(Me.tableNAW_CONTACTPERSOON)
        Me.tableCP_FUNCTIES = New CP_FUNCTIESDataTable()
        MyBase.Tables.Add(Me.tableCP_FUNCTIES)
        Me.tableCP_FUNCTIE = New CP_FUNCTIEDataTable()
        MyBase.Tables.Add(Me.tableCP_FUNCTIE)
        Me.tableCP_SELECTIES = New CP_SELECTIESDataTable()
        MyBase.Tables.Add(Me.tableCP_SELECTIES)
        Me.tableCP_SELECTIE = New CP_SELECTIEDataTable()
        MyBase.Tables.Add(Me.tableCP_SELECTIE)
        Me.tableCP_VRIJERUBRIEKEN = New CP_VRIJERUBRIEKENDataTable()
        MyBase.Tables.Add(Me.tableCP_VRIJERUBRIEKEN)
        Me.tableCP_VRIJERUBRIEK = New CP_VRIJERUBRIEKDataTable()
        MyBase.Tables.Add(Me.tableCP_VRIJERUBRIEK)
        Me.tableNAW_VERZENDADRESSEN = New NAW_VERZENDADRESSENDataTable()
        MyBase.Tables.Add(Me.tableNAW_VERZENDADRESSEN)
        Me.tableNAW_VERZENDADRES = New NAW_VERZENDADRESDataTable()
        MyBase.Tables.Add(Me.tableNAW_VERZENDADRES)
        Me.tableADR_VRIJERUBRIEKEN = New ADR_VRIJERUBRIEKENDataTable()
        MyBase.Tables.Add(Me.tableADR_VRIJERUBRIEKEN)
        Me.tableADR_VRIJERUBRIEK = New ADR_VRIJERUBRIEKDataTable()
        MyBase.Tables.Add(Me.tableADR_VRIJERUBRIEK)
        Me.tableNAW_SELECTIES = New NAW_SELECTIESDataTable()
        MyBase.Tables.Add(Me.tableNAW_SELECTIES)
        Me.tableNAW_SELECTIE = New NAW_SELECTIEDataTable()
        MyBase.Tables.Add(Me.tableNAW_SELECTIE)
        Me.tableNAW_BANKREKENINGEN = New NAW_BANKREKENINGENDataTable()
        MyBase.Tables.Add(Me.tableNAW_BANKREKENINGEN)
        Me.tableNAW_BANKREKENING = New NAW_BANKREKENINGDataTable()
        MyBase.Tables.Add(Me.tableNAW_BANKREKENING)
        Me.tableNAW_DOCUMENTEN = New NAW_DOCUMENTENDataTable()
        MyBase.Tables.Add(Me.tableNAW_DOCUMENTEN)
        Me.tableNAW_DOCUMENT = New NAW_DOCUMENTDataTable()
        MyBase.Tables.Add(Me.tableNAW_DOCUMENT)
        Me.tableNAW_DOCUMENT_INSTELLING = New NAW_DOCUMENT_INSTELLINGDataTable()
        MyBase.Tables.Add(Me.tableNAW_DOCUMENT_INSTELLING)
        ' DOC_REGELS and DOC_REGEL are the deepest branch: RELATIES, RELATIE, NAW_DOCUMENTEN,
        ' NAW_DOCUMENT_INSTELLING, DOC_REGELS, DOC_REGEL, six tables from root to leaf.
        Me.tableDOC_REGELS = New DOC_REGELSDataTable()
        MyBase.Tables.Add(Me.tableDOC_REGELS)
        Me.tableDOC_REGEL = New DOC_REGELDataTable()
        MyBase.Tables.Add(Me.tableDOC_REGEL)
        Me.tableNAW_VRIJERUBRIEKEN = New NAW_VRIJERUBRIEKENDataTable()
        MyBase.Tables.Add(Me.tableNAW_VRIJERUBRIEKEN)
        Me.tableNAW_VRIJERUBRIEK = New NAW_VRIJERUBRIEKDataTable()
        MyBase.Tables.Add(Me.tableNAW_VRIJERUBRIEK)
        ' A single variable is reused for all 26 constraints. Each constraint is added to the
        ' child table's Constraints, the table whose column is the second array, and its rules are
        ' set only after the add. The rules are consulted when rows change, not when the
        ' constraint is added, so setting them afterwards takes full effect.
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' Parent column RELATIES.RELATIES_Id, child column RELATIE.RELATIES_Id.
        ' RELATIE.RELATIES_Id allows DBNull, and a foreign key does not check a null child value.
        ' So a RELATIE row may be added with no RELATIES parent, and only a non-null value must
        ' match an existing RELATIES_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("RELATIES_RELATIE", New Global.System.Data.DataColumn() {Me.tableRELATIES.RELATIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIES_IdColumn})
        Me.tableRELATIE.Constraints.Add(fkc)
        ' AcceptRejectRule.None means AcceptChanges or RejectChanges on a parent row does not
        ' spread to its child rows. Each child row keeps its own RowState until it is accepted or
        ' rejected itself, or until the whole table or set is.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        ' Cascade delete removes every RELATIE row whose RELATIES_Id equals the deleted parent's
        ' key. Because all 26 constraints cascade, one deleted RELATIES row empties its whole
        ' subtree. For example, the chain RELATIE, NAW_CONTACTPERSONEN, NAW_CONTACTPERSOON,
        ' CP_FUNCTIES, CP_FUNCTIE is cleared level by level.
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        ' Cascade update keeps links intact when a key changes. If a RELATIES row's RELATIES_Id
        ' goes from 0 to 7, every RELATIE row holding 0 in RELATIES_Id is rewritten to 7, and the
        ' rows below RELATIE are unaffected because their links use RELATIE_Id.
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' RELATIE is the hub of the tree. Eight constraints start from RELATIE.RELATIE_Id:
        ' NAW_VESTIGINGADRES, NAW_CORRESPONDENTIEADRES, NAW_CONTACTPERSONEN, NAW_VERZENDADRESSEN,
        ' NAW_SELECTIES, NAW_BANKREKENINGEN, NAW_DOCUMENTEN and NAW_VRIJERUBRIEKEN. Deleting one
        ' RELATIE row therefore clears all eight branches.
        fkc = New Global.System.Data.ForeignKeyConstraint("RELATIE_NAW_VESTIGINGADRES", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VESTIGINGADRES.RELATIE_IdColumn})
        Me.tableNAW_VESTIGINGADRES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RELATIE_NAW_CORRESPONDENTIEADRES", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CORRESPONDENTIEADRES.RELATIE_IdColumn})
        Me.tableNAW_CORRESPONDENTIEADRES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RELATIE_NAW_CONTACTPERSONEN", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSONEN.RELATIE_IdColumn})
        Me.tableNAW_CONTACTPERSONEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' NAW_CONTACTPERSOON rows hang from one NAW_CONTACTPERSONEN row each, linked by
        ' NAW_CONTACTPERSONEN_Id, one level deeper than the RELATIE link above.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_IdColumn})
        Me.tableNAW_CONTACTPERSOON.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' NAW_CONTACTPERSOON is itself a parent of three tables, each keyed on
        ' NAW_CONTACTPERSOON_Id: CP_FUNCTIES here, CP_SELECTIES and CP_VRIJERUBRIEKEN further on.
        ' Deleting one contact row removes all three groups along with their CP_FUNCTIE,
        ' CP_SELECTIE and CP_VRIJERUBRIEK rows.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_CONTACTPERSOON_CP_FUNCTIES", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_FUNCTIES.NAW_CONTACTPERSOON_IdColumn})
        Me.tableCP_FUNCTIES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The same plural-to-singular step as NAW_CONTACTPERSONEN to NAW_CONTACTPERSOON recurs
        ' below every group table: CP_FUNCTIES to CP_FUNCTIE, CP_SELECTIES to CP_SELECTIE, and so
        ' on.
        fkc = New Global.System.Data.ForeignKeyConstraint("CP_FUNCTIES_CP_FUNCTIE", New Global.System.Data.DataColumn() {Me.tableCP_FUNCTIES.CP_FUNCTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_FUNCTIE.CP_FUNCTIES_IdColumn})
        Me.tableCP_FUNCTIE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_CONTACTPERSOON_CP_SELECTIES", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_SELECTIES.NAW_CONTACTPERSOON_IdColumn})
        Me.tableCP_SELECTIES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CP_SELECTIES_CP_SELECTIE", New Global.System.Data.DataColumn() {Me.tableCP_SELECTIES.CP_SELECTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_SELECTIE.CP_SELECTIES_IdColumn})
        Me.tableCP_SELECTIE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_IdColumn})
        Me.tableCP_VRIJERUBRIEKEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableCP_VRIJERUBRIEKEN.CP_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEKEN_IdColumn})
        Me.tableCP_VRIJERUBRIEK.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The NAW_VERZENDADRESSEN branch is four levels deep below RELATIE: NAW_VERZENDADRESSEN,
        ' NAW_VERZENDADRES, ADR_VRIJERUBRIEKEN, ADR_VRIJERUBRIEK.
        fkc = New Global.System.Data.ForeignKeyConstraint("RELATIE_NAW_VERZENDADRESSEN", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.RELATIE_IdColumn})
        Me.tableNAW_VERZENDADRESSEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_VERZENDADRESSEN_NAW_VERZENDADRES", New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRES.NAW_VERZENDADRESSEN_IdColumn})
        Me.tableNAW_VERZENDADRES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' ADR_VRIJERUBRIEKEN is the only group hung from an item table rather than from RELATIE or
        ' NAW_CONTACTPERSOON. Its parent key is NAW_VERZENDADRES.NAW_VERZENDADRES_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_VERZENDADRES_ADR_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRES.NAW_VERZENDADRES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_IdColumn})
        Me.tableADR_VRIJERUBRIEKEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_IdColumn})
        Me.tableADR_VRIJERUBRIEK.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RELATIE_NAW_SELECTIES", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.RELATIE_IdColumn})
        Me.tableNAW_SELECTIES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_SELECTIES_NAW_SELECTIE", New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIE.NAW_SELECTIES_IdColumn})
        Me.tableNAW_SELECTIE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RELATIE_NAW_BANKREKENINGEN", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.RELATIE_IdColumn})
        Me.tableNAW_BANKREKENINGEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_BANKREKENINGEN_NAW_BANKREKENING", New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn})
        Me.tableNAW_BANKREKENING.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' NAW_DOCUMENTEN is the one group table with two child tables: NAW_DOCUMENT here and
        ' NAW_DOCUMENT_INSTELLING next. Both are keyed on NAW_DOCUMENTEN_Id, so deleting one
        ' NAW_DOCUMENTEN row cascades into both.
        fkc = New Global.System.Data.ForeignKeyConstraint("RELATIE_NAW_DOCUMENTEN", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.RELATIE_IdColumn})
        Me.tableNAW_DOCUMENTEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_DOCUMENTEN_NAW_DOCUMENT", New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENT.NAW_DOCUMENTEN_IdColumn})
        Me.tableNAW_DOCUMENT.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Second child of NAW_DOCUMENTEN. Through the next two constraints it also carries
        ' DOC_REGELS and DOC_REGEL, so a cascade from NAW_DOCUMENTEN can reach three levels down
        ' this side.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING", New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn})
        Me.tableNAW_DOCUMENT_INSTELLING.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_DOCUMENT_INSTELLING_DOC_REGELS", New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn})
        Me.tableDOC_REGELS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DOC_REGELS_DOC_REGEL", New Global.System.Data.DataColumn() {Me.tableDOC_REGELS.DOC_REGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDOC_REGEL.DOC_REGELS_IdColumn})
        Me.tableDOC_REGEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The last RELATIE branch, NAW_VRIJERUBRIEKEN with its NAW_VRIJERUBRIEK rows, follows the
        ' same two-level pattern as NAW_SELECTIES and NAW_BANKREKENINGEN.
        fkc = New Global.System.Data.ForeignKeyConstraint("RELATIE_NAW_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.RELATIE_IdColumn})
        Me.tableNAW_VRIJERUBRIEKEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_IdColumn})
        Me.tableNAW_VRIJERUBRIEK.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The relations repeat the 26 constraint pairs exactly, with the same names and columns,
        ' but pass false for createConstraints. The constraints already exist, and letting each
        ' relation create its own would put a second foreign key on the same columns. Every table
        ' except RELATIES is the child of exactly one relation, so each row has at most one parent
        ' to navigate to with GetParentRow.
        Me.relationRELATIES_RELATIE = New Global.System.Data.DataRelation("RELATIES_RELATIE", New Global.System.Data.DataColumn() {Me.tableRELATIES.RELATIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIES_IdColumn}, false)
        ' With Nested set, WriteXml writes each RELATIE element inside its RELATIES element rather
        ' than as a sibling. ReadXml of such nested XML fills the child's link column from the
        ' enclosing element. The hidden _Id columns carry that link, and they need no visible XML
        ' content.
        Me.relationRELATIES_RELATIE.Nested = true
        ' Adding the relation to Relations also records it on both tables' ParentRelations and
        ' ChildRelations. Typed row code can then navigate by the relation name, for example
        ' GetChildRows("RELATIES_RELATIE").
        Me.Relations.Add(Me.relationRELATIES_RELATIE)
        Me.relationRELATIE_NAW_VESTIGINGADRES = New Global.System.Data.DataRelation("RELATIE_NAW_VESTIGINGADRES", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VESTIGINGADRES.RELATIE_IdColumn}, false)
        Me.relationRELATIE_NAW_VESTIGINGADRES.Nested = true
        Me.Relations.Add(Me.relationRELATIE_NAW_VESTIGINGADRES)
        Me.relationRELATIE_NAW_CORRESPONDENTIEADRES = New Global.System.Data.DataRelation("RELATIE_NAW_CORRESPONDENTIEADRES", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CORRESPONDENTIEADRES.RELATIE_IdColumn}, false)
        Me.relationRELATIE_NAW_CORRESPONDENTIEADRES.Nested = true
        Me.Relations.Add(Me.relationRELATIE_NAW_CORRESPONDENTIEADRES)
        Me.relationRELATIE_NAW_CONTACTPERSONEN = New Global.System.Data.DataRelation("RELATIE_NAW_CONTACTPERSONEN", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSONEN.RELATIE_IdColumn}, false)
        Me.relationRELATIE_NAW_CONTACTPERSONEN.Nested = true
        Me.Relations.Add(Me.relationRELATIE_NAW_CONTACTPERSONEN)
        Me.relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON = New Global.System.Data.DataRelation("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_IdColumn}, false)
        Me.relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON.Nested = true
        Me.Relations.Add(Me.relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON)
        Me.relationNAW_CONTACTPERSOON_CP_FUNCTIES = New Global.System.Data.DataRelation("NAW_CONTACTPERSOON_CP_FUNCTIES", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_FUNCTIES.NAW_CONTACTPERSOON_IdColumn}, false)
        Me.relationNAW_CONTACTPERSOON_CP_FUNCTIES.Nested = true
        Me.Relations.Add(Me.relationNAW_CONTACTPERSOON_CP_FUNCTIES)
        Me.relationCP_FUNCTIES_CP_FUNCTIE = New Global.System.Data.DataRelation("CP_FUNCTIES_CP_FUNCTIE", New Global.System.Data.DataColumn() {Me.tableCP_FUNCTIES.CP_FUNCTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_FUNCTIE.CP_FUNCTIES_IdColumn}, false)
        Me.relationCP_FUNCTIES_CP_FUNCTIE.Nested = true
        Me.Relations.Add(Me.relationCP_FUNCTIES_CP_FUNCTIE)
        Me.relationNAW_CONTACTPERSOON_CP_SELECTIES = New Global.System.Data.DataRelation("NAW_CONTACTPERSOON_CP_SELECTIES", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_SELECTIES.NAW_CONTACTPERSOON_IdColumn}, false)
        Me.relationNAW_CONTACTPERSOON_CP_SELECTIES.Nested = true
        Me.Relations.Add(Me.relationNAW_CONTACTPERSOON_CP_SELECTIES)
        Me.relationCP_SELECTIES_CP_SELECTIE = New Global.System.Data.DataRelation("CP_SELECTIES_CP_SELECTIE", New Global.System.Data.DataColumn() {Me.tableCP_SELECTIES.CP_SELECTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_SELECTIE.CP_SELECTIES_IdColumn}, false)
        Me.relationCP_SELECTIES_CP_SELECTIE.Nested = true
        Me.Relations.Add(Me.relationCP_SELECTIES_CP_SELECTIE)
        Me.relationNAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN = New Global.System.Data.DataRelation("NAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_IdColumn}, false)
        Me.relationNAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN.Nested = true
        Me.Relations.Add(Me.relationNAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN)
        Me.relationCP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK = New Global.System.Data.DataRelation("CP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableCP_VRIJERUBRIEKEN.CP_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEKEN_IdColumn}, false)
        Me.relationCP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK.Nested = true
        Me.Relations.Add(Me.relationCP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK)
        Me.relationRELATIE_NAW_VERZENDADRESSEN = New Global.System.Data.DataRelation("RELATIE_NAW_VERZENDADRESSEN", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.RELATIE_IdColumn}, false)
        Me.relationRELATIE_NAW_VERZENDADRESSEN.Nested = true
        Me.Relations.Add(Me.relationRELATIE_NAW_VERZENDADRESSEN)
        Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES = New Global.System.Data.DataRelation("NAW_VERZENDADRESSEN_NAW_VERZENDADRES", New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRES.NAW_VERZENDADRESSEN_IdColumn}, false)
        Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES.Nested = true
        Me.Relations.Add(Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES)
        Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN = New Global.System.Data.DataRelation("NAW_VERZENDADRES_ADR_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRES.NAW_VERZENDADRES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_IdColumn}, false)
        Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN.Nested = true
        Me.Relations.Add(Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN)
        Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK = New Global.System.Data.DataRelation("ADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_IdColumn}, false)
        Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK.Nested = true
        Me.Relations.Add(Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK)
        Me.relationRELATIE_NAW_SELECTIES = New Global.System.Data.DataRelation("RELATIE_NAW_SELECTIES", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.RELATIE_IdColumn}, false)
        Me.relationRELATIE_NAW_SELECTIES.Nested = true
        Me.Relations.Add(Me.relationRELATIE_NAW_SELECTIES)
        Me.relationNAW_SELECTIES_NAW_SELECTIE = New Global.System.Data.DataRelation("NAW_SELECTIES_NAW_SELECTIE", New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIE.NAW_SELECTIES_IdColumn}, false)
        Me.relationNAW_SELECTIES_NAW_SELECTIE.Nested = true
        Me.Relations.Add(Me.relationNAW_SELECTIES_NAW_SELECTIE)
        Me.relationRELATIE_NAW_BANKREKENINGEN = New Global.System.Data.DataRelation("RELATIE_NAW_BANKREKENINGEN", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.RELATIE_IdColumn}, false)
        Me.relationRELATIE_NAW_BANKREKENINGEN.Nested = true
        Me.Relations.Add(Me.relationRELATIE_NAW_BANKREKENINGEN)
        Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING = New Global.System.Data.DataRelation("NAW_BANKREKENINGEN_NAW_BANKREKENING", New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn}, false)
        Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING.Nested = true
        Me.Relations.Add(Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING)
        Me.relationRELATIE_NAW_DOCUMENTEN = New Global.System.Data.DataRelation("RELATIE_NAW_DOCUMENTEN", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.RELATIE_IdColumn}, false)
        Me.relationRELATIE_NAW_DOCUMENTEN.Nested = true
        Me.Relations.Add(Me.relationRELATIE_NAW_DOCUMENTEN)
        Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT = New Global.System.Data.DataRelation("NAW_DOCUMENTEN_NAW_DOCUMENT", New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENT.NAW_DOCUMENTEN_IdColumn}, false)
        Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT.Nested = true
        Me.Relations.Add(Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT)
        Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING = New Global.System.Data.DataRelation("NAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING", New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn}, false)
        Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING.Nested = true
        Me.Relations.Add(Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING)
        Me.relationNAW_DOCUMENT_INSTELLING_DOC_REGELS = New Global.System.Data.DataRelation("NAW_DOCUMENT_INSTELLING_DOC_REGELS", New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn}, false)
        Me.relationNAW_DOCUMENT_INSTELLING_DOC_REGELS.Nested = true
        Me.Relations.Add(Me.relationNAW_DOCUMENT_INSTELLING_DOC_REGELS)
        Me.relationDOC_REGELS_DOC_REGEL = New Global.System.Data.DataRelation("DOC_REGELS_DOC_REGEL", New Global.System.Data.DataColumn() {Me.tableDOC_REGELS.DOC_REGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDOC_REGEL.DOC_REGELS_IdColumn}, false)
        Me.relationDOC_REGELS_DOC_REGEL.Nested = true
        Me.Relations.Add(Me.relationDOC_REGELS_DOC_REGEL)
        ' This relation and the next close the set. Together with the relations above they give
        ' every one of the 26 child tables its nested position under RELATIES when the set is
        ' written as XML.
        Me.relationRELATIE_NAW_VRIJERUBRIEKEN = New Global.System.Data.DataRelation("RELATIE_NAW_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableRELATIE.RELATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.RELATIE_IdColumn}, false)
        Me.relationRELATIE_NAW_VRIJERUBRIEKEN.Nested = true
        Me.Relations.Add(Me.relationRELATIE_NAW_VRIJERUBRIEKEN)
        Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK = New Global.System.Data.DataRelation("NAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_IdColumn}, false)
        Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK.Nested = true
        Me.Relations.Add(Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK)
    End Sub
    ''' <summary>
    ''' Written to the CollectionChangeEventHandler shape. Only a Remove action leads to InitVars;
    ''' Add and Refresh actions are ignored. So this handler has an effect only when a member of the
    ''' watched collection disappears, and the cached members can then be read again.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    ''' <summary>
    ''' One handler type per table for typed row events. Each takes the usual sender plus the
    ''' table-specific args class declared below, so a handler receives the typed row directly
    ''' instead of casting a plain DataRow.
    ''' </summary>
    Public Delegate Sub NAW_VESTIGINGADRESRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VESTIGINGADRESRowChangeEvent)
    Public Delegate Sub NAW_CORRESPONDENTIEADRESRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_CORRESPONDENTIEADRESRowChangeEvent)
    Public Delegate Sub NAW_CONTACTPERSOONRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_CONTACTPERSOONRowChangeEvent)
    Public Delegate Sub CP_FUNCTIESRowChangeEventHandler(ByVal sender As Object, ByVal e As CP_FUNCTIESRowChangeEvent)
    Public Delegate Sub CP_FUNCTIERowChangeEventHandler(ByVal sender As Object, ByVal e As CP_FUNCTIERowChangeEvent)
    Public Delegate Sub CP_SELECTIESRowChangeEventHandler(ByVal sender As Object, ByVal e As CP_SELECTIESRowChangeEvent)
    Public Delegate Sub CP_SELECTIERowChangeEventHandler(ByVal sender As Object, ByVal e As CP_SELECTIERowChangeEvent)
    Public Delegate Sub CP_VRIJERUBRIEKENRowChangeEventHandler(ByVal sender As Object, ByVal e As CP_VRIJERUBRIEKENRowChangeEvent)
    Public Delegate Sub CP_VRIJERUBRIEKRowChangeEventHandler(ByVal sender As Object, ByVal e As CP_VRIJERUBRIEKRowChangeEvent)
    Public Delegate Sub NAW_VERZENDADRESSENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VERZENDADRESSENRowChangeEvent)
    Public Delegate Sub NAW_VERZENDADRESRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VERZENDADRESRowChangeEvent)
    Public Delegate Sub ADR_VRIJERUBRIEKENRowChangeEventHandler(ByVal sender As Object, ByVal e As ADR_VRIJERUBRIEKENRowChangeEvent)
    Public Delegate Sub ADR_VRIJERUBRIEKRowChangeEventHandler(ByVal sender As Object, ByVal e As ADR_VRIJERUBRIEKRowChangeEvent)
    Public Delegate Sub NAW_SELECTIESRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_SELECTIESRowChangeEvent)
    Public Delegate Sub NAW_SELECTIERowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_SELECTIERowChangeEvent)
    ''' <summary>
    ''' The NAW_BANKREKENING events declared on its table use the
    ''' NAW_BANKREKENINGRowChangeEventHandler type below. NAW_BANKREKENINGEN has its own handler
    ''' type here, so the group and item tables each get separately typed handlers.
    ''' </summary>
    Public Delegate Sub NAW_BANKREKENINGENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_BANKREKENINGENRowChangeEvent)
    Public Delegate Sub NAW_BANKREKENINGRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_BANKREKENINGRowChangeEvent)
    Public Delegate Sub NAW_DOCUMENTENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_DOCUMENTENRowChangeEvent)
    Public Delegate Sub NAW_DOCUMENTRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_DOCUMENTRowChangeEvent)
    Public Delegate Sub NAW_DOCUMENT_INSTELLINGRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_DOCUMENT_INSTELLINGRowChangeEvent)
    Public Delegate Sub DOC_REGELSRowChangeEventHandler(ByVal sender As Object, ByVal e As DOC_REGELSRowChangeEvent)
    ''' <summary>
    ''' DOC_REGELRowChanging and DOC_REGELRowChanged on DOC_REGELDataTable are declared with this
    ''' type, so their handlers receive a DOC_REGELRowChangeEvent.
    ''' </summary>
    Public Delegate Sub DOC_REGELRowChangeEventHandler(ByVal sender As Object, ByVal e As DOC_REGELRowChangeEvent)
    Public Delegate Sub NAW_VRIJERUBRIEKENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VRIJERUBRIEKENRowChangeEvent)
    Public Delegate Sub NAW_VRIJERUBRIEKRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VRIJERUBRIEKRowChangeEvent)
    
    Partial Public Class RELATIESDataTable
        Inherits Global.System.Data.TypedTableBase(Of RELATIESRow)
        ''' <summary>
        ''' Cached column references. InitClass fills them when the table builds its own columns,
        ''' and InitVars rebinds them by name when the columns already exist. The typed row classes
        ''' and the set's constraints read columns through these fields rather than by string
        ''' lookup.
        ''' </summary>
        Private columnRELATIEBESTANDNUMMER As Global.System.Data.DataColumn
        Private columnRELATIES_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the table from scratch. BeginInit and EndInit bracket the column and constraint
        ''' setup in InitClass so the table treats it as one initialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' TableName must be "RELATIES": the set's XML element names and any by-name table
            ' lookup rely on it.
            Me.TableName = "RELATIES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Takes over naming and settings from an existing DataTable without creating any columns.
        ''' Columns already on the new table are picked up later through InitVars. The source must
        ''' belong to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet. Otherwise this table keeps the value it will take from its own
            ' DataSet, and an explicit value would pin it even if the set's value later changed.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by ToString, which gives the culture name. For example "nl-NL"
            ' against "en-US" differs and is copied, while two equal names leave Locale alone.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, even when they hold their
            ' default values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Used by callers that need the column object itself, for example to read or set a cell
        ''' through the row indexer or to build a view filter.
        ''' </summary>
        Public ReadOnly Property RELATIEBESTANDNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRELATIEBESTANDNUMMER
            End Get
        End Property
        ''' <summary>
        ''' This is the parent column of the RELATIES_RELATIE constraint and relation in the set's
        ''' InitClass. The set's InitClass runs after this table is built, which keeps the property
        ''' non-null at that point.
        ''' </summary>
        Public ReadOnly Property RELATIES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRELATIES_Id
            End Get
        End Property
        ''' <summary>
        ''' Puts a row created by NewRELATIESRow into the table, where it becomes Added. Rows.Add
        ''' throws if RELATIEBESTANDNUMMER is still DBNull, or if RELATIES_Id repeats an existing
        ''' key.
        ''' </summary>
        Public Overloads Sub AddRELATIESRow(ByVal row As RELATIESRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds the cached fields to columns that already exist, for example after the table was
        ''' built from a serialized schema. The DataColumnCollection indexer returns Nothing for an
        ''' unknown name, so a renamed or missing column leaves its field and property Nothing
        ''' without any error here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnRELATIEBESTANDNUMMER = MyBase.Columns("RELATIEBESTANDNUMMER")
            Me.columnRELATIES_Id = MyBase.Columns("RELATIES_Id")
        End Sub
        ''' <summary>
        ''' Creates the two columns, then sets their rules. Column fields must be set before the
        ''' UniqueConstraint is built, because the constraint takes the column object itself.
        ''' </summary>
        Private Sub InitClass()
            ' RELATIEBESTANDNUMMER is a Long element column, written as a child element of each
            ' RELATIES element in XML.
            Me.columnRELATIEBESTANDNUMMER = New Global.System.Data.DataColumn("RELATIEBESTANDNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRELATIEBESTANDNUMMER)
            ' RELATIES_Id is an Integer key mapped as Hidden, so it is not written as XML content
            ' of a RELATIES element. It exists to link RELATIE rows to their RELATIES row, as the
            ' foreign key in the set's InitClass shows.
            Me.columnRELATIES_Id = New Global.System.Data.DataColumn("RELATIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnRELATIES_Id)
            ' The last argument, True, makes this UniqueConstraint the table's PrimaryKey as well.
            ' Rows.Find(id) then works on RELATIES_Id, and the RELATIES_RELATIE foreign key has a
            ' unique parent column. The name "Constraint1" only has to be unique within this
            ' table, so other tables reuse it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRELATIES_Id}, true))
            ' AutoIncrement with the default seed 0 and step 1 gives the first new row 0, the
            ' second 1, the third 2. The value is assigned when the row is created by NewRow, so
            ' callers never set it and children can be linked before the parent is added.
            Me.columnRELATIES_Id.AutoIncrement = true
            Me.columnRELATIES_Id.AllowDBNull = false
            Me.columnRELATIES_Id.Unique = true
            ' RELATIEBESTANDNUMMER is the one required data column: it has no default, so every
            ' RELATIES row must receive a value before it is added.
            Me.columnRELATIEBESTANDNUMMER.AllowDBNull = false
        End Sub
        ''' <summary>
        ''' NewRow makes the base table call NewRowFromBuilder, so the object is already a
        ''' RELATIESRow and the cast cannot fail. The row is detached until AddRELATIESRow or
        ''' Rows.Add puts it in the table.
        ''' </summary>
        Public Function NewRELATIESRow() As RELATIESRow
            Return CType(Me.NewRow,RELATIESRow)
        End Function
        ''' <summary>
        ''' The base DataTable calls this for each row it creates, whether through NewRow or while
        ''' loading data. Every row of this table is therefore a RELATIESRow, which NewRELATIESRow's
        ''' cast depends on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RELATIESRow(builder)
        End Function
        ''' <summary>
        ''' Tells the base class which row type this table holds; the base uses it, for example,
        ''' when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RELATIESRow)
        End Function
    End Class
    
    Partial Public Class RELATIEDataTable
        Inherits Global.System.Data.TypedTableBase(Of RELATIERow)
        ''' <summary>
        ''' One cached field per column. InitClass creates the five data columns and the two hidden
        ''' link columns, and InitVars rebinds all seven by name.
        ''' </summary>
        Private columnNAW_NUMMER As Global.System.Data.DataColumn
        Private columnNAW_ZOEKCODE As Global.System.Data.DataColumn
        Private columnNAW_TAALCODE As Global.System.Data.DataColumn
        Private columnNAW_OPMERKING As Global.System.Data.DataColumn
        Private columnNAW_WEBSITE As Global.System.Data.DataColumn
        Private columnRELATIE_Id As Global.System.Data.DataColumn
        Private columnRELATIES_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Same construction sequence as the RELATIES table: TableName first, then InitClass inside
        ''' BeginInit and EndInit, so the columns exist before the set's InitClass adds constraints
        ''' and relations that reference RELATIE_Id and RELATIES_Id.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "RELATIE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Takes over settings from an existing table in the same way as the RELATIES copy
        ''' constructor: only values that differ from the source's DataSet are copied, and the
        ''' source's DataSet must not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property NAW_NUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_NUMMER
            End Get
        End Property
        Public ReadOnly Property NAW_ZOEKCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_ZOEKCODE
            End Get
        End Property
        Public ReadOnly Property NAW_TAALCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_TAALCODE
            End Get
        End Property
        Public ReadOnly Property NAW_OPMERKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_OPMERKING
            End Get
        End Property
        Public ReadOnly Property NAW_WEBSITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_WEBSITE
            End Get
        End Property
        ''' <summary>
        ''' RELATIE_Id is the parent key for eight of the set's constraints, which link
        ''' NAW_VESTIGINGADRES, NAW_CORRESPONDENTIEADRES, NAW_CONTACTPERSONEN, NAW_VERZENDADRESSEN,
        ''' NAW_SELECTIES, NAW_BANKREKENINGEN, NAW_DOCUMENTEN and NAW_VRIJERUBRIEKEN to this table.
        ''' </summary>
        Public ReadOnly Property RELATIE_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRELATIE_Id
            End Get
        End Property
        ''' <summary>
        ''' RELATIES_Id is the child side of RELATIES_RELATIE and refers to the RELATIES row this
        ''' RELATIE belongs to.
        ''' </summary>
        Public ReadOnly Property RELATIES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRELATIES_Id
            End Get
        End Property
        ''' <summary>
        ''' Adds a detached RELATIERow. A non-null RELATIES_Id that matches no RELATIES row makes
        ''' the add fail while EnforceConstraints is on, and so does a NAW_ZOEKCODE longer than its
        ''' MaxLength.
        ''' </summary>
        Public Overloads Sub AddRELATIERow(ByVal row As RELATIERow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds the seven fields by column name. Any name not found yields Nothing for that
        ''' field, the same as in the RELATIES table.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNAW_NUMMER = MyBase.Columns("NAW_NUMMER")
            Me.columnNAW_ZOEKCODE = MyBase.Columns("NAW_ZOEKCODE")
            Me.columnNAW_TAALCODE = MyBase.Columns("NAW_TAALCODE")
            Me.columnNAW_OPMERKING = MyBase.Columns("NAW_OPMERKING")
            Me.columnNAW_WEBSITE = MyBase.Columns("NAW_WEBSITE")
            Me.columnRELATIE_Id = MyBase.Columns("RELATIE_Id")
            Me.columnRELATIES_Id = MyBase.Columns("RELATIES_Id")
        End Sub
        ''' <summary>
        ''' Creates the five data columns and the two hidden key columns, then the primary key and
        ''' the length limits. AutoIncrement is set only on RELATIE_Id, the table's own key;
        ''' RELATIES_Id is filled from the parent.
        ''' </summary>
        Private Sub InitClass()
            ' NAW_NUMMER is a Long like RELATIEBESTANDNUMMER, but nothing here sets AllowDBNull to
            ' False on it, so a RELATIE row can be added without it.
            Me.columnNAW_NUMMER = New Global.System.Data.DataColumn("NAW_NUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_NUMMER)
            Me.columnNAW_ZOEKCODE = New Global.System.Data.DataColumn("NAW_ZOEKCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_ZOEKCODE)
            Me.columnNAW_TAALCODE = New Global.System.Data.DataColumn("NAW_TAALCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_TAALCODE)
            Me.columnNAW_OPMERKING = New Global.System.Data.DataColumn("NAW_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_OPMERKING)
            Me.columnNAW_WEBSITE = New Global.System.Data.DataColumn("NAW_WEBSITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_WEBSITE)
            ' RELATIE_Id is Hidden for the same reason as RELATIES_Id in RELATIES: it only links
            ' rows and is not meant as XML content.
            Me.columnRELATIE_Id = New Global.System.Data.DataColumn("RELATIE_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnRELATIE_Id)
            ' RELATIES_Id keeps the default AllowDBNull of True, so a RELATIE row can exist with
            ' no RELATIES parent. The foreign key checks only non-null values.
            Me.columnRELATIES_Id = New Global.System.Data.DataColumn("RELATIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnRELATIES_Id)
            ' Makes RELATIE_Id the primary key. This gives every child constraint keyed on
            ' RELATIE_Id a unique parent column and makes Rows.Find work on it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRELATIE_Id}, true))
            ' MaxLength is checked when a value is stored. An eleven-character NAW_ZOEKCODE raises
            ' an ArgumentException, while ten characters are accepted.
            Me.columnNAW_ZOEKCODE.MaxLength = 10
            ' NAW_TAALCODE accepts at most 3 characters; a four-character value is rejected when
            ' assigned.
            Me.columnNAW_TAALCODE.MaxLength = 3
            ' NAW_WEBSITE accepts up to 250 characters. NAW_OPMERKING has no MaxLength set, so the
            ' column imposes no length limit on it.
            Me.columnNAW_WEBSITE.MaxLength = 250
            ' The first RELATIE row created gets RELATIE_Id 0, the next 1, and so on. These values
            ' are the ones child rows must copy into their own RELATIE_Id.
            Me.columnRELATIE_Id.AutoIncrement = true
            Me.columnRELATIE_Id.AllowDBNull = false
            Me.columnRELATIE_Id.Unique = true
        End Sub
        ''' <summary>
        ''' Returns a detached RELATIERow with RELATIE_Id already numbered by AutoIncrement; the
        ''' caller fills the data columns and RELATIES_Id, then adds it.
        ''' </summary>
        Public Function NewRELATIERow() As RELATIERow
            Return CType(Me.NewRow,RELATIERow)
        End Function
        ''' <summary>
        ''' Makes every row the base class creates for this table a RELATIERow, including rows
        ''' created while data is loaded.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RELATIERow(builder)
        End Function
        ''' <summary>
        ''' Reports RELATIERow as the row type to the base class, as in the RELATIES table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RELATIERow)
        End Function
    End Class
    
    Partial Public Class NAW_VESTIGINGADRESDataTable
        ''' <summary>
        ''' Sets TableName to "NAW_VESTIGINGADRES" before InitClass runs inside BeginInit and
        ''' EndInit. The set's constraint RELATIE_NAW_VESTIGINGADRES then finds RELATIE_IdColumn
        ''' already created.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_VESTIGINGADRES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Takes over settings from another table only where they differ from that table's DataSet,
        ''' and requires that DataSet to be non-null, the same as the other copy constructors.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' ADR_NAAM1Column and the column properties after it hand out the cached column objects.
        ''' If InitVars did not find a column of that name, the property returns Nothing.
        ''' </summary>
        Public ReadOnly Property ADR_NAAM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_NAAM1
            End Get
        End Property
        Public ReadOnly Property ADR_NAAM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_NAAM2
            End Get
        End Property
        Public ReadOnly Property ADR_STRAATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_STRAAT
            End Get
        End Property
        Public ReadOnly Property ADR_HUISNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_HUISNUMMER
            End Get
        End Property
        Public ReadOnly Property ADR_POSTCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_POSTCODE
            End Get
        End Property
        Public ReadOnly Property ADR_WOONPLAATSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_WOONPLAATS
            End Get
        End Property
        Public ReadOnly Property ADR_LANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_LAND
            End Get
        End Property
        ''' <summary>
        ''' ADR_EMAILColumn through ADR_TELEFAXColumn follow the same pattern; none of them creates
        ''' or looks up the column at call time.
        ''' </summary>
        Public ReadOnly Property ADR_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_EMAIL
            End Get
        End Property
        Public ReadOnly Property ADR_TELEFOONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFOON
            End Get
        End Property
        Public ReadOnly Property ADR_TELEFOON2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFOON2
            End Get
        End Property
        Public ReadOnly Property ADR_TELEFAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFAX
            End Get
        End Property
    End Class
    
    Partial Public Class NAW_CONTACTPERSONENDataTable
        ''' <summary>
        ''' Adds a row made by NewNAW_CONTACTPERSONENRow. A non-null RELATIE_Id must match an
        ''' existing RELATIE row while EnforceConstraints is on.
        ''' </summary>
        Public Overloads Sub AddNAW_CONTACTPERSONENRow(ByVal row As NAW_CONTACTPERSONENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds the two key columns by name. This table holds no data columns of its own, only
        ''' its key and its link to RELATIE.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNAW_CONTACTPERSONEN_Id = MyBase.Columns("NAW_CONTACTPERSONEN_Id")
            Me.columnRELATIE_Id = MyBase.Columns("RELATIE_Id")
        End Sub
        ''' <summary>
        ''' Creates the table's own key and its link column to RELATIE, both Hidden. It then makes
        ''' NAW_CONTACTPERSONEN_Id the primary key, which the NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON
        ''' constraint uses as its parent side.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNAW_CONTACTPERSONEN_Id = New Global.System.Data.DataColumn("NAW_CONTACTPERSONEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_CONTACTPERSONEN_Id)
            ' RELATIE_Id keeps the default AllowDBNull of True, so a contact group may be added
            ' before, or without, a RELATIE parent.
            Me.columnRELATIE_Id = New Global.System.Data.DataColumn("RELATIE_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnRELATIE_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_CONTACTPERSONEN_Id}, true))
            ' AutoIncrement numbers groups 0, 1, 2 as they are created. The NAW_CONTACTPERSOON
            ' rows of a group copy that number into their NAW_CONTACTPERSONEN_Id.
            Me.columnNAW_CONTACTPERSONEN_Id.AutoIncrement = true
            Me.columnNAW_CONTACTPERSONEN_Id.AllowDBNull = false
            Me.columnNAW_CONTACTPERSONEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The returned row is already a NAW_CONTACTPERSONENRow because NewRow goes through
        ''' NewRowFromBuilder below.
        ''' </summary>
        Public Function NewNAW_CONTACTPERSONENRow() As NAW_CONTACTPERSONENRow
            Return CType(Me.NewRow,NAW_CONTACTPERSONENRow)
        End Function
        ''' <summary>
        ''' Called by the base table for each row it creates, so the NewNAW_CONTACTPERSONENRow cast
        ''' always succeeds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_CONTACTPERSONENRow(builder)
        End Function
        ''' <summary>
        ''' Reports the typed row class to the base DataTable.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_CONTACTPERSONENRow)
        End Function
    End Class
    
    Partial Public Class NAW_CONTACTPERSOONDataTable
        ''' <summary>
        ''' Same construction order as the other tables. The set's constraints use
        ''' NAW_CONTACTPERSOON_IdColumn three times as a parent column, for CP_FUNCTIES,
        ''' CP_SELECTIES and CP_VRIJERUBRIEKEN, so the column must exist before those constraints
        ''' are built.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_CONTACTPERSOON"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Takes over settings from an existing table in the same way as the other copy
        ''' constructors, and also needs the source to belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' CP_NUMMERColumn and the other column properties return cached fields only; they return
        ''' Nothing when InitVars could not find the named column.
        ''' </summary>
        Public ReadOnly Property CP_NUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_NUMMER
            End Get
        End Property
        Public ReadOnly Property CP_ACHTERNAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_ACHTERNAAM
            End Get
        End Property
        Public ReadOnly Property CP_VOORVOEGSELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_VOORVOEGSEL
            End Get
        End Property
        Public ReadOnly Property CP_VOORLETTERSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_VOORLETTERS
            End Get
        End Property
        Public ReadOnly Property CP_VOORNAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_VOORNAAM
            End Get
        End Property
        Public ReadOnly Property CP_TITELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_TITEL
            End Get
        End Property
        Public ReadOnly Property CP_ACHTERVOEGSELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_ACHTERVOEGSEL
            End Get
        End Property
        Public ReadOnly Property CP_VOLLEDIGENAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_VOLLEDIGENAAM
            End Get
        End Property
        Public ReadOnly Property CP_GESLACHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_GESLACHT
            End Get
        End Property
        Public ReadOnly Property CP_TELEFOONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_TELEFOON
            End Get
        End Property
        Public ReadOnly Property CP_TELEFOON2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_TELEFOON2
            End Get
        End Property
        Public ReadOnly Property CP_TELEFAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_TELEFAX
            End Get
        End Property
        Public ReadOnly Property CP_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_EMAIL
            End Get
        End Property
        Public ReadOnly Property CP_NAAMINADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_NAAMINADRES
            End Get
        End Property
        Public ReadOnly Property CP_NAAMINAANHEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_NAAMINAANHEF
            End Get
        End Property
        Public ReadOnly Property CP_NAAMINBRIEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_NAAMINBRIEF
            End Get
        End Property
        Public ReadOnly Property CP_OPMERKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_OPMERKING
            End Get
        End Property
        ''' <summary>
        ''' Parent key for three child groups of this table. Changing its value on a row cascades
        ''' the new number into the matching CP_FUNCTIES, CP_SELECTIES and CP_VRIJERUBRIEKEN rows.
        ''' </summary>
        Public ReadOnly Property NAW_CONTACTPERSOON_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_CONTACTPERSOON_Id
            End Get
        End Property
        ''' <summary>
        ''' Link column back to NAW_CONTACTPERSONEN, the child side of
        ''' NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON.
        ''' </summary>
        Public ReadOnly Property NAW_CONTACTPERSONEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_CONTACTPERSONEN_Id
            End Get
        End Property
    End Class
    
    Partial Public Class NAW_BANKREKENINGENDataTable
        ''' <summary>
        ''' Rebinds the table's two key columns by name. As with NAW_CONTACTPERSONEN, this group
        ''' table has no data columns.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNAW_BANKREKENINGEN_Id = MyBase.Columns("NAW_BANKREKENINGEN_Id")
            Me.columnRELATIE_Id = MyBase.Columns("RELATIE_Id")
        End Sub
        ''' <summary>
        ''' Builds the group key and the RELATIE link, both Hidden, and makes NAW_BANKREKENINGEN_Id
        ''' the primary key. That key is the parent side of NAW_BANKREKENINGEN_NAW_BANKREKENING.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNAW_BANKREKENINGEN_Id = New Global.System.Data.DataColumn("NAW_BANKREKENINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_BANKREKENINGEN_Id)
            ' RELATIE_Id stays nullable here, as in the other group tables, so the
            ' RELATIE_NAW_BANKREKENINGEN foreign key checks only rows that set it.
            Me.columnRELATIE_Id = New Global.System.Data.DataColumn("RELATIE_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnRELATIE_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_BANKREKENINGEN_Id}, true))
            ' AutoIncrement numbers the groups from 0 with step 1. A NAW_BANKREKENING row joins
            ' group 3, for example, by holding 3 in its NAW_BANKREKENINGEN_Id.
            Me.columnNAW_BANKREKENINGEN_Id.AutoIncrement = true
            Me.columnNAW_BANKREKENINGEN_Id.AllowDBNull = false
            Me.columnNAW_BANKREKENINGEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' Returns a detached, already numbered NAW_BANKREKENINGENRow for the caller to link and
        ''' add.
        ''' </summary>
        Public Function NewNAW_BANKREKENINGENRow() As NAW_BANKREKENINGENRow
            Return CType(Me.NewRow,NAW_BANKREKENINGENRow)
        End Function
        ''' <summary>
        ''' Guarantees that every row of this table is a NAW_BANKREKENINGENRow, which the cast in
        ''' NewNAW_BANKREKENINGENRow relies on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_BANKREKENINGENRow(builder)
        End Function
        ''' <summary>
        ''' Tells the base DataTable that NAW_BANKREKENINGENRow is this table's row type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_BANKREKENINGENRow)
        End Function
    End Class
    
    Partial Public Class NAW_BANKREKENINGDataTable
        ''' <summary>
        ''' Builds the table with TableName "NAW_BANKREKENING", creating its columns inside
        ''' BeginInit and EndInit before the set adds the NAW_BANKREKENINGEN_NAW_BANKREKENING
        ''' constraint.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_BANKREKENING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Takes over settings from a source table only where they differ from the source's
        ''' DataSet; that DataSet must be non-null.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' BANK_REKENINGNUMMERColumn and the column properties after it hand out cached column
        ''' objects. They return Nothing if InitVars found no column of that name.
        ''' </summary>
        Public ReadOnly Property BANK_REKENINGNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_REKENINGNUMMER
            End Get
        End Property
        Public ReadOnly Property BANK_REKENINGHOUDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_REKENINGHOUDER
            End Get
        End Property
        Public ReadOnly Property BANK_ADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ADRES
            End Get
        End Property
        Public ReadOnly Property BANK_POSTCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_POSTCODE
            End Get
        End Property
        Public ReadOnly Property BANK_WOONPLAATSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_WOONPLAATS
            End Get
        End Property
        Public ReadOnly Property BANK_LANDCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_LANDCODE
            End Get
        End Property
        ''' <summary>
        ''' The three BANK_IS column properties, BANK_ISDEFAULTREKENING, BANK_ISZUIVEREREKENING and
        ''' BANK_ISBINNENLAND, work like the others: the property only returns the column object and
        ''' does not read or convert any row value.
        ''' </summary>
        Public ReadOnly Property BANK_ISDEFAULTREKENINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ISDEFAULTREKENING
            End Get
        End Property
        Public ReadOnly Property BANK_ISZUIVEREREKENINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ISZUIVEREREKENING
            End Get
        End Property
        Public ReadOnly Property BANK_ISBINNENLANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ISBINNENLAND
            End Get
        End Property
        Public ReadOnly Property BANK_BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_BIC
            End Get
        End Property
        Public ReadOnly Property BANK_KANTOORNAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_KANTOORNAAM
            End Get
        End Property
        Public ReadOnly Property BANK_KANTOORADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_KANTOORADRES
            End Get
        End Property
        Public ReadOnly Property BANK_KANTOORPOSTCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_KANTOORPOSTCODE
            End Get
        End Property
        Public ReadOnly Property BANK_KANTOORPLAATSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_KANTOORPLAATS
            End Get
        End Property
        Public ReadOnly Property BANK_KANTOORLANDCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_KANTOORLANDCODE
            End Get
        End Property
        Public ReadOnly Property BANK_OPMERKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_OPMERKING
            End Get
        End Property
        ''' <summary>
        ''' Link column to the NAW_BANKREKENINGEN group; a cascade from that group's key changes or
        ''' deletes rows through this column.
        ''' </summary>
        Public ReadOnly Property NAW_BANKREKENINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BANKREKENINGEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events for this table, declared with NAW_BANKREKENINGRowChangeEventHandler.
        ''' Changing and Deleting are named for the moment before a change, Changed and Deleted for
        ''' the moment after, and every handler receives a NAW_BANKREKENINGRowChangeEvent holding
        ''' the row and its DataRowAction.
        ''' </summary>
        Public Event NAW_BANKREKENINGRowChanging As NAW_BANKREKENINGRowChangeEventHandler
        Public Event NAW_BANKREKENINGRowChanged As NAW_BANKREKENINGRowChangeEventHandler
        Public Event NAW_BANKREKENINGRowDeleting As NAW_BANKREKENINGRowChangeEventHandler
        Public Event NAW_BANKREKENINGRowDeleted As NAW_BANKREKENINGRowChangeEventHandler
        ''' <summary>
        ''' Adds a NAW_BANKREKENINGRow to the table. A non-null NAW_BANKREKENINGEN_Id must match an
        ''' existing group while EnforceConstraints is on.
        ''' </summary>
        Public Sub AddNAW_BANKREKENINGRow(ByVal row As NAW_BANKREKENINGRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class DOC_REGELSDataTable
        ''' <summary>
        ''' Builds DOC_REGELS inside BeginInit and EndInit so that DOC_REGELS_IdColumn exists when
        ''' the set's InitClass links DOC_REGEL rows to it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DOC_REGELS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Takes over settings from a source table only where they differ from the source's
        ''' DataSet; that DataSet must not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Parent key of DOC_REGELS_DOC_REGEL, which cascades deletes and key changes down to
        ''' DOC_REGEL rows.
        ''' </summary>
        Public ReadOnly Property DOC_REGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_REGELS_Id
            End Get
        End Property
        ''' <summary>
        ''' Child side of NAW_DOCUMENT_INSTELLING_DOC_REGELS; it holds the
        ''' NAW_DOCUMENT_INSTELLING_Id of the owning row.
        ''' </summary>
        Public ReadOnly Property NAW_DOCUMENT_INSTELLING_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_DOCUMENT_INSTELLING_Id
            End Get
        End Property
        ''' <summary>
        ''' Adds a DOC_REGELSRow. A non-null NAW_DOCUMENT_INSTELLING_Id must match an existing
        ''' NAW_DOCUMENT_INSTELLING row while EnforceConstraints is on.
        ''' </summary>
        Public Overloads Sub AddDOC_REGELSRow(ByVal row As DOC_REGELSRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds the two key columns by name; a name not found leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnDOC_REGELS_Id = MyBase.Columns("DOC_REGELS_Id")
            Me.columnNAW_DOCUMENT_INSTELLING_Id = MyBase.Columns("NAW_DOCUMENT_INSTELLING_Id")
        End Sub
        ''' <summary>
        ''' Creates both Integer key columns as Hidden, then makes DOC_REGELS_Id the primary key so
        ''' the DOC_REGELS_DOC_REGEL foreign key has a unique parent column.
        ''' </summary>
        Private Sub InitClass()
            Me.columnDOC_REGELS_Id = New Global.System.Data.DataColumn("DOC_REGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDOC_REGELS_Id)
            ' NAW_DOCUMENT_INSTELLING_Id keeps the default AllowDBNull of True, so a DOC_REGELS
            ' row can be added before its parent link is set.
            Me.columnNAW_DOCUMENT_INSTELLING_Id = New Global.System.Data.DataColumn("NAW_DOCUMENT_INSTELLING_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_DOCUMENT_INSTELLING_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDOC_REGELS_Id}, true))
            ' AutoIncrement numbers DOC_REGELS rows 0, 1, 2 at creation. DOC_REGEL rows refer to
            ' their group by copying that number.
            Me.columnDOC_REGELS_Id.AutoIncrement = true
            Me.columnDOC_REGELS_Id.AllowDBNull = false
            Me.columnDOC_REGELS_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The cast is safe because NewRowFromBuilder below makes every row of this table a
        ''' DOC_REGELSRow.
        ''' </summary>
        Public Function NewDOC_REGELSRow() As DOC_REGELSRow
            Return CType(Me.NewRow,DOC_REGELSRow)
        End Function
        ''' <summary>
        ''' Invoked by the base table for each row it creates, including rows created while data is
        ''' loaded.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DOC_REGELSRow(builder)
        End Function
        ''' <summary>
        ''' Tells the base class that DOC_REGELSRow is the row type of this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DOC_REGELSRow)
        End Function
    End Class
    
    Partial Public Class DOC_REGELDataTable
        ''' <summary>
        ''' Builds DOC_REGEL, the deepest table in the set, with TableName "DOC_REGEL" and its
        ''' columns created inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DOC_REGEL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace from the source table only where they differ
        ''' from its DataSet, which must be non-null; Prefix and MinimumCapacity are always copied.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' DOC_REGELSOORTColumn and the column properties up to DOC_LAYOUTNUMMER_INCLBTWColumn
        ''' return cached column objects, or Nothing if InitVars did not find the column.
        ''' </summary>
        Public ReadOnly Property DOC_REGELSOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_REGELSOORT
            End Get
        End Property
        Public ReadOnly Property DOC_AFDRUKFORMAATNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_AFDRUKFORMAATNUMMER
            End Get
        End Property
        Public ReadOnly Property DOC_AFDRUKVOORWAARDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_AFDRUKVOORWAARDE
            End Get
        End Property
        Public ReadOnly Property DOC_LAYOUTNUMMER_EXCLBTWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_LAYOUTNUMMER_EXCLBTW
            End Get
        End Property
        Public ReadOnly Property DOC_LAYOUTNUMMER_INCLBTWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_LAYOUTNUMMER_INCLBTW
            End Get
        End Property
        ''' <summary>
        ''' Child side of DOC_REGELS_DOC_REGEL: it holds the DOC_REGELS_Id of the group row this
        ''' line belongs to.
        ''' </summary>
        Public ReadOnly Property DOC_REGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_REGELS_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed change events for DOC_REGEL rows. Handlers receive a DOC_REGELRowChangeEvent
        ''' carrying the typed row and the DataRowAction.
        ''' </summary>
        Public Event DOC_REGELRowChanging As DOC_REGELRowChangeEventHandler
        Public Event DOC_REGELRowChanged As DOC_REGELRowChangeEventHandler
    End Class
    
    Partial Public Class CP_FUNCTIESRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table cast to its typed class once, in the constructor. The properties then
        ''' reach columns through fields such as CP_FUNCTIES_IdColumn instead of looking up names.
        ''' </summary>
        Private tableCP_FUNCTIES As CP_FUNCTIESDataTable
        ''' <summary>
        ''' Friend because rows are created only through the table, whose NewRowFromBuilder passes
        ''' the DataRowBuilder here. Me.Table is already the creating table at this point, so the
        ''' cast matches it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_FUNCTIES = CType(Me.Table,CP_FUNCTIESDataTable)
        End Sub
        ''' <summary>
        ''' The getter has no DBNull guard. If the cell ever held DBNull, the CType would throw a
        ''' plain InvalidCastException rather than the StrongTypingException the nullable link
        ''' properties use.
        ''' </summary>
        Public Property CP_FUNCTIES_Id() As Integer
            Get
                Return CType(Me(Me.tableCP_FUNCTIES.CP_FUNCTIES_IdColumn),Integer)
            End Get
            Set
                ' Setting a new key on a row in the table cascades to CP_FUNCTIE rows through
                ' UpdateRule Cascade. For example, changing 4 to 9 rewrites every CP_FUNCTIE row
                ' whose CP_FUNCTIES_Id is 4.
                Me(Me.tableCP_FUNCTIES.CP_FUNCTIES_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the owning NAW_CONTACTPERSOON row. The value may be DBNull, which the getter
        ''' turns into a StrongTypingException.
        ''' </summary>
        Public Property NAW_CONTACTPERSOON_Id() As Integer
            Get
                Try 
                    ' CType of DBNull to Integer throws InvalidCastException, which is the only
                    ' failure this Try handles.
                    Return CType(Me(Me.tableCP_FUNCTIES.NAW_CONTACTPERSOON_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so the
                    ' cause stays visible to whoever catches the StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_CONTACTPERSOON_Id' in table 'CP_FUNCTIES' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row in the table with EnforceConstraints on, a value that matches no
                ' NAW_CONTACTPERSOON_Id fails the NAW_CONTACTPERSOON_CP_FUNCTIES constraint.
                Me(Me.tableCP_FUNCTIES.NAW_CONTACTPERSOON_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CP_FUNCTIERow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table reference taken once in the constructor; all property access below goes
        ''' through it.
        ''' </summary>
        Private tableCP_FUNCTIE As CP_FUNCTIEDataTable
        ''' <summary>
        ''' Called only with the builder the CP_FUNCTIE table passes in, so Me.Table is a
        ''' CP_FUNCTIEDataTable and the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_FUNCTIE = CType(Me.Table,CP_FUNCTIEDataTable)
        End Sub
        ''' <summary>
        ''' Link to the CP_FUNCTIES group. Deleting that group row deletes this row too through the
        ''' cascade rule on CP_FUNCTIES_CP_FUNCTIE.
        ''' </summary>
        Public Property CP_FUNCTIES_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCP_FUNCTIE.CP_FUNCTIES_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Raised for a row whose CP_FUNCTIES_Id was never set or was cleared to
                    ' DBNull, for example a row still waiting to be linked.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_FUNCTIES_Id' in table 'CP_FUNCTIE' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a group number such as 2 links the row to the CP_FUNCTIES row whose
                ' key is 2; no such row means a constraint failure once the row is in the table.
                Me(Me.tableCP_FUNCTIE.CP_FUNCTIES_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CP_SELECTIESRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table, set in the constructor and used by all three properties.
        ''' </summary>
        Private tableCP_SELECTIES As CP_SELECTIESDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_SELECTIES = CType(Me.Table,CP_SELECTIESDataTable)
        End Sub
        ''' <summary>
        ''' The action column is a nullable String. Reading it while it is DBNull throws
        ''' StrongTypingException, so callers that allow an empty value must test the cell for
        ''' DBNull before reading the property.
        ''' </summary>
        Public Property action() As String
            Get
                Try 
                    Return CType(Me(Me.tableCP_SELECTIES.actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and table as they stand, which makes the
                    ' failing cell easy to find in an exception log.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'action' in table 'CP_SELECTIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_SELECTIES.actionColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The group key has no DBNull guard in its getter; NAW_CONTACTPERSOON_Id below does have
        ''' one.
        ''' </summary>
        Public Property CP_SELECTIES_Id() As Integer
            Get
                Return CType(Me(Me.tableCP_SELECTIES.CP_SELECTIES_IdColumn),Integer)
            End Get
            Set
                ' On a row in the table, a new value cascades into the CP_SELECTIE rows that held
                ' the old one.
                Me(Me.tableCP_SELECTIES.CP_SELECTIES_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the NAW_CONTACTPERSOON row owning this group, guarded against DBNull in the same
        ''' way as CP_FUNCTIESRow.NAW_CONTACTPERSOON_Id.
        ''' </summary>
        Public Property NAW_CONTACTPERSOON_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCP_SELECTIES.NAW_CONTACTPERSOON_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_CONTACTPERSOON_Id' in table 'CP_SELECTIES' is DBNull.", e)
                End Try
            End Get
            Set
                ' A value with no matching NAW_CONTACTPERSOON_Id breaks
                ' NAW_CONTACTPERSOON_CP_SELECTIES once the row is in the table and constraints are
                ' enforced.
                Me(Me.tableCP_SELECTIES.NAW_CONTACTPERSOON_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CP_SELECTIERow
        ''' <summary>
        ''' Caches the owning table as a CP_SELECTIEDataTable; Me.Table is the table whose
        ''' NewRowFromBuilder supplied the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_SELECTIE = CType(Me.Table,CP_SELECTIEDataTable)
        End Sub
    End Class
    
    Partial Public Class NAW_VERZENDADRESRow
        ''' <summary>
        ''' The row's own key. The getter has no DBNull guard, so it expects the key cell to hold a
        ''' value.
        ''' </summary>
        Public Property NAW_VERZENDADRES_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_VERZENDADRES.NAW_VERZENDADRES_IdColumn),Integer)
            End Get
            Set
                ' Changing this key on a row in the table cascades into ADR_VRIJERUBRIEKEN rows
                ' through NAW_VERZENDADRES_ADR_VRIJERUBRIEKEN. Changing 1 to 6, for example,
                ' rewrites every ADR_VRIJERUBRIEKEN row whose NAW_VERZENDADRES_Id is 1.
                Me(Me.tableNAW_VERZENDADRES.NAW_VERZENDADRES_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the NAW_VERZENDADRESSEN group. A DBNull value turns into a StrongTypingException
        ''' when read.
        ''' </summary>
        Public Property NAW_VERZENDADRESSEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.NAW_VERZENDADRESSEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_VERZENDADRESSEN_Id' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                ' While constraints are enforced, the value must match a NAW_VERZENDADRESSEN_Id
                ' for a row already in the table.
                Me(Me.tableNAW_VERZENDADRES.NAW_VERZENDADRESSEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class ADR_VRIJERUBRIEKENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning ADR_VRIJERUBRIEKEN table, cached so each property reads
        ''' its column field directly.
        ''' </summary>
        Private tableADR_VRIJERUBRIEKEN As ADR_VRIJERUBRIEKENDataTable
        ''' <summary>
        ''' Runs for each row the ADR_VRIJERUBRIEKEN table creates, so the cast of Me.Table matches
        ''' that table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableADR_VRIJERUBRIEKEN = CType(Me.Table,ADR_VRIJERUBRIEKENDataTable)
        End Sub
        ''' <summary>
        ''' Group key read without a DBNull guard. ADR_VRIJERUBRIEK rows refer to it through their
        ''' ADR_VRIJERUBRIEKEN_Id.
        ''' </summary>
        Public Property ADR_VRIJERUBRIEKEN_Id() As Integer
            Get
                Return CType(Me(Me.tableADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_IdColumn),Integer)
            End Get
            Set
                ' A changed key cascades into the ADR_VRIJERUBRIEK rows that held the old value.
                Me(Me.tableADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link upward to the owning NAW_VERZENDADRES row. It may be DBNull, in which case reading
        ''' it raises StrongTypingException.
        ''' </summary>
        Public Property NAW_VERZENDADRES_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_VERZENDADRES_Id' in table 'ADR_VRIJERUBRIEKEN' is DBNull.", e)
                End Try
            End Get
            Set
                ' A value with no matching NAW_VERZENDADRES_Id fails the
                ' NAW_VERZENDADRES_ADR_VRIJERUBRIEKEN constraint once the row is in the table.
                Me(Me.tableADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class ADR_VRIJERUBRIEKRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning table, taken once so the name and value properties avoid
        ''' column lookups by string.
        ''' </summary>
        Private tableADR_VRIJERUBRIEK As ADR_VRIJERUBRIEKDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableADR_VRIJERUBRIEK = CType(Me.Table,ADR_VRIJERUBRIEKDataTable)
        End Sub
        ''' <summary>
        ''' A free-field name. The String can be DBNull, and reading it then throws
        ''' StrongTypingException, so callers check the cell first when a row may be incomplete.
        ''' </summary>
        Public Property ADR_VRIJERUBRIEK_NAAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_NAAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_VRIJERUBRIEK_NAAM' in table 'ADR_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_NAAMColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The free-field value, paired with ADR_VRIJERUBRIEK_NAAM on the same row and guarded
        ''' against DBNull the same way.
        ''' </summary>
        Public Property ADR_VRIJERUBRIEK_WAARDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_VRIJERUBRIEK_WAARDE' in table 'ADR_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDEColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the ADR_VRIJERUBRIEKEN group. Deleting the group cascades into this row.
        ''' </summary>
        Public Property ADR_VRIJERUBRIEKEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_VRIJERUBRIEKEN_Id' in table 'ADR_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                ' While constraints are enforced, the number assigned must exist as an
                ' ADR_VRIJERUBRIEKEN_Id.
                Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_SELECTIESRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning NAW_SELECTIES table, set once in the constructor.
        ''' </summary>
        Private tableNAW_SELECTIES As NAW_SELECTIESDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_SELECTIES = CType(Me.Table,NAW_SELECTIESDataTable)
        End Sub
        ''' <summary>
        ''' Nullable String column like CP_SELECTIESRow.action. A DBNull cell throws
        ''' StrongTypingException when read rather than returning Nothing.
        ''' </summary>
        Public Property action() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_SELECTIES.actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'action' in table 'NAW_SELECTIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_SELECTIES.actionColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Group key without a DBNull guard; NAW_SELECTIE rows refer to it.
        ''' </summary>
        Public Property NAW_SELECTIES_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn),Integer)
            End Get
            Set
                ' A new value cascades into NAW_SELECTIE rows through NAW_SELECTIES_NAW_SELECTIE.
                Me(Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to RELATIE, nullable and guarded: a group not yet attached to a RELATIE row throws
        ''' StrongTypingException when this is read.
        ''' </summary>
        Public Property RELATIE_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_SELECTIES.RELATIE_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELATIE_Id' in table 'NAW_SELECTIES' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value must match an existing RELATIE_Id once the row is in the table and
                ' EnforceConstraints is on.
                Me(Me.tableNAW_SELECTIES.RELATIE_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_DOCUMENTENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning NAW_DOCUMENTEN table, used by both key properties.
        ''' </summary>
        Private tableNAW_DOCUMENTEN As NAW_DOCUMENTENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_DOCUMENTEN = CType(Me.Table,NAW_DOCUMENTENDataTable)
        End Sub
        ''' <summary>
        ''' Parent key for two tables, NAW_DOCUMENT and NAW_DOCUMENT_INSTELLING. The getter has no
        ''' DBNull guard.
        ''' </summary>
        Public Property NAW_DOCUMENTEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn),Integer)
            End Get
            Set
                ' On a row in the table, a changed key cascades into both child tables. Changing 0
                ' to 3 rewrites the NAW_DOCUMENTEN_Id of every NAW_DOCUMENT and
                ' NAW_DOCUMENT_INSTELLING row that held 0.
                Me(Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to RELATIE, guarded against DBNull with a StrongTypingException.
        ''' </summary>
        Public Property RELATIE_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_DOCUMENTEN.RELATIE_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELATIE_Id' in table 'NAW_DOCUMENTEN' is DBNull.", e)
                End Try
            End Get
            Set
                ' While constraints are enforced, an unmatched RELATIE_Id fails
                ' RELATIE_NAW_DOCUMENTEN once the row is in the table.
                Me(Me.tableNAW_DOCUMENTEN.RELATIE_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_DOCUMENTRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning NAW_DOCUMENT table, cached at construction.
        ''' </summary>
        Private tableNAW_DOCUMENT As NAW_DOCUMENTDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_DOCUMENT = CType(Me.Table,NAW_DOCUMENTDataTable)
        End Sub
        ''' <summary>
        ''' Link to the NAW_DOCUMENTEN group, the only key property here. Reading a DBNull value
        ''' raises StrongTypingException.
        ''' </summary>
        Public Property NAW_DOCUMENTEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_DOCUMENT.NAW_DOCUMENTEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_DOCUMENTEN_Id' in table 'NAW_DOCUMENT' is DBNull.", e)
                End Try
            End Get
            Set
                ' A group number with no NAW_DOCUMENTEN row fails NAW_DOCUMENTEN_NAW_DOCUMENT
                ' while EnforceConstraints is on.
                Me(Me.tableNAW_DOCUMENT.NAW_DOCUMENTEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_DOCUMENT_INSTELLINGRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning NAW_DOCUMENT_INSTELLING table.
        ''' </summary>
        Private tableNAW_DOCUMENT_INSTELLING As NAW_DOCUMENT_INSTELLINGDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_DOCUMENT_INSTELLING = CType(Me.Table,NAW_DOCUMENT_INSTELLINGDataTable)
        End Sub
        ''' <summary>
        ''' Own key, read without a DBNull guard. It is the parent side of
        ''' NAW_DOCUMENT_INSTELLING_DOC_REGELS.
        ''' </summary>
        Public Property NAW_DOCUMENT_INSTELLING_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_IdColumn),Integer)
            End Get
            Set
                ' A changed key cascades into DOC_REGELS rows, and a DOC_REGELS key change would
                ' in turn cascade into DOC_REGEL.
                Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to NAW_DOCUMENTEN, shared in meaning with NAW_DOCUMENTRow.NAW_DOCUMENTEN_Id. Both
        ''' point at the same group table.
        ''' </summary>
        Public Property NAW_DOCUMENTEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_DOCUMENTEN_Id' in table 'NAW_DOCUMENT_INSTELLING' is DBNull.", e)
                End Try
            End Get
            Set
                ' While constraints are enforced, the value must match a NAW_DOCUMENTEN_Id already
                ' in the table.
                Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class DOC_REGELSRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning DOC_REGELS table.
        ''' </summary>
        Private tableDOC_REGELS As DOC_REGELSDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOC_REGELS = CType(Me.Table,DOC_REGELSDataTable)
        End Sub
        ''' <summary>
        ''' The column is created with AllowDBNull False and AutoIncrement in
        ''' DOC_REGELSDataTable.InitClass. A row made by NewDOC_REGELSRow therefore already holds a
        ''' number, which is why this getter has no DBNull guard.
        ''' </summary>
        Public Property DOC_REGELS_Id() As Integer
            Get
                Return CType(Me(Me.tableDOC_REGELS.DOC_REGELS_IdColumn),Integer)
            End Get
            Set
                ' The value must stay unique because DOC_REGELS_Id is the primary key. A changed
                ' value cascades into DOC_REGEL rows.
                Me(Me.tableDOC_REGELS.DOC_REGELS_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to NAW_DOCUMENT_INSTELLING. The column allows DBNull, which this getter reports
        ''' with StrongTypingException.
        ''' </summary>
        Public Property NAW_DOCUMENT_INSTELLING_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_DOCUMENT_INSTELLING_Id' in table 'DOC_REGELS' is DBNull.", e)
                End Try
            End Get
            Set
                ' While constraints are enforced, the assigned number must match an existing
                ' NAW_DOCUMENT_INSTELLING_Id.
                Me(Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class DOC_REGELRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning DOC_REGEL table, set once per row.
        ''' </summary>
        Private tableDOC_REGEL As DOC_REGELDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOC_REGEL = CType(Me.Table,DOC_REGELDataTable)
        End Sub
        ''' <summary>
        ''' Link to the DOC_REGELS group. Deleting that group row removes this row through the
        ''' cascade rule.
        ''' </summary>
        Public Property DOC_REGELS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOC_REGEL.DOC_REGELS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_REGELS_Id' in table 'DOC_REGEL' is DBNull.", e)
                End Try
            End Get
            Set
                ' An unmatched value fails DOC_REGELS_DOC_REGEL once the row is in the table and
                ' constraints are enforced.
                Me(Me.tableDOC_REGEL.DOC_REGELS_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_VRIJERUBRIEKENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning NAW_VRIJERUBRIEKEN table.
        ''' </summary>
        Private tableNAW_VRIJERUBRIEKEN As NAW_VRIJERUBRIEKENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VRIJERUBRIEKEN = CType(Me.Table,NAW_VRIJERUBRIEKENDataTable)
        End Sub
        ''' <summary>
        ''' Group key without a DBNull guard; NAW_VRIJERUBRIEK rows carry it as their link.
        ''' </summary>
        Public Property NAW_VRIJERUBRIEKEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn),Integer)
            End Get
            Set
                ' A changed key cascades into every NAW_VRIJERUBRIEK row that held the old value.
                Me(Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to RELATIE. A DBNull value is reported as StrongTypingException rather than
        ''' returned.
        ''' </summary>
        Public Property RELATIE_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VRIJERUBRIEKEN.RELATIE_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELATIE_Id' in table 'NAW_VRIJERUBRIEKEN' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value must match an existing RELATIE_Id while constraints are enforced and
                ' the row is in the table.
                Me(Me.tableNAW_VRIJERUBRIEKEN.RELATIE_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_VRIJERUBRIEKRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning NAW_VRIJERUBRIEK table.
        ''' </summary>
        Private tableNAW_VRIJERUBRIEK As NAW_VRIJERUBRIEKDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VRIJERUBRIEK = CType(Me.Table,NAW_VRIJERUBRIEKDataTable)
        End Sub
        ''' <summary>
        ''' Free-field name as a nullable String. Reading a DBNull cell throws, so code that
        ''' tolerates blank names must test the cell first.
        ''' </summary>
        Public Property NAW_VRIJERUBRIEK_NAAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_NAAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_VRIJERUBRIEK_NAAM' in table 'NAW_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_NAAMColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Free-field value, paired with NAW_VRIJERUBRIEK_NAAM on the same row and guarded against
        ''' DBNull the same way.
        ''' </summary>
        Public Property NAW_VRIJERUBRIEK_WAARDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_VRIJERUBRIEK_WAARDE' in table 'NAW_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDEColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the NAW_VRIJERUBRIEKEN group. A cascade delete from that group or from RELATIE
        ''' removes this row.
        ''' </summary>
        Public Property NAW_VRIJERUBRIEKEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_VRIJERUBRIEKEN_Id' in table 'NAW_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                ' While constraints are enforced, the number assigned must exist as a
                ' NAW_VRIJERUBRIEKEN_Id.
                Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_VESTIGINGADRES row events: the typed row plus the DataRowAction that
    ''' triggered the event. Both values are fixed at construction, and the class offers only
    ''' read-only access to them.
    ''' </summary>
    Public Class NAW_VESTIGINGADRESRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_VESTIGINGADRESRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments as given; neither is checked here, so a Nothing row is passed
        ''' through to handlers unchanged.
        ''' </summary>
        Public Sub New(ByVal row As NAW_VESTIGINGADRESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the row exactly as passed to the constructor, already typed, so handlers need no
        ''' cast from DataRow.
        ''' </summary>
        Public ReadOnly Property Row() As NAW_VESTIGINGADRESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Tells handlers what happened to the row, for example Add, Change or Delete, as a
        ''' System.Data.DataRowAction value.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a NAW_CORRESPONDENTIEADRES row and its DataRowAction to handlers of that table's row
    ''' events; built once and then read-only.
    ''' </summary>
    Public Class NAW_CORRESPONDENTIEADRESRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_CORRESPONDENTIEADRESRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Keeps the row and action unchanged; they are exposed through Row and Action.
        ''' </summary>
        Public Sub New(ByVal row As NAW_CORRESPONDENTIEADRESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_CORRESPONDENTIEADRESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_CONTACTPERSOON rows, used with NAW_CONTACTPERSOONRowChangeEventHandler.
    ''' It holds the typed contact row and the action applied to it.
    ''' </summary>
    Public Class NAW_CONTACTPERSOONRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_CONTACTPERSOONRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' The row and action are captured at construction and cannot be replaced afterwards.
        ''' </summary>
        Public Sub New(ByVal row As NAW_CONTACTPERSOONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_CONTACTPERSOONRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for CP_FUNCTIES group rows, pairing the typed row with its DataRowAction.
    ''' </summary>
    Public Class CP_FUNCTIESRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CP_FUNCTIESRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As CP_FUNCTIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As CP_FUNCTIESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for CP_FUNCTIE rows, the level below CP_FUNCTIES. Handlers see the typed row and
    ''' the action.
    ''' </summary>
    Public Class CP_FUNCTIERowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CP_FUNCTIERow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As CP_FUNCTIERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As CP_FUNCTIERow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a CP_SELECTIES row and its DataRowAction. A handler can read the row's action column
    ''' through Row.action, which is a separate thing from this class's Action property.
    ''' </summary>
    Public Class CP_SELECTIESRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CP_SELECTIESRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As CP_SELECTIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As CP_SELECTIESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for CP_SELECTIE rows; Row returns the typed row given to the constructor.
    ''' </summary>
    Public Class CP_SELECTIERowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CP_SELECTIERow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As CP_SELECTIERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As CP_SELECTIERow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for CP_VRIJERUBRIEKEN group rows, holding the row and the DataRowAction.
    ''' </summary>
    Public Class CP_VRIJERUBRIEKENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CP_VRIJERUBRIEKENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As CP_VRIJERUBRIEKENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As CP_VRIJERUBRIEKENRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for CP_VRIJERUBRIEK rows, used with CP_VRIJERUBRIEKRowChangeEventHandler.
    ''' </summary>
    Public Class CP_VRIJERUBRIEKRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CP_VRIJERUBRIEKRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As CP_VRIJERUBRIEKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As CP_VRIJERUBRIEKRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_VERZENDADRESSEN group rows, the typed row and its action fixed at
    ''' construction.
    ''' </summary>
    Public Class NAW_VERZENDADRESSENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_VERZENDADRESSENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_VERZENDADRESSENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_VERZENDADRESSENRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_VERZENDADRES rows. Through Row a handler can read NAW_VERZENDADRES_Id and
    ''' NAW_VERZENDADRESSEN_Id directly.
    ''' </summary>
    Public Class NAW_VERZENDADRESRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_VERZENDADRESRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_VERZENDADRESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_VERZENDADRESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for ADR_VRIJERUBRIEKEN rows, the free-field groups under NAW_VERZENDADRES.
    ''' </summary>
    Public Class ADR_VRIJERUBRIEKENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ADR_VRIJERUBRIEKENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ADR_VRIJERUBRIEKENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ADR_VRIJERUBRIEKENRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for ADR_VRIJERUBRIEK rows. A handler reading Row.ADR_VRIJERUBRIEK_NAAM must allow
    ''' for the StrongTypingException that a DBNull cell causes.
    ''' </summary>
    Public Class ADR_VRIJERUBRIEKRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ADR_VRIJERUBRIEKRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ADR_VRIJERUBRIEKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ADR_VRIJERUBRIEKRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_SELECTIES group rows, pairing the row with the DataRowAction.
    ''' </summary>
    Public Class NAW_SELECTIESRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_SELECTIESRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_SELECTIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_SELECTIESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_SELECTIE rows, used with NAW_SELECTIERowChangeEventHandler.
    ''' </summary>
    Public Class NAW_SELECTIERowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_SELECTIERow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_SELECTIERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_SELECTIERow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_BANKREKENINGEN group rows; the row and action are read-only after
    ''' construction.
    ''' </summary>
    Public Class NAW_BANKREKENINGENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_BANKREKENINGENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_BANKREKENINGENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_BANKREKENINGENRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument type of the four NAW_BANKREKENING events declared on NAW_BANKREKENINGDataTable:
    ''' RowChanging, RowChanged, RowDeleting and RowDeleted. Action tells a handler which kind of
    ''' change it is looking at.
    ''' </summary>
    Public Class NAW_BANKREKENINGRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_BANKREKENINGRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the row and action; handlers of all four NAW_BANKREKENING events read them
        ''' through the same two properties.
        ''' </summary>
        Public Sub New(ByVal row As NAW_BANKREKENINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_BANKREKENINGRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_DOCUMENTEN group rows, the parent of both NAW_DOCUMENT and
    ''' NAW_DOCUMENT_INSTELLING.
    ''' </summary>
    Public Class NAW_DOCUMENTENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_DOCUMENTENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_DOCUMENTENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_DOCUMENTENRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_DOCUMENT rows, holding the typed row and the action.
    ''' </summary>
    Public Class NAW_DOCUMENTRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_DOCUMENTRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_DOCUMENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_DOCUMENTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_DOCUMENT_INSTELLING rows, fixed at construction like the other argument
    ''' classes.
    ''' </summary>
    Public Class NAW_DOCUMENT_INSTELLINGRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_DOCUMENT_INSTELLINGRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_DOCUMENT_INSTELLINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_DOCUMENT_INSTELLINGRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for DOC_REGELS group rows, pairing the typed row with its DataRowAction.
    ''' </summary>
    Public Class DOC_REGELSRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DOC_REGELSRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As DOC_REGELSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As DOC_REGELSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument type of DOC_REGELRowChanging and DOC_REGELRowChanged on DOC_REGELDataTable. A
    ''' handler reads the line through Row and the kind of change through Action.
    ''' </summary>
    Public Class DOC_REGELRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DOC_REGELRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Keeps the given row and action; no copy of the row is made, so Row refers to the live
        ''' DOC_REGEL row.
        ''' </summary>
        Public Sub New(ByVal row As DOC_REGELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As DOC_REGELRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_VRIJERUBRIEKEN group rows, the free-field groups directly under RELATIE.
    ''' </summary>
    Public Class NAW_VRIJERUBRIEKENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_VRIJERUBRIEKENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_VRIJERUBRIEKENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_VRIJERUBRIEKENRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for NAW_VRIJERUBRIEK rows. Reading Row.NAW_VRIJERUBRIEK_WAARDE in a handler
    ''' throws StrongTypingException when the cell is DBNull.
    ''' </summary>
    Public Class NAW_VRIJERUBRIEKRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_VRIJERUBRIEKRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Captures the row and action once; Row and Action below only read them back.
        ''' </summary>
        Public Sub New(ByVal row As NAW_VRIJERUBRIEKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_VRIJERUBRIEKRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
