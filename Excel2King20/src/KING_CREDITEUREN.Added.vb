' The members of KING_CREDITEUREN that none of its first-commit pieces holds, written in the style of the
' generated pieces beside them (without their attribute lines): only what those pieces and the
' match sub use. Columns of tables without an InitClass piece come from their callers and Row pieces.
Partial Public Class KING_CREDITEUREN
    ''' <summary>
    ''' Passes true, so both the table fields and each table's own column fields are read again.
    ''' This is the form SchemaChanged calls after a removal, which keeps every cached field in step
    ''' with the live Tables and Relations collections of the base DataSet.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    ''' <summary>
    ''' Rebinds the cached table and relation fields to whatever the base DataSet collections hold
    ''' now, looking each one up by name; nothing is created here. With initTable False, only the
    ''' table and relation fields are refreshed and each table keeps the column fields it already
    ''' had. That is sound only while the tables' columns are the same objects they were when last
    ''' bound.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables(name) yields Nothing when no table has that name, and CType of Nothing stays
        ' Nothing, so a schema without CREDITEUREN leaves the field empty instead of failing. A
        ' table of that name that is not a CREDITEURENDataTable would throw InvalidCastException
        ' here instead.
        Me.tableCREDITEUREN = CType(MyBase.Tables("CREDITEUREN"),CREDITEURENDataTable)
        If (initTable = true) Then
            ' Guards the next call: after a removal, or with a partial schema, the field is
            ' Nothing, and calling InitVars through it would throw NullReferenceException.
            If (Not (Me.tableCREDITEUREN) Is Nothing) Then
                ' The table reads its column fields again from its own Columns collection by name,
                ' so properties such as CREDITEUREN_IdColumn return the columns that are really
                ' present, or Nothing where a name is absent.
                Me.tableCREDITEUREN.InitVars
            End If
        End If
        ' CREDITEUR is the only table that a relation places directly under CREDITEUREN. Nine
        ' relations rebound below use its CREDITEUR_Id as their parent key, so most of the schema
        ' depends on this field being bound.
        Me.tableCREDITEUR = CType(MyBase.Tables("CREDITEUR"),CREDITEURDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCREDITEUR) Is Nothing) Then
                Me.tableCREDITEUR.InitVars
            End If
        End If
        ' NAW_VESTIGINGADRES and the NAW_CORRESPONDENTIEADRES table bound next are leaves: each
        ' hangs directly under CREDITEUR and is the parent in no relation of this set.
        Me.tableNAW_VESTIGINGADRES = CType(MyBase.Tables("NAW_VESTIGINGADRES"),NAW_VESTIGINGADRESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_VESTIGINGADRES) Is Nothing) Then
                Me.tableNAW_VESTIGINGADRES.InitVars
            End If
        End If
        Me.tableNAW_CORRESPONDENTIEADRES = CType(MyBase.Tables("NAW_CORRESPONDENTIEADRES"),NAW_CORRESPONDENTIEADRESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_CORRESPONDENTIEADRES) Is Nothing) Then
                Me.tableNAW_CORRESPONDENTIEADRES.InitVars
            End If
        End If
        ' NAW_CONTACTPERSONEN starts the contact branch. Below it come NAW_CONTACTPERSOON, then
        ' the six CP_ tables bound in the next steps, and each level is linked through the level
        ' above by that level's own Id column.
        Me.tableNAW_CONTACTPERSONEN = CType(MyBase.Tables("NAW_CONTACTPERSONEN"),NAW_CONTACTPERSONENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_CONTACTPERSONEN) Is Nothing) Then
                Me.tableNAW_CONTACTPERSONEN.InitVars
            End If
        End If
        ' NAW_CONTACTPERSOON is the parent of three collections side by side (CP_FUNCTIES,
        ' CP_SELECTIES and CP_VRIJERUBRIEKEN), all keyed on its NAW_CONTACTPERSOON_Id.
        Me.tableNAW_CONTACTPERSOON = CType(MyBase.Tables("NAW_CONTACTPERSOON"),NAW_CONTACTPERSOONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_CONTACTPERSOON) Is Nothing) Then
                Me.tableNAW_CONTACTPERSOON.InitVars
            End If
        End If
        Me.tableCP_FUNCTIES = CType(MyBase.Tables("CP_FUNCTIES"),CP_FUNCTIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCP_FUNCTIES) Is Nothing) Then
                Me.tableCP_FUNCTIES.InitVars
            End If
        End If
        Me.tableCP_FUNCTIE = CType(MyBase.Tables("CP_FUNCTIE"),CP_FUNCTIEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCP_FUNCTIE) Is Nothing) Then
                Me.tableCP_FUNCTIE.InitVars
            End If
        End If
        Me.tableCP_SELECTIES = CType(MyBase.Tables("CP_SELECTIES"),CP_SELECTIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCP_SELECTIES) Is Nothing) Then
                Me.tableCP_SELECTIES.InitVars
            End If
        End If
        Me.tableCP_SELECTIE = CType(MyBase.Tables("CP_SELECTIE"),CP_SELECTIEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCP_SELECTIE) Is Nothing) Then
                Me.tableCP_SELECTIE.InitVars
            End If
        End If
        Me.tableCP_VRIJERUBRIEKEN = CType(MyBase.Tables("CP_VRIJERUBRIEKEN"),CP_VRIJERUBRIEKENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCP_VRIJERUBRIEKEN) Is Nothing) Then
                Me.tableCP_VRIJERUBRIEKEN.InitVars
            End If
        End If
        Me.tableCP_VRIJERUBRIEK = CType(MyBase.Tables("CP_VRIJERUBRIEK"),CP_VRIJERUBRIEKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCP_VRIJERUBRIEK) Is Nothing) Then
                Me.tableCP_VRIJERUBRIEK.InitVars
            End If
        End If
        ' The shipping addresses form their own four-table chain: NAW_VERZENDADRESSEN under
        ' CREDITEUR, NAW_VERZENDADRES under that, and then ADR_VRIJERUBRIEKEN and
        ' ADR_VRIJERUBRIEK, bound next, under each address.
        Me.tableNAW_VERZENDADRESSEN = CType(MyBase.Tables("NAW_VERZENDADRESSEN"),NAW_VERZENDADRESSENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_VERZENDADRESSEN) Is Nothing) Then
                Me.tableNAW_VERZENDADRESSEN.InitVars
            End If
        End If
        Me.tableNAW_VERZENDADRES = CType(MyBase.Tables("NAW_VERZENDADRES"),NAW_VERZENDADRESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_VERZENDADRES) Is Nothing) Then
                Me.tableNAW_VERZENDADRES.InitVars
            End If
        End If
        ' ADR_VRIJERUBRIEKEN hangs under a single shipping address, not under the creditor; its
        ' link column is NAW_VERZENDADRES_Id.
        Me.tableADR_VRIJERUBRIEKEN = CType(MyBase.Tables("ADR_VRIJERUBRIEKEN"),ADR_VRIJERUBRIEKENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableADR_VRIJERUBRIEKEN) Is Nothing) Then
                Me.tableADR_VRIJERUBRIEKEN.InitVars
            End If
        End If
        Me.tableADR_VRIJERUBRIEK = CType(MyBase.Tables("ADR_VRIJERUBRIEK"),ADR_VRIJERUBRIEKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableADR_VRIJERUBRIEK) Is Nothing) Then
                Me.tableADR_VRIJERUBRIEK.InitVars
            End If
        End If
        Me.tableNAW_SELECTIES = CType(MyBase.Tables("NAW_SELECTIES"),NAW_SELECTIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_SELECTIES) Is Nothing) Then
                Me.tableNAW_SELECTIES.InitVars
            End If
        End If
        Me.tableNAW_SELECTIE = CType(MyBase.Tables("NAW_SELECTIE"),NAW_SELECTIEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_SELECTIE) Is Nothing) Then
                Me.tableNAW_SELECTIE.InitVars
            End If
        End If
        ' The InitVars that runs for NAW_BANKREKENINGEN here is shown in its table class below and
        ' reads back two columns: NAW_BANKREKENINGEN_Id and CREDITEUR_Id.
        Me.tableNAW_BANKREKENINGEN = CType(MyBase.Tables("NAW_BANKREKENINGEN"),NAW_BANKREKENINGENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_BANKREKENINGEN) Is Nothing) Then
                Me.tableNAW_BANKREKENINGEN.InitVars
            End If
        End If
        Me.tableNAW_BANKREKENING = CType(MyBase.Tables("NAW_BANKREKENING"),NAW_BANKREKENINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_BANKREKENING) Is Nothing) Then
                Me.tableNAW_BANKREKENING.InitVars
            End If
        End If
        ' The documents branch runs four tables deep below CREDITEUR, bound in this order:
        ' NAW_DOCUMENTEN, NAW_DOCUMENT_INSTELLING, DOC_REGELS and DOC_REGEL. Each child links to
        ' its parent's own Id column.
        Me.tableNAW_DOCUMENTEN = CType(MyBase.Tables("NAW_DOCUMENTEN"),NAW_DOCUMENTENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_DOCUMENTEN) Is Nothing) Then
                Me.tableNAW_DOCUMENTEN.InitVars
            End If
        End If
        Me.tableNAW_DOCUMENT_INSTELLING = CType(MyBase.Tables("NAW_DOCUMENT_INSTELLING"),NAW_DOCUMENT_INSTELLINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_DOCUMENT_INSTELLING) Is Nothing) Then
                Me.tableNAW_DOCUMENT_INSTELLING.InitVars
            End If
        End If
        Me.tableDOC_REGELS = CType(MyBase.Tables("DOC_REGELS"),DOC_REGELSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOC_REGELS) Is Nothing) Then
                Me.tableDOC_REGELS.InitVars
            End If
        End If
        Me.tableDOC_REGEL = CType(MyBase.Tables("DOC_REGEL"),DOC_REGELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOC_REGEL) Is Nothing) Then
                Me.tableDOC_REGEL.InitVars
            End If
        End If
        ' NAW_AFLEVERDAGEN and NAW_AFLEVERDAG make a two-level pair under CREDITEUR, with the same
        ' collection-then-item shape as the selection and bank account pairs.
        Me.tableNAW_AFLEVERDAGEN = CType(MyBase.Tables("NAW_AFLEVERDAGEN"),NAW_AFLEVERDAGENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_AFLEVERDAGEN) Is Nothing) Then
                Me.tableNAW_AFLEVERDAGEN.InitVars
            End If
        End If
        Me.tableNAW_AFLEVERDAG = CType(MyBase.Tables("NAW_AFLEVERDAG"),NAW_AFLEVERDAGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_AFLEVERDAG) Is Nothing) Then
                Me.tableNAW_AFLEVERDAG.InitVars
            End If
        End If
        ' NAW_VRIJERUBRIEKEN and NAW_VRIJERUBRIEK close the list. The InitVars for
        ' NAW_VRIJERUBRIEKEN appears in its table class below and rebinds NAW_VRIJERUBRIEKEN_Id
        ' and CREDITEUR_Id.
        Me.tableNAW_VRIJERUBRIEKEN = CType(MyBase.Tables("NAW_VRIJERUBRIEKEN"),NAW_VRIJERUBRIEKENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_VRIJERUBRIEKEN) Is Nothing) Then
                Me.tableNAW_VRIJERUBRIEKEN.InitVars
            End If
        End If
        Me.tableNAW_VRIJERUBRIEK = CType(MyBase.Tables("NAW_VRIJERUBRIEK"),NAW_VRIJERUBRIEKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_VRIJERUBRIEK) Is Nothing) Then
                Me.tableNAW_VRIJERUBRIEK.InitVars
            End If
        End If
        ' Relations are found by the same names InitClass gives them, so renaming one there
        ' without renaming it here leaves this field Nothing. These assignments run whatever
        ' initTable says, because that flag only concerns the tables' column fields.
        Me.relationCREDITEUREN_CREDITEUR = Me.Relations("CREDITEUREN_CREDITEUR")
        Me.relationCREDITEUR_NAW_VESTIGINGADRES = Me.Relations("CREDITEUR_NAW_VESTIGINGADRES")
        Me.relationCREDITEUR_NAW_CORRESPONDENTIEADRES = Me.Relations("CREDITEUR_NAW_CORRESPONDENTIEADRES")
        Me.relationCREDITEUR_NAW_CONTACTPERSONEN = Me.Relations("CREDITEUR_NAW_CONTACTPERSONEN")
        Me.relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON = Me.Relations("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON")
        Me.relationNAW_CONTACTPERSOON_CP_FUNCTIES = Me.Relations("NAW_CONTACTPERSOON_CP_FUNCTIES")
        Me.relationCP_FUNCTIES_CP_FUNCTIE = Me.Relations("CP_FUNCTIES_CP_FUNCTIE")
        Me.relationNAW_CONTACTPERSOON_CP_SELECTIES = Me.Relations("NAW_CONTACTPERSOON_CP_SELECTIES")
        Me.relationCP_SELECTIES_CP_SELECTIE = Me.Relations("CP_SELECTIES_CP_SELECTIE")
        Me.relationNAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN = Me.Relations("NAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN")
        Me.relationCP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK = Me.Relations("CP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK")
        Me.relationCREDITEUR_NAW_VERZENDADRESSEN = Me.Relations("CREDITEUR_NAW_VERZENDADRESSEN")
        Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES = Me.Relations("NAW_VERZENDADRESSEN_NAW_VERZENDADRES")
        Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN = Me.Relations("NAW_VERZENDADRES_ADR_VRIJERUBRIEKEN")
        Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK = Me.Relations("ADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK")
        Me.relationCREDITEUR_NAW_SELECTIES = Me.Relations("CREDITEUR_NAW_SELECTIES")
        Me.relationNAW_SELECTIES_NAW_SELECTIE = Me.Relations("NAW_SELECTIES_NAW_SELECTIE")
        Me.relationCREDITEUR_NAW_BANKREKENINGEN = Me.Relations("CREDITEUR_NAW_BANKREKENINGEN")
        Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING = Me.Relations("NAW_BANKREKENINGEN_NAW_BANKREKENING")
        Me.relationCREDITEUR_NAW_DOCUMENTEN = Me.Relations("CREDITEUR_NAW_DOCUMENTEN")
        Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING = Me.Relations("NAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING")
        Me.relationNAW_DOCUMENT_INSTELLING_DOC_REGELS = Me.Relations("NAW_DOCUMENT_INSTELLING_DOC_REGELS")
        Me.relationDOC_REGELS_DOC_REGEL = Me.Relations("DOC_REGELS_DOC_REGEL")
        Me.relationCREDITEUR_NAW_AFLEVERDAGEN = Me.Relations("CREDITEUR_NAW_AFLEVERDAGEN")
        Me.relationNAW_AFLEVERDAGEN_NAW_AFLEVERDAG = Me.Relations("NAW_AFLEVERDAGEN_NAW_AFLEVERDAG")
        Me.relationCREDITEUR_NAW_VRIJERUBRIEKEN = Me.Relations("CREDITEUR_NAW_VRIJERUBRIEKEN")
        Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK = Me.Relations("NAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK")
    End Sub
    ''' <summary>
    ''' Builds the whole schema from scratch in three phases that must stay in this order. First it
    ''' creates and adds 28 tables, then it adds 27 foreign keys tying each child's link column to
    ''' its parent's Id column, then it adds one nested DataRelation per foreign key under the same
    ''' name. The constraints and relations read column properties of the tables, so every table
    ''' must already exist when they are built.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written as XML. The empty
        ' Prefix gives that element no namespace prefix.
        Me.DataSetName = "KING_CREDITEUREN"
        Me.Prefix = ""
        ' With EnforceConstraints on, the unique and foreign-key constraints added below are
        ' checked as rows change. A child row whose link value matches no parent Id is refused
        ' with an exception instead of being stored.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization through ISerializable carry the full schema with the
        ' data, so a receiver gets all the tables, constraints and relations together with the
        ' rows.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The parameterless constructors shown further down run their table's InitClass. The key
        ' and link columns that the constraints below refer to therefore exist as soon as each
        ' table is created.
        Me.tableCREDITEUREN = New CREDITEURENDataTable()
        ' Adding ties the table to this set, and it takes the set's CaseSensitive and Locale
        ' unless it overrides them. A second table of the same name would throw
        ' DuplicateNameException, so each name here is used once.
        MyBase.Tables.Add(Me.tableCREDITEUREN)
        ' Tables are added parent before child along each branch. The constraints below need only
        ' that every table is present by the time they are built, not this order.
        Me.tableCREDITEUR = New CREDITEURDataTable()
        MyBase.Tables.Add(Me.tableCREDITEUR)
        Me.tableNAW_VESTIGINGADRES = New NAW_VESTIGINGADRESDataTable()
        MyBase.Tables.Add(Me.tableNAW_VESTIGINGADRES)
        Me.tableNAW_CORRESPONDENTIEADRES = New NAW_CORRESPONDENTIEADRESDataTable()
        MyBase.Tables.Add(Me.tableNAW_CORRESPONDENTIEADRES)
        ' The InitClass of NAW_CONTACTPERSONENDataTable, shown below, gives this table just two
        ' columns: its own auto-increment NAW_CONTACTPERSONEN_Id and the CREDITEUR_Id link column.
        Me.tableNAW_CONTACTPERSONEN = New NAW_CONTACTPERSONENDataTable()
        MyBase.Tables.Add(Me.tableNAW_CONTACTPERSONEN)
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
        ' NAW_BANKREKENINGENDataTable also gets two columns from its InitClass below:
        ' NAW_BANKREKENINGEN_Id as primary key and CREDITEUR_Id as the link to the creditor.
        Me.tableNAW_BANKREKENINGEN = New NAW_BANKREKENINGENDataTable()
        MyBase.Tables.Add(Me.tableNAW_BANKREKENINGEN)
        Me.tableNAW_BANKREKENING = New NAW_BANKREKENINGDataTable()
        MyBase.Tables.Add(Me.tableNAW_BANKREKENING)
        Me.tableNAW_DOCUMENTEN = New NAW_DOCUMENTENDataTable()
        MyBase.Tables.Add(Me.tableNAW_DOCUMENTEN)
        Me.tableNAW_DOCUMENT_INSTELLING = New NAW_DOCUMENT_INSTELLINGDataTable()
        MyBase.Tables.Add(Me.tableNAW_DOCUMENT_INSTELLING)
        Me.tableDOC_REGELS = New DOC_REGELSDataTable()
        MyBase.Tables.Add(Me.tableDOC_REGELS)
        Me.tableDOC_REGEL = New DOC_REGELDataTable()
        MyBase.Tables.Add(Me.tableDOC_REGEL)
        Me.tableNAW_AFLEVERDAGEN = New NAW_AFLEVERDAGENDataTable()
        MyBase.Tables.Add(Me.tableNAW_AFLEVERDAGEN)
        Me.tableNAW_AFLEVERDAG = New NAW_AFLEVERDAGDataTable()
        MyBase.Tables.Add(Me.tableNAW_AFLEVERDAG)
        ' NAW_VRIJERUBRIEKENDataTable is built the same way: an auto-increment primary key
        ' NAW_VRIJERUBRIEKEN_Id plus a CREDITEUR_Id link column, both created in its InitClass
        ' below.
        Me.tableNAW_VRIJERUBRIEKEN = New NAW_VRIJERUBRIEKENDataTable()
        MyBase.Tables.Add(Me.tableNAW_VRIJERUBRIEKEN)
        Me.tableNAW_VRIJERUBRIEK = New NAW_VRIJERUBRIEKDataTable()
        MyBase.Tables.Add(Me.tableNAW_VRIJERUBRIEK)
        ' One variable serves all 27 constraints. Each constraint is fully configured before the
        ' next New replaces the reference, and the child table's Constraints collection keeps its
        ' own reference, so reusing the variable loses nothing.
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' Links CREDITEUREN.CREDITEUREN_Id (parent) to CREDITEUR.CREDITEUREN_Id (child); the
        ' constructor takes the parent columns first and the child columns second. Every
        ' constraint below follows this pattern, with the parent's own Id column on the left and a
        ' column of the same name in the child on the right.
        fkc = New Global.System.Data.ForeignKeyConstraint("CREDITEUREN_CREDITEUR", New Global.System.Data.DataColumn() {Me.tableCREDITEUREN.CREDITEUREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUREN_IdColumn})
        ' A foreign key belongs to the child table's Constraints collection. Adding it while
        ' constraints are enforced checks the rows already present, which cannot fail here because
        ' every table is still empty.
        Me.tableCREDITEUR.Constraints.Add(fkc)
        ' AcceptRejectRule None keeps AcceptChanges and RejectChanges on a parent row from
        ' spreading to its child rows, so each row's pending state is settled on its own.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        ' Cascade on delete: deleting the CREDITEUREN row with Id 0 also deletes every CREDITEUR
        ' row whose CREDITEUREN_Id is 0. Those deletions cascade further through the constraints
        ' of the lower levels.
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        ' Cascade on update: changing a CREDITEUREN_Id from 0 to 5 rewrites the CREDITEUREN_Id of
        ' its CREDITEUR children to 5. The children stay attached instead of breaking the
        ' constraint.
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' From here on, CREDITEUR.CREDITEUR_Id is the parent key for nine tables. This first one
        ' ties each NAW_VESTIGINGADRES row to one creditor row.
        fkc = New Global.System.Data.ForeignKeyConstraint("CREDITEUR_NAW_VESTIGINGADRES", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VESTIGINGADRES.CREDITEUR_IdColumn})
        Me.tableNAW_VESTIGINGADRES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CREDITEUR_NAW_CORRESPONDENTIEADRES", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CORRESPONDENTIEADRES.CREDITEUR_IdColumn})
        Me.tableNAW_CORRESPONDENTIEADRES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Cascades chain down the contact branch. Deleting the CREDITEUR row with Id 3 deletes its
        ' NAW_CONTACTPERSONEN rows through this constraint, their NAW_CONTACTPERSOON rows through
        ' the next one, and so on down to CP_FUNCTIE, CP_SELECTIE and CP_VRIJERUBRIEK.
        fkc = New Global.System.Data.ForeignKeyConstraint("CREDITEUR_NAW_CONTACTPERSONEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSONEN.CREDITEUR_IdColumn})
        Me.tableNAW_CONTACTPERSONEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Here the link column is NAW_CONTACTPERSONEN_Id, the collection row's own key, not
        ' CREDITEUR_Id. A contact person therefore reaches its creditor only through its
        ' NAW_CONTACTPERSONEN parent.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_IdColumn})
        Me.tableNAW_CONTACTPERSOON.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' This is the first of three constraints that share
        ' NAW_CONTACTPERSOON.NAW_CONTACTPERSOON_Id as parent key. Deleting one contact person
        ' cascades into all three of its collections.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_CONTACTPERSOON_CP_FUNCTIES", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_FUNCTIES.NAW_CONTACTPERSOON_IdColumn})
        Me.tableCP_FUNCTIES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Item level under CP_FUNCTIES. Changing a CP_FUNCTIES_Id from 1 to 8 rewrites the
        ' CP_FUNCTIES_Id of its CP_FUNCTIE rows to 8 through the update cascade.
        fkc = New Global.System.Data.ForeignKeyConstraint("CP_FUNCTIES_CP_FUNCTIE", New Global.System.Data.DataColumn() {Me.tableCP_FUNCTIES.CP_FUNCTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_FUNCTIE.CP_FUNCTIES_IdColumn})
        Me.tableCP_FUNCTIE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Second collection under a contact person, linked through the same NAW_CONTACTPERSOON_Id
        ' as CP_FUNCTIES.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_CONTACTPERSOON_CP_SELECTIES", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_SELECTIES.NAW_CONTACTPERSOON_IdColumn})
        Me.tableCP_SELECTIES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' CP_SELECTIE rows belong to one CP_SELECTIES row through CP_SELECTIES_Id and are deleted
        ' together with it.
        fkc = New Global.System.Data.ForeignKeyConstraint("CP_SELECTIES_CP_SELECTIE", New Global.System.Data.DataColumn() {Me.tableCP_SELECTIES.CP_SELECTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_SELECTIE.CP_SELECTIES_IdColumn})
        Me.tableCP_SELECTIE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Third collection under a contact person, again keyed on NAW_CONTACTPERSOON_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_IdColumn})
        Me.tableCP_VRIJERUBRIEKEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' CP_VRIJERUBRIEK rows hang under one CP_VRIJERUBRIEKEN row through CP_VRIJERUBRIEKEN_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("CP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableCP_VRIJERUBRIEKEN.CP_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEKEN_IdColumn})
        Me.tableCP_VRIJERUBRIEK.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Shipping address collections link straight to the creditor through CREDITEUR_Id, like
        ' the other top-level collections under CREDITEUR.
        fkc = New Global.System.Data.ForeignKeyConstraint("CREDITEUR_NAW_VERZENDADRESSEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.CREDITEUR_IdColumn})
        Me.tableNAW_VERZENDADRESSEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Each NAW_VERZENDADRES row names its collection through NAW_VERZENDADRESSEN_Id, the
        ' parent's own key.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_VERZENDADRESSEN_NAW_VERZENDADRES", New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRES.NAW_VERZENDADRESSEN_IdColumn})
        Me.tableNAW_VERZENDADRES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The free-field collection here belongs to one shipping address: ADR_VRIJERUBRIEKEN rows
        ' point at NAW_VERZENDADRES_Id, not at the creditor. Deleting an address deletes its free
        ' fields with it.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_VERZENDADRES_ADR_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRES.NAW_VERZENDADRES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_IdColumn})
        Me.tableADR_VRIJERUBRIEKEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Item level of the address free fields, keyed on ADR_VRIJERUBRIEKEN_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("ADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_IdColumn})
        Me.tableADR_VRIJERUBRIEK.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Selection collection directly under the creditor, on CREDITEUR_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("CREDITEUR_NAW_SELECTIES", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.CREDITEUR_IdColumn})
        Me.tableNAW_SELECTIES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' NAW_SELECTIE rows are tied to their NAW_SELECTIES row by NAW_SELECTIES_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_SELECTIES_NAW_SELECTIE", New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIE.NAW_SELECTIES_IdColumn})
        Me.tableNAW_SELECTIE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Bank account collection under the creditor. Its parent key CREDITEUR_Id matches the
        ' CREDITEUR_Id column created in NAW_BANKREKENINGENDataTable's InitClass.
        fkc = New Global.System.Data.ForeignKeyConstraint("CREDITEUR_NAW_BANKREKENINGEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.CREDITEUR_IdColumn})
        Me.tableNAW_BANKREKENINGEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Each NAW_BANKREKENING row is linked by NAW_BANKREKENINGEN_Id, the primary key that
        ' NAW_BANKREKENINGENDataTable's InitClass makes auto-increment.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_BANKREKENINGEN_NAW_BANKREKENING", New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn})
        Me.tableNAW_BANKREKENING.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Start of the documents branch: NAW_DOCUMENTEN rows hang under the creditor by
        ' CREDITEUR_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("CREDITEUR_NAW_DOCUMENTEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.CREDITEUR_IdColumn})
        Me.tableNAW_DOCUMENTEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' NAW_DOCUMENT_INSTELLING rows belong to one NAW_DOCUMENTEN row through NAW_DOCUMENTEN_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING", New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn})
        Me.tableNAW_DOCUMENT_INSTELLING.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' DOC_REGELS hangs under a NAW_DOCUMENT_INSTELLING row through that row's
        ' NAW_DOCUMENT_INSTELLING_Id. Deleting a creditor cascades through all four document
        ' levels.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_DOCUMENT_INSTELLING_DOC_REGELS", New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn})
        Me.tableDOC_REGELS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Bottom of the documents branch: DOC_REGEL rows link to DOC_REGELS_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("DOC_REGELS_DOC_REGEL", New Global.System.Data.DataColumn() {Me.tableDOC_REGELS.DOC_REGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDOC_REGEL.DOC_REGELS_IdColumn})
        Me.tableDOC_REGEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Collection of NAW_AFLEVERDAG rows under the creditor, on CREDITEUR_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("CREDITEUR_NAW_AFLEVERDAGEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_AFLEVERDAGEN.CREDITEUR_IdColumn})
        Me.tableNAW_AFLEVERDAGEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Each NAW_AFLEVERDAG row links to its collection by NAW_AFLEVERDAGEN_Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_AFLEVERDAGEN_NAW_AFLEVERDAG", New Global.System.Data.DataColumn() {Me.tableNAW_AFLEVERDAGEN.NAW_AFLEVERDAGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_AFLEVERDAG.NAW_AFLEVERDAGEN_IdColumn})
        Me.tableNAW_AFLEVERDAG.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Creditor-level free fields, linked on CREDITEUR_Id, which matches the column
        ' NAW_VRIJERUBRIEKENDataTable's InitClass creates.
        fkc = New Global.System.Data.ForeignKeyConstraint("CREDITEUR_NAW_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.CREDITEUR_IdColumn})
        Me.tableNAW_VRIJERUBRIEKEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Last constraint: NAW_VRIJERUBRIEK rows point at NAW_VRIJERUBRIEKEN_Id, the
        ' auto-increment key of their collection row.
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_IdColumn})
        Me.tableNAW_VRIJERUBRIEK.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Each relation uses the columns of the constraint with the same name and passes False for
        ' createConstraints, so it adds no constraint of its own. The foreign key above, with its
        ' cascade and AcceptReject settings, is the one that is enforced.
        Me.relationCREDITEUREN_CREDITEUR = New Global.System.Data.DataRelation("CREDITEUREN_CREDITEUR", New Global.System.Data.DataColumn() {Me.tableCREDITEUREN.CREDITEUREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUREN_IdColumn}, false)
        ' Nested makes WriteXml write each CREDITEUR element inside its CREDITEUREN element
        ' instead of as a sibling at top level. ReadXml can then link nested elements back to
        ' their parent row through this relation.
        Me.relationCREDITEUREN_CREDITEUR.Nested = true
        ' Adding the relation to the set's Relations lets GetChildRows and GetParentRow walk it,
        ' and lets InitVars find it again by the same name.
        Me.Relations.Add(Me.relationCREDITEUREN_CREDITEUR)
        ' GetChildRows on a CREDITEUR row with this relation returns the NAW_VESTIGINGADRES rows
        ' whose CREDITEUR_Id equals that row's CREDITEUR_Id. For CREDITEUR_Id 3, that is every
        ' address row holding 3.
        Me.relationCREDITEUR_NAW_VESTIGINGADRES = New Global.System.Data.DataRelation("CREDITEUR_NAW_VESTIGINGADRES", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VESTIGINGADRES.CREDITEUR_IdColumn}, false)
        Me.relationCREDITEUR_NAW_VESTIGINGADRES.Nested = true
        Me.Relations.Add(Me.relationCREDITEUR_NAW_VESTIGINGADRES)
        Me.relationCREDITEUR_NAW_CORRESPONDENTIEADRES = New Global.System.Data.DataRelation("CREDITEUR_NAW_CORRESPONDENTIEADRES", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CORRESPONDENTIEADRES.CREDITEUR_IdColumn}, false)
        Me.relationCREDITEUR_NAW_CORRESPONDENTIEADRES.Nested = true
        Me.Relations.Add(Me.relationCREDITEUR_NAW_CORRESPONDENTIEADRES)
        Me.relationCREDITEUR_NAW_CONTACTPERSONEN = New Global.System.Data.DataRelation("CREDITEUR_NAW_CONTACTPERSONEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSONEN.CREDITEUR_IdColumn}, false)
        Me.relationCREDITEUR_NAW_CONTACTPERSONEN.Nested = true
        Me.Relations.Add(Me.relationCREDITEUR_NAW_CONTACTPERSONEN)
        ' Contact persons sit two hops below the creditor. GetChildRows on
        ' CREDITEUR_NAW_CONTACTPERSONEN yields the collection rows, and GetChildRows on this
        ' relation yields the persons in each one.
        Me.relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON = New Global.System.Data.DataRelation("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_IdColumn}, false)
        Me.relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON.Nested = true
        Me.Relations.Add(Me.relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON)
        ' The three relations that start at NAW_CONTACTPERSOON are all nested. In XML, a contact
        ' person's functions, selections and free fields are written as child elements of that
        ' person's element.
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
        ' The shipping address chain is nested at every level, so an address's ADR_VRIJERUBRIEK
        ' elements end up four levels inside the CREDITEUR element.
        Me.relationCREDITEUR_NAW_VERZENDADRESSEN = New Global.System.Data.DataRelation("CREDITEUR_NAW_VERZENDADRESSEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.CREDITEUR_IdColumn}, false)
        Me.relationCREDITEUR_NAW_VERZENDADRESSEN.Nested = true
        Me.Relations.Add(Me.relationCREDITEUR_NAW_VERZENDADRESSEN)
        Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES = New Global.System.Data.DataRelation("NAW_VERZENDADRESSEN_NAW_VERZENDADRES", New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRES.NAW_VERZENDADRESSEN_IdColumn}, false)
        Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES.Nested = true
        Me.Relations.Add(Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES)
        Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN = New Global.System.Data.DataRelation("NAW_VERZENDADRES_ADR_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRES.NAW_VERZENDADRES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_IdColumn}, false)
        Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN.Nested = true
        Me.Relations.Add(Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN)
        Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK = New Global.System.Data.DataRelation("ADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_IdColumn}, false)
        Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK.Nested = true
        Me.Relations.Add(Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK)
        Me.relationCREDITEUR_NAW_SELECTIES = New Global.System.Data.DataRelation("CREDITEUR_NAW_SELECTIES", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.CREDITEUR_IdColumn}, false)
        Me.relationCREDITEUR_NAW_SELECTIES.Nested = true
        Me.Relations.Add(Me.relationCREDITEUR_NAW_SELECTIES)
        Me.relationNAW_SELECTIES_NAW_SELECTIE = New Global.System.Data.DataRelation("NAW_SELECTIES_NAW_SELECTIE", New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIE.NAW_SELECTIES_IdColumn}, false)
        Me.relationNAW_SELECTIES_NAW_SELECTIE.Nested = true
        Me.Relations.Add(Me.relationNAW_SELECTIES_NAW_SELECTIE)
        ' Nested bank accounts: each NAW_BANKREKENING element is written inside its
        ' NAW_BANKREKENINGEN element, which sits inside the creditor.
        Me.relationCREDITEUR_NAW_BANKREKENINGEN = New Global.System.Data.DataRelation("CREDITEUR_NAW_BANKREKENINGEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.CREDITEUR_IdColumn}, false)
        Me.relationCREDITEUR_NAW_BANKREKENINGEN.Nested = true
        Me.Relations.Add(Me.relationCREDITEUR_NAW_BANKREKENINGEN)
        Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING = New Global.System.Data.DataRelation("NAW_BANKREKENINGEN_NAW_BANKREKENING", New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn}, false)
        Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING.Nested = true
        Me.Relations.Add(Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING)
        Me.relationCREDITEUR_NAW_DOCUMENTEN = New Global.System.Data.DataRelation("CREDITEUR_NAW_DOCUMENTEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.CREDITEUR_IdColumn}, false)
        Me.relationCREDITEUR_NAW_DOCUMENTEN.Nested = true
        Me.Relations.Add(Me.relationCREDITEUR_NAW_DOCUMENTEN)
        ' From here the document relations nest four levels deep, so a DOC_REGEL element is
        ' written inside DOC_REGELS, inside NAW_DOCUMENT_INSTELLING, inside NAW_DOCUMENTEN, inside
        ' CREDITEUR.
        Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING = New Global.System.Data.DataRelation("NAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING", New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn}, false)
        Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING.Nested = true
        Me.Relations.Add(Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING)
        Me.relationNAW_DOCUMENT_INSTELLING_DOC_REGELS = New Global.System.Data.DataRelation("NAW_DOCUMENT_INSTELLING_DOC_REGELS", New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn}, false)
        Me.relationNAW_DOCUMENT_INSTELLING_DOC_REGELS.Nested = true
        Me.Relations.Add(Me.relationNAW_DOCUMENT_INSTELLING_DOC_REGELS)
        Me.relationDOC_REGELS_DOC_REGEL = New Global.System.Data.DataRelation("DOC_REGELS_DOC_REGEL", New Global.System.Data.DataColumn() {Me.tableDOC_REGELS.DOC_REGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDOC_REGEL.DOC_REGELS_IdColumn}, false)
        Me.relationDOC_REGELS_DOC_REGEL.Nested = true
        Me.Relations.Add(Me.relationDOC_REGELS_DOC_REGEL)
        ' Delivery day collections nest directly in the creditor element, with their
        ' NAW_AFLEVERDAG items one level further down.
        Me.relationCREDITEUR_NAW_AFLEVERDAGEN = New Global.System.Data.DataRelation("CREDITEUR_NAW_AFLEVERDAGEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_AFLEVERDAGEN.CREDITEUR_IdColumn}, false)
        Me.relationCREDITEUR_NAW_AFLEVERDAGEN.Nested = true
        Me.Relations.Add(Me.relationCREDITEUR_NAW_AFLEVERDAGEN)
        Me.relationNAW_AFLEVERDAGEN_NAW_AFLEVERDAG = New Global.System.Data.DataRelation("NAW_AFLEVERDAGEN_NAW_AFLEVERDAG", New Global.System.Data.DataColumn() {Me.tableNAW_AFLEVERDAGEN.NAW_AFLEVERDAGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_AFLEVERDAG.NAW_AFLEVERDAGEN_IdColumn}, false)
        Me.relationNAW_AFLEVERDAGEN_NAW_AFLEVERDAG.Nested = true
        Me.Relations.Add(Me.relationNAW_AFLEVERDAGEN_NAW_AFLEVERDAG)
        Me.relationCREDITEUR_NAW_VRIJERUBRIEKEN = New Global.System.Data.DataRelation("CREDITEUR_NAW_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableCREDITEUR.CREDITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.CREDITEUR_IdColumn}, false)
        Me.relationCREDITEUR_NAW_VRIJERUBRIEKEN.Nested = true
        Me.Relations.Add(Me.relationCREDITEUR_NAW_VRIJERUBRIEKEN)
        ' The last relation. Every table but CREDITEUREN is the child of exactly one nested
        ' relation, so the set forms a single tree rooted at CREDITEUREN.
        Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK = New Global.System.Data.DataRelation("NAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_IdColumn}, false)
        Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK.Nested = true
        Me.Relations.Add(Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK)
    End Sub
    ''' <summary>
    ''' The signature fits the CollectionChanged event of the DataSet's table and relation
    ''' collections. It keeps the cached fields from outliving objects taken out of the set.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter. After an Add, every cached field still points at a live object,
        ' but after a Remove a field could still reference a table or relation that no longer
        ' belongs to the set.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Calls the parameterless overload, so the field of a removed table or relation
            ' becomes Nothing and the remaining tables bind their column fields again.
            Me.InitVars
        End If
    End Sub
    ''' <summary>
    ''' Each delegate pairs a sender with the matching typed event argument class declared at the
    ''' end of this class. Handlers of the typed row events receive the row already cast, together
    ''' with its DataRowAction.
    ''' </summary>
    Public Delegate Sub CREDITEURRowChangeEventHandler(ByVal sender As Object, ByVal e As CREDITEURRowChangeEvent)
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
    ''' Same shape as the delegates above, typed for NAW_BANKREKENING rows.
    ''' </summary>
    Public Delegate Sub NAW_BANKREKENINGRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_BANKREKENINGRowChangeEvent)
    Public Delegate Sub NAW_DOCUMENTENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_DOCUMENTENRowChangeEvent)
    Public Delegate Sub NAW_DOCUMENT_INSTELLINGRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_DOCUMENT_INSTELLINGRowChangeEvent)
    Public Delegate Sub DOC_REGELSRowChangeEventHandler(ByVal sender As Object, ByVal e As DOC_REGELSRowChangeEvent)
    Public Delegate Sub DOC_REGELRowChangeEventHandler(ByVal sender As Object, ByVal e As DOC_REGELRowChangeEvent)
    Public Delegate Sub NAW_AFLEVERDAGENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_AFLEVERDAGENRowChangeEvent)
    Public Delegate Sub NAW_AFLEVERDAGRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_AFLEVERDAGRowChangeEvent)
    Public Delegate Sub NAW_VRIJERUBRIEKENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VRIJERUBRIEKENRowChangeEvent)
    ''' <summary>
    ''' The last delegate, typed for NAW_VRIJERUBRIEK rows. The NAW_VRIJERUBRIEKRowChanging event
    ''' declared in that table class uses it.
    ''' </summary>
    Public Delegate Sub NAW_VRIJERUBRIEKRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VRIJERUBRIEKRowChangeEvent)
    
    Partial Public Class CREDITEURENDataTable
        Inherits Global.System.Data.TypedTableBase(Of CREDITEURENRow)
        ''' <summary>
        ''' Backing field for the table's single column. InitClass fills it for a table built here,
        ''' and InitVars fills it when the column comes from an existing schema.
        ''' </summary>
        Private columnCREDITEUREN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' This constructor is used by the set's InitClass. It names the table, then builds the
        ''' column and the primary key between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This name must match the string the set's InitVars passes to Tables, or rebinding
            ' finds no table.
            Me.TableName = "CREDITEUREN"
            ' BeginInit and EndInit bracket the schema setup as one ISupportInitialize pass.
            ' EndInit completes it once InitClass has added the column and key.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Builds an empty typed table from an existing DataTable, copying its name and settings
        ''' but not its columns or rows. The column field stays Nothing until InitVars finds a
        ''' CREDITEUREN_Id column in Columns. The source table must belong to a DataSet, because its
        ''' DataSet properties are read without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source overrides its
            ' DataSet's value. Otherwise the new table keeps inheriting them from whatever set it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two distinct CultureInfo objects
            ' for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without a comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Returns the column object, not a value. It serves the typed row indexers and the
        ''' constraints in the set's InitClass, and it is Nothing while the field is unbound.
        ''' </summary>
        Public ReadOnly Property CREDITEUREN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDITEUREN_Id
            End Get
        End Property
        ''' <summary>
        ''' Appends a row made by NewCREDITEURENRow and marks it Added. Rows.Add throws if the row
        ''' already belongs to a table or breaks the primary key.
        ''' </summary>
        Public Overloads Sub AddCREDITEURENRow(ByVal row As CREDITEURENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds the column field by name. A table built by the copy constructor needs this
        ''' before CREDITEUREN_IdColumn returns anything.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCREDITEUREN_Id = MyBase.Columns("CREDITEUREN_Id")
        End Sub
        ''' <summary>
        ''' Creates the key column and makes it an auto-increment primary key; the parameterless
        ''' constructor calls this once.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Hidden keeps the Id out of the ordinary element and attribute mapping of
            ' the row's XML.
            Me.columnCREDITEUREN_Id = New Global.System.Data.DataColumn("CREDITEUREN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCREDITEUREN_Id)
            ' isPrimaryKey True makes this unique constraint the table's PrimaryKey. Rows.Find(0)
            ' then returns the row whose Id is 0, and the parent side of the CREDITEUREN_CREDITEUR
            ' foreign key is unique.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCREDITEUREN_Id}, true))
            ' AutoIncrement with DataColumn's default seed 0 and step 1 hands out 0, 1, 2 and so
            ' on to new rows, so callers need not set the key. The values are unique only within
            ' this in-memory table.
            Me.columnCREDITEUREN_Id.AutoIncrement = true
            ' With the primary key these settings forbid DBNull and duplicates. Rows.Add refuses a
            ' row with a repeated Id by throwing ConstraintException.
            Me.columnCREDITEUREN_Id.AllowDBNull = false
            Me.columnCREDITEUREN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' NewRow builds a detached row through the NewRowFromBuilder override below, so the CType
        ''' always succeeds. The row joins the table only through AddCREDITEURENRow or Rows.Add.
        ''' </summary>
        Public Function NewCREDITEURENRow() As CREDITEURENRow
            Return CType(Me.NewRow,CREDITEURENRow)
        End Function
        ''' <summary>
        ''' DataTable calls this whenever it needs a row object, for NewRow and for loading alike,
        ''' so every row of this table is a CREDITEURENRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CREDITEURENRow(builder)
        End Function
        ''' <summary>
        ''' Reports the row class to DataTable, which uses it when it allocates row arrays for this
        ''' table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CREDITEURENRow)
        End Function
    End Class
    
    Partial Public Class CREDITEURDataTable
        ''' <summary>
        ''' Backing fields for the CREDITEUR columns. Each one is returned unchanged by its Column
        ''' property below.
        ''' </summary>
        Private columnNAW_NUMMER As Global.System.Data.DataColumn
        Private columnNAW_ZOEKCODE As Global.System.Data.DataColumn
        Private columnNAW_BETALINGSCONDITIE As Global.System.Data.DataColumn
        Private columnNAW_LEVERINGSCONDITIE As Global.System.Data.DataColumn
        Private columnNAW_VALUTACODE As Global.System.Data.DataColumn
        Private columnNAW_BTWCODE As Global.System.Data.DataColumn
        Private columnNAW_TAALCODE As Global.System.Data.DataColumn
        Private columnNAW_KREDIETLIMIET As Global.System.Data.DataColumn
        Private columnNAW_TEGENREKENING As Global.System.Data.DataColumn
        Private columnNAW_BTWNUMMER As Global.System.Data.DataColumn
        Private columnNAW_ONSDEBITEURNUMMER As Global.System.Data.DataColumn
        Private columnNAW_KVKNUMMER As Global.System.Data.DataColumn
        Private columnNAW_OPMERKING As Global.System.Data.DataColumn
        Private columnNAW_WEBSITE As Global.System.Data.DataColumn
        Private columnNAW_INKOOPGEGEVENSBIJHOUDEN As Global.System.Data.DataColumn
        Private columnNAW_BLOKKERENVOORBESTELLEN As Global.System.Data.DataColumn
        Private columnNAW_BESTELADRESSOORT As Global.System.Data.DataColumn
        Private columnNAW_BESTELADRESNUMMER As Global.System.Data.DataColumn
        Private columnNAW_INKOPERNUMMER As Global.System.Data.DataColumn
        Private columnNAW_MINIMUMBESTELBEDRAG_VALUTACODE As Global.System.Data.DataColumn
        Private columnNAW_MINIMUMBESTELBEDRAG As Global.System.Data.DataColumn
        Private columnNAW_BESTELKOSTEN_VALUTACODE As Global.System.Data.DataColumn
        Private columnNAW_BESTELKOSTEN_BEDRAG As Global.System.Data.DataColumn
        Private columnNAW_BESTELKOSTEN_VANAFBEDRAG As Global.System.Data.DataColumn
        Private columnNAW_BESTELKOSTEN_TMBEDRAG As Global.System.Data.DataColumn
        Private columnNAW_INKOOP_LEVERTIJDINDAGEN As Global.System.Data.DataColumn
        Private columnNAW_INKOOP_KWALITEIT As Global.System.Data.DataColumn
        Private columnNAW_INKOOPPRIJSPER As Global.System.Data.DataColumn
        Private columnNAW_INKOOP_KORTINGSPERCENTAGE As Global.System.Data.DataColumn
        Private columnNAW_INKOOP_BEREKENINGKOSTPRIJS As Global.System.Data.DataColumn
        Private columnNAW_INKOOP_KOSTPRIJSFACTOR As Global.System.Data.DataColumn
        Private columnNAW_INKOOP_DIRECTE_LEVERING_TOEGESTAAN As Global.System.Data.DataColumn
        Private columnNAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERING As Global.System.Data.DataColumn
        ''' <summary>
        ''' CREDITEUR_Id is the key this table lends to nine child tables, and CREDITEUREN_Id links
        ''' each row to its single CREDITEUREN parent.
        ''' </summary>
        Private columnCREDITEUR_Id As Global.System.Data.DataColumn
        Private columnCREDITEUREN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table CREDITEUR, which the set's InitVars and the relations rely on, and
        ''' builds its columns between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "CREDITEUR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Same copy logic as in CREDITEURENDataTable: name, and only the settings that differ from
        ''' the source's DataSet, with no columns. The source must belong to a DataSet.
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
        ''' Each Column property below returns its cached DataColumn, for use with the row indexer
        ''' or in expressions. Each returns Nothing while its field is unbound.
        ''' </summary>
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
        Public ReadOnly Property NAW_BETALINGSCONDITIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BETALINGSCONDITIE
            End Get
        End Property
        Public ReadOnly Property NAW_LEVERINGSCONDITIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_LEVERINGSCONDITIE
            End Get
        End Property
        Public ReadOnly Property NAW_VALUTACODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VALUTACODE
            End Get
        End Property
        Public ReadOnly Property NAW_BTWCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BTWCODE
            End Get
        End Property
        Public ReadOnly Property NAW_TAALCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_TAALCODE
            End Get
        End Property
        Public ReadOnly Property NAW_KREDIETLIMIETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_KREDIETLIMIET
            End Get
        End Property
        Public ReadOnly Property NAW_TEGENREKENINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_TEGENREKENING
            End Get
        End Property
        Public ReadOnly Property NAW_BTWNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BTWNUMMER
            End Get
        End Property
        Public ReadOnly Property NAW_ONSDEBITEURNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_ONSDEBITEURNUMMER
            End Get
        End Property
        Public ReadOnly Property NAW_KVKNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_KVKNUMMER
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
        Public ReadOnly Property NAW_INKOOPGEGEVENSBIJHOUDENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_INKOOPGEGEVENSBIJHOUDEN
            End Get
        End Property
        Public ReadOnly Property NAW_BLOKKERENVOORBESTELLENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BLOKKERENVOORBESTELLEN
            End Get
        End Property
        Public ReadOnly Property NAW_BESTELADRESSOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BESTELADRESSOORT
            End Get
        End Property
        Public ReadOnly Property NAW_BESTELADRESNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BESTELADRESNUMMER
            End Get
        End Property
        Public ReadOnly Property NAW_INKOPERNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_INKOPERNUMMER
            End Get
        End Property
        Public ReadOnly Property NAW_MINIMUMBESTELBEDRAG_VALUTACODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_MINIMUMBESTELBEDRAG_VALUTACODE
            End Get
        End Property
        Public ReadOnly Property NAW_MINIMUMBESTELBEDRAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_MINIMUMBESTELBEDRAG
            End Get
        End Property
        Public ReadOnly Property NAW_BESTELKOSTEN_VALUTACODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BESTELKOSTEN_VALUTACODE
            End Get
        End Property
        Public ReadOnly Property NAW_BESTELKOSTEN_BEDRAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BESTELKOSTEN_BEDRAG
            End Get
        End Property
        Public ReadOnly Property NAW_BESTELKOSTEN_VANAFBEDRAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BESTELKOSTEN_VANAFBEDRAG
            End Get
        End Property
        Public ReadOnly Property NAW_BESTELKOSTEN_TMBEDRAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BESTELKOSTEN_TMBEDRAG
            End Get
        End Property
        Public ReadOnly Property NAW_INKOOP_LEVERTIJDINDAGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_INKOOP_LEVERTIJDINDAGEN
            End Get
        End Property
        Public ReadOnly Property NAW_INKOOP_KWALITEITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_INKOOP_KWALITEIT
            End Get
        End Property
        Public ReadOnly Property NAW_INKOOPPRIJSPERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_INKOOPPRIJSPER
            End Get
        End Property
        Public ReadOnly Property NAW_INKOOP_KORTINGSPERCENTAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_INKOOP_KORTINGSPERCENTAGE
            End Get
        End Property
        Public ReadOnly Property NAW_INKOOP_BEREKENINGKOSTPRIJSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_INKOOP_BEREKENINGKOSTPRIJS
            End Get
        End Property
        Public ReadOnly Property NAW_INKOOP_KOSTPRIJSFACTORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_INKOOP_KOSTPRIJSFACTOR
            End Get
        End Property
        Public ReadOnly Property NAW_INKOOP_DIRECTE_LEVERING_TOEGESTAANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_INKOOP_DIRECTE_LEVERING_TOEGESTAAN
            End Get
        End Property
        Public ReadOnly Property NAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERING
            End Get
        End Property
        ''' <summary>
        ''' Parent column in nine foreign keys and relations of the set. Changing a value in it
        ''' cascades to every child table that links to it.
        ''' </summary>
        Public ReadOnly Property CREDITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDITEUR_Id
            End Get
        End Property
        ''' <summary>
        ''' Child column of CREDITEUREN_CREDITEUR. A value with no matching CREDITEUREN row is
        ''' refused while constraints are enforced.
        ''' </summary>
        Public ReadOnly Property CREDITEUREN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDITEUREN_Id
            End Get
        End Property
        ''' <summary>
        ''' Subscribers use CREDITEURRowChangeEventHandler and receive a CREDITEURRowChangeEvent
        ''' with the row and its DataRowAction. The Changing and Deleting events are meant to come
        ''' before a change takes effect, and the Changed and Deleted events after it.
        ''' </summary>
        Public Event CREDITEURRowChanging As CREDITEURRowChangeEventHandler
        Public Event CREDITEURRowChanged As CREDITEURRowChangeEventHandler
        Public Event CREDITEURRowDeleting As CREDITEURRowChangeEventHandler
        Public Event CREDITEURRowDeleted As CREDITEURRowChangeEventHandler
        ''' <summary>
        ''' Rows.Add checks the CREDITEUREN_Id link against the parent table at this point, so the
        ''' parent row must be added first.
        ''' </summary>
        Public Overloads Sub AddCREDITEURRow(ByVal row As CREDITEURRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class NAW_CONTACTPERSONENDataTable
        ''' <summary>
        ''' Add a collection row only after its CREDITEUR parent exists and CREDITEUR_Id has been
        ''' set, or the foreign key refuses it.
        ''' </summary>
        Public Overloads Sub AddNAW_CONTACTPERSONENRow(ByVal row As NAW_CONTACTPERSONENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Binds the two column fields again by name, for tables whose columns already exist.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNAW_CONTACTPERSONEN_Id = MyBase.Columns("NAW_CONTACTPERSONEN_Id")
            Me.columnCREDITEUR_Id = MyBase.Columns("CREDITEUR_Id")
        End Sub
        ''' <summary>
        ''' Builds the two columns, the primary key on NAW_CONTACTPERSONEN_Id, and its
        ''' auto-increment.
        ''' </summary>
        Private Sub InitClass()
            ' Hidden mapping, like the other key columns in this set.
            Me.columnNAW_CONTACTPERSONEN_Id = New Global.System.Data.DataColumn("NAW_CONTACTPERSONEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_CONTACTPERSONEN_Id)
            ' CREDITEUR_Id gets no AllowDBNull or Unique setting. Many collection rows may share
            ' one creditor value, and an unset value stays DBNull, which the row class reports as
            ' StrongTypingException.
            Me.columnCREDITEUR_Id = New Global.System.Data.DataColumn("CREDITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCREDITEUR_Id)
            ' Makes NAW_CONTACTPERSONEN_Id the primary key, which the
            ' NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON foreign key uses as its unique parent side.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_CONTACTPERSONEN_Id}, true))
            ' Starts at 0 and steps by 1, so the first collection row gets 0 and the second gets
            ' 1. Child NAW_CONTACTPERSOON rows must carry these values.
            Me.columnNAW_CONTACTPERSONEN_Id.AutoIncrement = true
            Me.columnNAW_CONTACTPERSONEN_Id.AllowDBNull = false
            Me.columnNAW_CONTACTPERSONEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' Returns a detached row whose CREDITEUR_Id is still unset. Set it before adding the row,
        ''' or the getter throws StrongTypingException.
        ''' </summary>
        Public Function NewNAW_CONTACTPERSONENRow() As NAW_CONTACTPERSONENRow
            Return CType(Me.NewRow,NAW_CONTACTPERSONENRow)
        End Function
        ''' <summary>
        ''' Every row of this table is built here, which ties the table to NAW_CONTACTPERSONENRow
        ''' and its cached table field.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_CONTACTPERSONENRow(builder)
        End Function
        ''' <summary>
        ''' The row type DataTable uses when it allocates row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_CONTACTPERSONENRow)
        End Function
    End Class
    
    Partial Public Class NAW_CONTACTPERSOONDataTable
        ''' <summary>
        ''' The table name NAW_CONTACTPERSOON must match the set's lookup and relation names.
        ''' InitClass runs inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_CONTACTPERSOON"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the name and any settings that differ from the source's DataSet, and builds no
        ''' columns. The source must belong to a DataSet.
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
        ''' Parent column of three foreign keys, to CP_FUNCTIES, CP_SELECTIES and CP_VRIJERUBRIEKEN.
        ''' </summary>
        Public ReadOnly Property NAW_CONTACTPERSOON_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_CONTACTPERSOON_Id
            End Get
        End Property
        ''' <summary>
        ''' Child column of NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON, linking the person to its
        ''' collection row.
        ''' </summary>
        Public ReadOnly Property NAW_CONTACTPERSONEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_CONTACTPERSONEN_Id
            End Get
        End Property
    End Class
    
    Partial Public Class NAW_BANKREKENINGENDataTable
        ''' <summary>
        ''' The CREDITEUR parent must exist before a bank account collection row is added.
        ''' </summary>
        Public Overloads Sub AddNAW_BANKREKENINGENRow(ByVal row As NAW_BANKREKENINGENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Binds both column fields again by name, and leaves a field Nothing if its column is
        ''' missing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNAW_BANKREKENINGEN_Id = MyBase.Columns("NAW_BANKREKENINGEN_Id")
            Me.columnCREDITEUR_Id = MyBase.Columns("CREDITEUR_Id")
        End Sub
        ''' <summary>
        ''' Builds the key and link columns, makes NAW_BANKREKENINGEN_Id the auto-increment primary
        ''' key, and leaves CREDITEUR_Id nullable.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNAW_BANKREKENINGEN_Id = New Global.System.Data.DataColumn("NAW_BANKREKENINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_BANKREKENINGEN_Id)
            Me.columnCREDITEUR_Id = New Global.System.Data.DataColumn("CREDITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCREDITEUR_Id)
            ' The primary key here is the unique parent side of
            ' NAW_BANKREKENINGEN_NAW_BANKREKENING.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_BANKREKENINGEN_Id}, true))
            Me.columnNAW_BANKREKENINGEN_Id.AutoIncrement = true
            Me.columnNAW_BANKREKENINGEN_Id.AllowDBNull = false
            Me.columnNAW_BANKREKENINGEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' Returns a detached typed row. CREDITEUR_Id must be set before adding it.
        ''' </summary>
        Public Function NewNAW_BANKREKENINGENRow() As NAW_BANKREKENINGENRow
            Return CType(Me.NewRow,NAW_BANKREKENINGENRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_BANKREKENINGENRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_BANKREKENINGENRow)
        End Function
    End Class
    
    Partial Public Class NAW_BANKREKENINGDataTable
        ''' <summary>
        ''' Builds the NAW_BANKREKENING table by name between BeginInit and EndInit, like the other
        ''' parameterless constructors.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_BANKREKENING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copy constructor with the same rules as above: only differing settings are copied, and
        ''' the source must be in a DataSet.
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
        ''' The BANK_ column properties return their cached fields and are Nothing while those
        ''' fields are unbound.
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
        Public ReadOnly Property BANK_ISDEFAULTREKENINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ISDEFAULTREKENING
            End Get
        End Property
        Public ReadOnly Property BANK_ISBETALINGSOPDRACHTENREKENINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_ISBETALINGSOPDRACHTENREKENING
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
        Public ReadOnly Property BANK_SOORTOPDRACHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_SOORTOPDRACHT
            End Get
        End Property
        Public ReadOnly Property BANK_SOORTUITVOERINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_SOORTUITVOERING
            End Get
        End Property
        Public ReadOnly Property BANK_KOSTENBINNENLANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_KOSTENBINNENLAND
            End Get
        End Property
    End Class
    
    Partial Public Class NAW_VRIJERUBRIEKENDataTable
        ''' <summary>
        ''' Names the table NAW_VRIJERUBRIEKEN and runs InitClass inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_VRIJERUBRIEKEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the name and differing settings, builds no columns, and needs the source table's
        ''' DataSet.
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
        ''' Parent column of NAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK.
        ''' </summary>
        Public ReadOnly Property NAW_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VRIJERUBRIEKEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Child column of CREDITEUR_NAW_VRIJERUBRIEKEN; its values must match an existing
        ''' CREDITEUR_Id.
        ''' </summary>
        Public ReadOnly Property CREDITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDITEUR_Id
            End Get
        End Property
        ''' <summary>
        ''' The parent CREDITEUR row must be present before this add while constraints are enforced.
        ''' </summary>
        Public Overloads Sub AddNAW_VRIJERUBRIEKENRow(ByVal row As NAW_VRIJERUBRIEKENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Binds both fields again by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNAW_VRIJERUBRIEKEN_Id = MyBase.Columns("NAW_VRIJERUBRIEKEN_Id")
            Me.columnCREDITEUR_Id = MyBase.Columns("CREDITEUR_Id")
        End Sub
        ''' <summary>
        ''' Builds the two columns, a primary key on the collection Id, and its auto-increment.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNAW_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("NAW_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_VRIJERUBRIEKEN_Id)
            Me.columnCREDITEUR_Id = New Global.System.Data.DataColumn("CREDITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCREDITEUR_Id)
            ' isPrimaryKey True lets Rows.Find look up a collection row by NAW_VRIJERUBRIEKEN_Id.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_VRIJERUBRIEKEN_Id}, true))
            ' Values start at 0 and step by 1. NAW_VRIJERUBRIEK rows must carry one of them in
            ' their link column.
            Me.columnNAW_VRIJERUBRIEKEN_Id.AutoIncrement = true
            Me.columnNAW_VRIJERUBRIEKEN_Id.AllowDBNull = false
            Me.columnNAW_VRIJERUBRIEKEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' Returns a detached row for the caller to fill and add.
        ''' </summary>
        Public Function NewNAW_VRIJERUBRIEKENRow() As NAW_VRIJERUBRIEKENRow
            Return CType(Me.NewRow,NAW_VRIJERUBRIEKENRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_VRIJERUBRIEKENRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_VRIJERUBRIEKENRow)
        End Function
    End Class
    
    Partial Public Class NAW_VRIJERUBRIEKDataTable
        ''' <summary>
        ''' Names the table NAW_VRIJERUBRIEK and builds it between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_VRIJERUBRIEK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copy constructor: differing settings only, no columns, and the source must be in a
        ''' DataSet.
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
        ''' The name and value columns hold the strings that NAW_VRIJERUBRIEKRow reads and writes
        ''' through its typed properties.
        ''' </summary>
        Public ReadOnly Property NAW_VRIJERUBRIEK_NAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VRIJERUBRIEK_NAAM
            End Get
        End Property
        Public ReadOnly Property NAW_VRIJERUBRIEK_WAARDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VRIJERUBRIEK_WAARDE
            End Get
        End Property
        ''' <summary>
        ''' Child column of NAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK.
        ''' </summary>
        Public ReadOnly Property NAW_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VRIJERUBRIEKEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Subscribers receive a NAW_VRIJERUBRIEKRowChangeEvent with the typed row and its
        ''' DataRowAction.
        ''' </summary>
        Public Event NAW_VRIJERUBRIEKRowChanging As NAW_VRIJERUBRIEKRowChangeEventHandler
    End Class
    
    Partial Public Class NAW_VESTIGINGADRESRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning table, cached once so each property reaches its column
        ''' objects without casting Me.Table again.
        ''' </summary>
        Private tableNAW_VESTIGINGADRES As NAW_VESTIGINGADRESDataTable
        ''' <summary>
        ''' DataTable calls this through NewRowFromBuilder. The builder only passes on to DataRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor sets Me.Table, so this cast succeeds only for rows built by a
            ' NAW_VESTIGINGADRESDataTable.
            Me.tableNAW_VESTIGINGADRES = CType(Me.Table,NAW_VESTIGINGADRESDataTable)
        End Sub
        ''' <summary>
        ''' Typed view of the link column. The value must match a CREDITEUR_Id while the row is in
        ''' the table and constraints are enforced.
        ''' </summary>
        Public Property CREDITEUR_Id() As Integer
            Get
                Try 
                    ' An unset column holds DBNull.Value, and CType of DBNull to Integer throws
                    ' InvalidCastException, which is caught below.
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.CREDITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as StrongTypingException, naming the column and table, with the
                    ' cast error as inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDITEUR_Id' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row already in the table, assigning 4 is accepted only if a CREDITEUR row
                ' with CREDITEUR_Id 4 exists; otherwise it is refused with
                ' InvalidConstraintException.
                Me(Me.tableNAW_VESTIGINGADRES.CREDITEUR_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_CORRESPONDENTIEADRESRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table, set once in the constructor below.
        ''' </summary>
        Private tableNAW_CORRESPONDENTIEADRES As NAW_CORRESPONDENTIEADRESDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_CORRESPONDENTIEADRES = CType(Me.Table,NAW_CORRESPONDENTIEADRESDataTable)
        End Sub
        ''' <summary>
        ''' Same DBNull rule as in NAW_VESTIGINGADRESRow: an unset link throws StrongTypingException
        ''' instead of returning 0.
        ''' </summary>
        Public Property CREDITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.CREDITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDITEUR_Id' in table 'NAW_CORRESPONDENTIEADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.CREDITEUR_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_CONTACTPERSONENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table for the two Id properties.
        ''' </summary>
        Private tableNAW_CONTACTPERSONEN As NAW_CONTACTPERSONENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_CONTACTPERSONEN = CType(Me.Table,NAW_CONTACTPERSONENDataTable)
        End Sub
        ''' <summary>
        ''' No Try here, so a DBNull value surfaces as InvalidCastException instead of
        ''' StrongTypingException.
        ''' </summary>
        Public Property NAW_CONTACTPERSONEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_IdColumn),Integer)
            End Get
            Set
                ' This is the parent key of NAW_CONTACTPERSOON. Changing it from 2 to 9 cascades,
                ' rewriting those children's NAW_CONTACTPERSONEN_Id to 9.
                Me(Me.tableNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Reading an unset value throws StrongTypingException. Setting it to a value with no
        ''' CREDITEUR parent is refused while constraints are enforced.
        ''' </summary>
        Public Property CREDITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSONEN.CREDITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDITEUR_Id' in table 'NAW_CONTACTPERSONEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSONEN.CREDITEUR_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_CONTACTPERSOONRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table for the Id properties below.
        ''' </summary>
        Private tableNAW_CONTACTPERSOON As NAW_CONTACTPERSOONDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_CONTACTPERSOON = CType(Me.Table,NAW_CONTACTPERSOONDataTable)
        End Sub
        ''' <summary>
        ''' Parent key of three CP_ collections. A change cascades to all three through their update
        ''' rules.
        ''' </summary>
        Public Property NAW_CONTACTPERSOON_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the NAW_CONTACTPERSONEN collection row; DBNull reads throw
        ''' StrongTypingException.
        ''' </summary>
        Public Property NAW_CONTACTPERSONEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_CONTACTPERSONEN_Id' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CP_FUNCTIESRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table, assigned in the constructor.
        ''' </summary>
        Private tableCP_FUNCTIES As CP_FUNCTIESDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_FUNCTIES = CType(Me.Table,CP_FUNCTIESDataTable)
        End Sub
        ''' <summary>
        ''' Its value is the parent key for CP_FUNCTIE rows, and changing it cascades to them.
        ''' </summary>
        Public Property CP_FUNCTIES_Id() As Integer
            Get
                Return CType(Me(Me.tableCP_FUNCTIES.CP_FUNCTIES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableCP_FUNCTIES.CP_FUNCTIES_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the contact person. It must match an existing NAW_CONTACTPERSOON_Id.
        ''' </summary>
        Public Property NAW_CONTACTPERSOON_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCP_FUNCTIES.NAW_CONTACTPERSOON_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_CONTACTPERSOON_Id' in table 'CP_FUNCTIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_FUNCTIES.NAW_CONTACTPERSOON_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CP_FUNCTIERow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table for the single link property.
        ''' </summary>
        Private tableCP_FUNCTIE As CP_FUNCTIEDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_FUNCTIE = CType(Me.Table,CP_FUNCTIEDataTable)
        End Sub
        ''' <summary>
        ''' Link to the owning CP_FUNCTIES row; DBNull reads throw StrongTypingException.
        ''' </summary>
        Public Property CP_FUNCTIES_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCP_FUNCTIE.CP_FUNCTIES_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_FUNCTIES_Id' in table 'CP_FUNCTIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_FUNCTIE.CP_FUNCTIES_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CP_SELECTIESRow
        ''' <summary>
        ''' Caches the typed table, as the other row constructors do, so the properties below can
        ''' reach actionColumn and the Id columns.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_SELECTIES = CType(Me.Table,CP_SELECTIESDataTable)
        End Sub
        ''' <summary>
        ''' A String column. Since the getter throws on DBNull, test the value for DBNull before
        ''' reading it on a row that may never have had it set.
        ''' </summary>
        Public Property action() As String
            Get
                Try 
                    Return CType(Me(Me.tableCP_SELECTIES.actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'action' in table 'CP_SELECTIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_SELECTIES.actionColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Parent key of CP_SELECTIE rows. No Try, so DBNull surfaces as InvalidCastException.
        ''' </summary>
        Public Property CP_SELECTIES_Id() As Integer
            Get
                Return CType(Me(Me.tableCP_SELECTIES.CP_SELECTIES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableCP_SELECTIES.CP_SELECTIES_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the contact person; it is checked against NAW_CONTACTPERSOON_Id when constraints
        ''' are enforced.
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
                Me(Me.tableCP_SELECTIES.NAW_CONTACTPERSOON_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_VERZENDADRESRow
        ''' <summary>
        ''' Parent key of ADR_VRIJERUBRIEKEN rows. Changing it cascades to their
        ''' NAW_VERZENDADRES_Id.
        ''' </summary>
        Public Property NAW_VERZENDADRES_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_VERZENDADRES.NAW_VERZENDADRES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.NAW_VERZENDADRES_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the owning NAW_VERZENDADRESSEN row; DBNull reads throw StrongTypingException.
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
                Me(Me.tableNAW_VERZENDADRES.NAW_VERZENDADRESSEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class ADR_VRIJERUBRIEKENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table for the properties below.
        ''' </summary>
        Private tableADR_VRIJERUBRIEKEN As ADR_VRIJERUBRIEKENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableADR_VRIJERUBRIEKEN = CType(Me.Table,ADR_VRIJERUBRIEKENDataTable)
        End Sub
        ''' <summary>
        ''' Parent key of ADR_VRIJERUBRIEK items. No Try, so DBNull surfaces as
        ''' InvalidCastException.
        ''' </summary>
        Public Property ADR_VRIJERUBRIEKEN_Id() As Integer
            Get
                Return CType(Me(Me.tableADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to one shipping address. The value must match an existing NAW_VERZENDADRES_Id.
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
                Me(Me.tableADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class ADR_VRIJERUBRIEKRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table for the three properties below.
        ''' </summary>
        Private tableADR_VRIJERUBRIEK As ADR_VRIJERUBRIEKDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableADR_VRIJERUBRIEK = CType(Me.Table,ADR_VRIJERUBRIEKDataTable)
        End Sub
        ''' <summary>
        ''' String name of one address free field. An unset value throws StrongTypingException when
        ''' read.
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
        ''' The value paired with ADR_VRIJERUBRIEK_NAAM in the same row, with the same DBNull rule.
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
        ''' Link to the ADR_VRIJERUBRIEKEN collection row; it is guarded by the cascade foreign key
        ''' on that Id.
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
                Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_SELECTIESRow
        ''' <summary>
        ''' Caches the typed table for the action property below.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_SELECTIES = CType(Me.Table,NAW_SELECTIESDataTable)
        End Sub
        ''' <summary>
        ''' String column. Reading it while it is DBNull throws StrongTypingException, so check the
        ''' value for DBNull first when it may be unset.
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
    End Class
    
    Partial Public Class NAW_BANKREKENINGRow
        ''' <summary>
        ''' Link to the NAW_BANKREKENINGEN row. Deleting that row deletes this one through the
        ''' cascade rule.
        ''' </summary>
        Public Property NAW_BANKREKENINGEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BANKREKENINGEN_Id' in table 'NAW_BANKREKENING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_DOCUMENTENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table for the two Id properties.
        ''' </summary>
        Private tableNAW_DOCUMENTEN As NAW_DOCUMENTENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_DOCUMENTEN = CType(Me.Table,NAW_DOCUMENTENDataTable)
        End Sub
        ''' <summary>
        ''' Parent key of NAW_DOCUMENT_INSTELLING rows. Changing it cascades down the documents
        ''' branch.
        ''' </summary>
        Public Property NAW_DOCUMENTEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the creditor; an unset value throws StrongTypingException when read.
        ''' </summary>
        Public Property CREDITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_DOCUMENTEN.CREDITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDITEUR_Id' in table 'NAW_DOCUMENTEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_DOCUMENTEN.CREDITEUR_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_DOCUMENT_INSTELLINGRow
        ''' <summary>
        ''' Caches the typed table so this row's properties can reach the NAW_DOCUMENT_INSTELLING
        ''' columns.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_DOCUMENT_INSTELLING = CType(Me.Table,NAW_DOCUMENT_INSTELLINGDataTable)
        End Sub
    End Class
    
    Partial Public Class NAW_VRIJERUBRIEKENRow
        ''' <summary>
        ''' Parent key of NAW_VRIJERUBRIEK items. No Try, so DBNull surfaces as
        ''' InvalidCastException.
        ''' </summary>
        Public Property NAW_VRIJERUBRIEKEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the creditor. It must match a CREDITEUR_Id once the row is in the table.
        ''' </summary>
        Public Property CREDITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VRIJERUBRIEKEN.CREDITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDITEUR_Id' in table 'NAW_VRIJERUBRIEKEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VRIJERUBRIEKEN.CREDITEUR_IdColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class NAW_VRIJERUBRIEKRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table for the name, value and link properties.
        ''' </summary>
        Private tableNAW_VRIJERUBRIEK As NAW_VRIJERUBRIEKDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VRIJERUBRIEK = CType(Me.Table,NAW_VRIJERUBRIEKDataTable)
        End Sub
        ''' <summary>
        ''' Name of one creditor free field; DBNull reads throw StrongTypingException.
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
        ''' Value of that free field, with the same DBNull rule as the name.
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
        ''' Link to the NAW_VRIJERUBRIEKEN collection row. Deleting the collection row deletes this
        ''' one.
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
                Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for CREDITEUR row events. They hold the affected row and the DataRowAction,
    ''' set once in the constructor and read-only afterwards.
    ''' </summary>
    Public Class CREDITEURRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The typed row the event concerns. It is stored as given, with no check for Nothing.
        ''' </summary>
        Private eventRow As CREDITEURRow
        ''' <summary>
        ''' The DataRowAction (Add, Change, Delete and so on) that applies to the row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both values. Neither can change after construction, because both properties are
        ''' ReadOnly.
        ''' </summary>
        Public Sub New(ByVal row As CREDITEURRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the row already typed, so handlers need no cast.
        ''' </summary>
        Public ReadOnly Property Row() As CREDITEURRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Lets one handler tell apart the kinds of change it receives.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same read-only row-and-action pair, typed for NAW_VESTIGINGADRES rows.
    ''' </summary>
    Public Class NAW_VESTIGINGADRESRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_VESTIGINGADRESRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_VESTIGINGADRESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_VESTIGINGADRESRow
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
    ''' Row-and-action pair typed for NAW_CORRESPONDENTIEADRES rows.
    ''' </summary>
    Public Class NAW_CORRESPONDENTIEADRESRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_CORRESPONDENTIEADRESRow
        Private eventAction As Global.System.Data.DataRowAction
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
    ''' Row-and-action pair for NAW_CONTACTPERSOON rows, used with
    ''' NAW_CONTACTPERSOONRowChangeEventHandler.
    ''' </summary>
    Public Class NAW_CONTACTPERSOONRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_CONTACTPERSOONRow
        Private eventAction As Global.System.Data.DataRowAction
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
    ''' Row-and-action pair for CP_FUNCTIES rows.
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
    ''' Row-and-action pair for CP_FUNCTIE rows.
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
    ''' Row-and-action pair for CP_SELECTIES rows.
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
    ''' Row-and-action pair for CP_SELECTIE rows.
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
    ''' Row-and-action pair for CP_VRIJERUBRIEKEN rows.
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
    ''' Row-and-action pair for CP_VRIJERUBRIEK rows.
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
    ''' Row-and-action pair for NAW_VERZENDADRESSEN rows.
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
    ''' Row-and-action pair for NAW_VERZENDADRES rows.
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
    ''' Row-and-action pair for ADR_VRIJERUBRIEKEN rows.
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
    ''' Row-and-action pair for ADR_VRIJERUBRIEK rows.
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
    ''' Row-and-action pair for NAW_SELECTIES rows.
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
    ''' Row-and-action pair for NAW_SELECTIE rows.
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
    ''' Row-and-action pair for NAW_BANKREKENING rows.
    ''' </summary>
    Public Class NAW_BANKREKENINGRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_BANKREKENINGRow
        Private eventAction As Global.System.Data.DataRowAction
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
    ''' Row-and-action pair for NAW_DOCUMENTEN rows.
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
    ''' Row-and-action pair for NAW_DOCUMENT_INSTELLING rows.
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
    ''' Row-and-action pair for DOC_REGELS rows.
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
    ''' Row-and-action pair for DOC_REGEL rows.
    ''' </summary>
    Public Class DOC_REGELRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DOC_REGELRow
        Private eventAction As Global.System.Data.DataRowAction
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
    ''' Row-and-action pair for NAW_AFLEVERDAGEN rows.
    ''' </summary>
    Public Class NAW_AFLEVERDAGENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_AFLEVERDAGENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_AFLEVERDAGENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_AFLEVERDAGENRow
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
    ''' Row-and-action pair for NAW_AFLEVERDAG rows.
    ''' </summary>
    Public Class NAW_AFLEVERDAGRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_AFLEVERDAGRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As NAW_AFLEVERDAGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As NAW_AFLEVERDAGRow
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
    ''' Row-and-action pair for NAW_VRIJERUBRIEKEN rows.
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
    ''' Row-and-action pair for NAW_VRIJERUBRIEK rows, the argument type of the
    ''' NAW_VRIJERUBRIEKRowChanging event.
    ''' </summary>
    Public Class NAW_VRIJERUBRIEKRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As NAW_VRIJERUBRIEKRow
        Private eventAction As Global.System.Data.DataRowAction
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
