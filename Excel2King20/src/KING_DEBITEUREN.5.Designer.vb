Option Strict Off
Option Explicit On

Partial Public Class KING_DEBITEUREN
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Public ReadOnly Property DEBITEUREN() As DEBITEURENDataTable
        Get
            Return Me.tableDEBITEUREN
        End Get
    End Property

    Public ReadOnly Property DEBITEUR() As DEBITEURDataTable
        Get
            Return Me.tableDEBITEUR
        End Get
    End Property

    Public ReadOnly Property NAW_WEBWINKELS() As NAW_WEBWINKELSDataTable
        Get
            Return Me.tableNAW_WEBWINKELS
        End Get
    End Property

    Public ReadOnly Property NAW_WEBWINKEL() As NAW_WEBWINKELDataTable
        Get
            Return Me.tableNAW_WEBWINKEL
        End Get
    End Property

    Public ReadOnly Property NAW_VESTIGINGADRES() As NAW_VESTIGINGADRESDataTable
        Get
            Return Me.tableNAW_VESTIGINGADRES
        End Get
    End Property

    Public ReadOnly Property NAW_CORRESPONDENTIEADRES() As NAW_CORRESPONDENTIEADRESDataTable
        Get
            Return Me.tableNAW_CORRESPONDENTIEADRES
        End Get
    End Property

    Public ReadOnly Property NAW_CONTACTPERSONEN() As NAW_CONTACTPERSONENDataTable
        Get
            Return Me.tableNAW_CONTACTPERSONEN
        End Get
    End Property

    Public ReadOnly Property NAW_CONTACTPERSOON() As NAW_CONTACTPERSOONDataTable
        Get
            Return Me.tableNAW_CONTACTPERSOON
        End Get
    End Property

    Public ReadOnly Property CP_FUNCTIES() As CP_FUNCTIESDataTable
        Get
            Return Me.tableCP_FUNCTIES
        End Get
    End Property

    Public ReadOnly Property CP_FUNCTIE() As CP_FUNCTIEDataTable
        Get
            Return Me.tableCP_FUNCTIE
        End Get
    End Property

    Public ReadOnly Property CP_SELECTIES() As CP_SELECTIESDataTable
        Get
            Return Me.tableCP_SELECTIES
        End Get
    End Property

    Public ReadOnly Property CP_SELECTIE() As CP_SELECTIEDataTable
        Get
            Return Me.tableCP_SELECTIE
        End Get
    End Property

    Public ReadOnly Property CP_VRIJERUBRIEKEN() As CP_VRIJERUBRIEKENDataTable
        Get
            Return Me.tableCP_VRIJERUBRIEKEN
        End Get
    End Property

    Public ReadOnly Property CP_VRIJERUBRIEK() As CP_VRIJERUBRIEKDataTable
        Get
            Return Me.tableCP_VRIJERUBRIEK
        End Get
    End Property

    Public ReadOnly Property NAW_VERZENDADRESSEN() As NAW_VERZENDADRESSENDataTable
        Get
            Return Me.tableNAW_VERZENDADRESSEN
        End Get
    End Property

    Public ReadOnly Property NAW_VERZENDADRES() As NAW_VERZENDADRESDataTable
        Get
            Return Me.tableNAW_VERZENDADRES
        End Get
    End Property

    Public ReadOnly Property ADR_VRIJERUBRIEKEN() As ADR_VRIJERUBRIEKENDataTable
        Get
            Return Me.tableADR_VRIJERUBRIEKEN
        End Get
    End Property

    Public ReadOnly Property ADR_VRIJERUBRIEK() As ADR_VRIJERUBRIEKDataTable
        Get
            Return Me.tableADR_VRIJERUBRIEK
        End Get
    End Property

    Public ReadOnly Property NAW_SELECTIES() As NAW_SELECTIESDataTable
        Get
            Return Me.tableNAW_SELECTIES
        End Get
    End Property

    Public ReadOnly Property NAW_SELECTIE() As NAW_SELECTIEDataTable
        Get
            Return Me.tableNAW_SELECTIE
        End Get
    End Property

    Public ReadOnly Property NAW_BANKREKENINGEN() As NAW_BANKREKENINGENDataTable
        Get
            Return Me.tableNAW_BANKREKENINGEN
        End Get
    End Property

    Public ReadOnly Property NAW_BANKREKENING() As NAW_BANKREKENINGDataTable
        Get
            Return Me.tableNAW_BANKREKENING
        End Get
    End Property

    Public ReadOnly Property BANK_INCASSOMACHTIGINGEN() As BANK_INCASSOMACHTIGINGENDataTable
        Get
            Return Me.tableBANK_INCASSOMACHTIGINGEN
        End Get
    End Property

    Public ReadOnly Property BANK_INCASSOMACHTIGING() As BANK_INCASSOMACHTIGINGDataTable
        Get
            Return Me.tableBANK_INCASSOMACHTIGING
        End Get
    End Property

    Public ReadOnly Property INCASSOMACHTIGINGEN_GEBRUIKT() As INCASSOMACHTIGINGEN_GEBRUIKTDataTable
        Get
            Return Me.tableINCASSOMACHTIGINGEN_GEBRUIKT
        End Get
    End Property

    Public ReadOnly Property INCASSOMACHTIGING_GEBRUIKT() As INCASSOMACHTIGING_GEBRUIKTDataTable
        Get
            Return Me.tableINCASSOMACHTIGING_GEBRUIKT
        End Get
    End Property

    Public ReadOnly Property NAW_DOCUMENTEN() As NAW_DOCUMENTENDataTable
        Get
            Return Me.tableNAW_DOCUMENTEN
        End Get
    End Property

    Public ReadOnly Property NAW_DOCUMENT() As NAW_DOCUMENTDataTable
        Get
            Return Me.tableNAW_DOCUMENT
        End Get
    End Property

    Public ReadOnly Property NAW_DOCUMENT_INSTELLING() As NAW_DOCUMENT_INSTELLINGDataTable
        Get
            Return Me.tableNAW_DOCUMENT_INSTELLING
        End Get
    End Property

    Public ReadOnly Property DOC_REGELS() As DOC_REGELSDataTable
        Get
            Return Me.tableDOC_REGELS
        End Get
    End Property

    Public ReadOnly Property DOC_REGEL() As DOC_REGELDataTable
        Get
            Return Me.tableDOC_REGEL
        End Get
    End Property

    Public ReadOnly Property NAW_VRIJERUBRIEKEN() As NAW_VRIJERUBRIEKENDataTable
        Get
            Return Me.tableNAW_VRIJERUBRIEKEN
        End Get
    End Property

    Public ReadOnly Property NAW_VRIJERUBRIEK() As NAW_VRIJERUBRIEKDataTable
        Get
            Return Me.tableNAW_VRIJERUBRIEK
        End Get
    End Property

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "KING_DEBITEUREN"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.tableDEBITEUREN = New DEBITEURENDataTable()
        MyBase.Tables.Add(Me.tableDEBITEUREN)
        Me.tableDEBITEUR = New DEBITEURDataTable()
        MyBase.Tables.Add(Me.tableDEBITEUR)
        Me.tableNAW_WEBWINKELS = New NAW_WEBWINKELSDataTable()
        MyBase.Tables.Add(Me.tableNAW_WEBWINKELS)
        Me.tableNAW_WEBWINKEL = New NAW_WEBWINKELDataTable()
        MyBase.Tables.Add(Me.tableNAW_WEBWINKEL)
        Me.tableNAW_VESTIGINGADRES = New NAW_VESTIGINGADRESDataTable()
        MyBase.Tables.Add(Me.tableNAW_VESTIGINGADRES)
        Me.tableNAW_CORRESPONDENTIEADRES = New NAW_CORRESPONDENTIEADRESDataTable()
        MyBase.Tables.Add(Me.tableNAW_CORRESPONDENTIEADRES)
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
        Me.tableNAW_BANKREKENINGEN = New NAW_BANKREKENINGENDataTable()
        MyBase.Tables.Add(Me.tableNAW_BANKREKENINGEN)
        Me.tableNAW_BANKREKENING = New NAW_BANKREKENINGDataTable()
        MyBase.Tables.Add(Me.tableNAW_BANKREKENING)
        Me.tableBANK_INCASSOMACHTIGINGEN = New BANK_INCASSOMACHTIGINGENDataTable()
        MyBase.Tables.Add(Me.tableBANK_INCASSOMACHTIGINGEN)
        Me.tableBANK_INCASSOMACHTIGING = New BANK_INCASSOMACHTIGINGDataTable()
        MyBase.Tables.Add(Me.tableBANK_INCASSOMACHTIGING)
        Me.tableINCASSOMACHTIGINGEN_GEBRUIKT = New INCASSOMACHTIGINGEN_GEBRUIKTDataTable()
        MyBase.Tables.Add(Me.tableINCASSOMACHTIGINGEN_GEBRUIKT)
        Me.tableINCASSOMACHTIGING_GEBRUIKT = New INCASSOMACHTIGING_GEBRUIKTDataTable()
        MyBase.Tables.Add(Me.tableINCASSOMACHTIGING_GEBRUIKT)
        Me.tableNAW_DOCUMENTEN = New NAW_DOCUMENTENDataTable()
        MyBase.Tables.Add(Me.tableNAW_DOCUMENTEN)
        Me.tableNAW_DOCUMENT = New NAW_DOCUMENTDataTable()
        MyBase.Tables.Add(Me.tableNAW_DOCUMENT)
        Me.tableNAW_DOCUMENT_INSTELLING = New NAW_DOCUMENT_INSTELLINGDataTable()
        MyBase.Tables.Add(Me.tableNAW_DOCUMENT_INSTELLING)
        Me.tableDOC_REGELS = New DOC_REGELSDataTable()
        MyBase.Tables.Add(Me.tableDOC_REGELS)
        Me.tableDOC_REGEL = New DOC_REGELDataTable()
        MyBase.Tables.Add(Me.tableDOC_REGEL)
        Me.tableNAW_VRIJERUBRIEKEN = New NAW_VRIJERUBRIEKENDataTable()
        MyBase.Tables.Add(Me.tableNAW_VRIJERUBRIEKEN)
        Me.tableNAW_VRIJERUBRIEK = New NAW_VRIJERUBRIEKDataTable()
        MyBase.Tables.Add(Me.tableNAW_VRIJERUBRIEK)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("DEBITEUREN_DEBITEUR", New Global.System.Data.DataColumn() {Me.tableDEBITEUREN.DEBITEUREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUREN_IdColumn})
        Me.tableDEBITEUR.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DEBITEUR_NAW_WEBWINKELS", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_WEBWINKELS.DEBITEUR_IdColumn})
        Me.tableNAW_WEBWINKELS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_WEBWINKELS_NAW_WEBWINKEL", New Global.System.Data.DataColumn() {Me.tableNAW_WEBWINKELS.NAW_WEBWINKELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_WEBWINKEL.NAW_WEBWINKELS_IdColumn})
        Me.tableNAW_WEBWINKEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DEBITEUR_NAW_VESTIGINGADRES", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VESTIGINGADRES.DEBITEUR_IdColumn})
        Me.tableNAW_VESTIGINGADRES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DEBITEUR_NAW_CORRESPONDENTIEADRES", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CORRESPONDENTIEADRES.DEBITEUR_IdColumn})
        Me.tableNAW_CORRESPONDENTIEADRES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DEBITEUR_NAW_CONTACTPERSONEN", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSONEN.DEBITEUR_IdColumn})
        Me.tableNAW_CONTACTPERSONEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_IdColumn})
        Me.tableNAW_CONTACTPERSOON.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_CONTACTPERSOON_CP_FUNCTIES", New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCP_FUNCTIES.NAW_CONTACTPERSOON_IdColumn})
        Me.tableCP_FUNCTIES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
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
        fkc = New Global.System.Data.ForeignKeyConstraint("DEBITEUR_NAW_VERZENDADRESSEN", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.DEBITEUR_IdColumn})
        Me.tableNAW_VERZENDADRESSEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_VERZENDADRESSEN_NAW_VERZENDADRES", New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRES.NAW_VERZENDADRESSEN_IdColumn})
        Me.tableNAW_VERZENDADRES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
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
        fkc = New Global.System.Data.ForeignKeyConstraint("DEBITEUR_NAW_SELECTIES", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.DEBITEUR_IdColumn})
        Me.tableNAW_SELECTIES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_SELECTIES_NAW_SELECTIE", New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIE.NAW_SELECTIES_IdColumn})
        Me.tableNAW_SELECTIE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DEBITEUR_NAW_BANKREKENINGEN", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.DEBITEUR_IdColumn})
        Me.tableNAW_BANKREKENINGEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_BANKREKENINGEN_NAW_BANKREKENING", New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn})
        Me.tableNAW_BANKREKENING.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_BANKREKENING_BANK_INCASSOMACHTIGINGEN", New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENING.NAW_BANKREKENING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableBANK_INCASSOMACHTIGINGEN.NAW_BANKREKENING_IdColumn})
        Me.tableBANK_INCASSOMACHTIGINGEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("BANK_INCASSOMACHTIGINGEN_BANK_INCASSOMACHTIGING", New Global.System.Data.DataColumn() {Me.tableBANK_INCASSOMACHTIGINGEN.BANK_INCASSOMACHTIGINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableBANK_INCASSOMACHTIGING.BANK_INCASSOMACHTIGINGEN_IdColumn})
        Me.tableBANK_INCASSOMACHTIGING.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("BANK_INCASSOMACHTIGING_INCASSOMACHTIGINGEN_GEBRUIKT", New Global.System.Data.DataColumn() {Me.tableBANK_INCASSOMACHTIGING.BANK_INCASSOMACHTIGING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableINCASSOMACHTIGINGEN_GEBRUIKT.BANK_INCASSOMACHTIGING_IdColumn})
        Me.tableINCASSOMACHTIGINGEN_GEBRUIKT.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("INCASSOMACHTIGINGEN_GEBRUIKT_INCASSOMACHTIGING_GEBRUIKT", New Global.System.Data.DataColumn() {Me.tableINCASSOMACHTIGINGEN_GEBRUIKT.INCASSOMACHTIGINGEN_GEBRUIKT_IdColumn}, New Global.System.Data.DataColumn() {Me.tableINCASSOMACHTIGING_GEBRUIKT.INCASSOMACHTIGINGEN_GEBRUIKT_IdColumn})
        Me.tableINCASSOMACHTIGING_GEBRUIKT.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DEBITEUR_NAW_DOCUMENTEN", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.DEBITEUR_IdColumn})
        Me.tableNAW_DOCUMENTEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_DOCUMENTEN_NAW_DOCUMENT", New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENT.NAW_DOCUMENTEN_IdColumn})
        Me.tableNAW_DOCUMENT.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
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
        fkc = New Global.System.Data.ForeignKeyConstraint("DEBITEUR_NAW_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.DEBITEUR_IdColumn})
        Me.tableNAW_VRIJERUBRIEKEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_IdColumn})
        Me.tableNAW_VRIJERUBRIEK.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationDEBITEUREN_DEBITEUR = New Global.System.Data.DataRelation("DEBITEUREN_DEBITEUR", New Global.System.Data.DataColumn() {Me.tableDEBITEUREN.DEBITEUREN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUREN_IdColumn}, false)
        Me.relationDEBITEUREN_DEBITEUR.Nested = true
        Me.Relations.Add(Me.relationDEBITEUREN_DEBITEUR)
        Me.relationDEBITEUR_NAW_WEBWINKELS = New Global.System.Data.DataRelation("DEBITEUR_NAW_WEBWINKELS", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_WEBWINKELS.DEBITEUR_IdColumn}, false)
        Me.relationDEBITEUR_NAW_WEBWINKELS.Nested = true
        Me.Relations.Add(Me.relationDEBITEUR_NAW_WEBWINKELS)
        Me.relationNAW_WEBWINKELS_NAW_WEBWINKEL = New Global.System.Data.DataRelation("NAW_WEBWINKELS_NAW_WEBWINKEL", New Global.System.Data.DataColumn() {Me.tableNAW_WEBWINKELS.NAW_WEBWINKELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_WEBWINKEL.NAW_WEBWINKELS_IdColumn}, false)
        Me.relationNAW_WEBWINKELS_NAW_WEBWINKEL.Nested = true
        Me.Relations.Add(Me.relationNAW_WEBWINKELS_NAW_WEBWINKEL)
        Me.relationDEBITEUR_NAW_VESTIGINGADRES = New Global.System.Data.DataRelation("DEBITEUR_NAW_VESTIGINGADRES", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VESTIGINGADRES.DEBITEUR_IdColumn}, false)
        Me.relationDEBITEUR_NAW_VESTIGINGADRES.Nested = true
        Me.Relations.Add(Me.relationDEBITEUR_NAW_VESTIGINGADRES)
        Me.relationDEBITEUR_NAW_CORRESPONDENTIEADRES = New Global.System.Data.DataRelation("DEBITEUR_NAW_CORRESPONDENTIEADRES", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CORRESPONDENTIEADRES.DEBITEUR_IdColumn}, false)
        Me.relationDEBITEUR_NAW_CORRESPONDENTIEADRES.Nested = true
        Me.Relations.Add(Me.relationDEBITEUR_NAW_CORRESPONDENTIEADRES)
        Me.relationDEBITEUR_NAW_CONTACTPERSONEN = New Global.System.Data.DataRelation("DEBITEUR_NAW_CONTACTPERSONEN", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_CONTACTPERSONEN.DEBITEUR_IdColumn}, false)
        Me.relationDEBITEUR_NAW_CONTACTPERSONEN.Nested = true
        Me.Relations.Add(Me.relationDEBITEUR_NAW_CONTACTPERSONEN)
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
        Me.relationDEBITEUR_NAW_VERZENDADRESSEN = New Global.System.Data.DataRelation("DEBITEUR_NAW_VERZENDADRESSEN", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.DEBITEUR_IdColumn}, false)
        Me.relationDEBITEUR_NAW_VERZENDADRESSEN.Nested = true
        Me.Relations.Add(Me.relationDEBITEUR_NAW_VERZENDADRESSEN)
        Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES = New Global.System.Data.DataRelation("NAW_VERZENDADRESSEN_NAW_VERZENDADRES", New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRES.NAW_VERZENDADRESSEN_IdColumn}, false)
        Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES.Nested = true
        Me.Relations.Add(Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES)
        Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN = New Global.System.Data.DataRelation("NAW_VERZENDADRES_ADR_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableNAW_VERZENDADRES.NAW_VERZENDADRES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_IdColumn}, false)
        Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN.Nested = true
        Me.Relations.Add(Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN)
        Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK = New Global.System.Data.DataRelation("ADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_IdColumn}, false)
        Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK.Nested = true
        Me.Relations.Add(Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK)
        Me.relationDEBITEUR_NAW_SELECTIES = New Global.System.Data.DataRelation("DEBITEUR_NAW_SELECTIES", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.DEBITEUR_IdColumn}, false)
        Me.relationDEBITEUR_NAW_SELECTIES.Nested = true
        Me.Relations.Add(Me.relationDEBITEUR_NAW_SELECTIES)
        Me.relationNAW_SELECTIES_NAW_SELECTIE = New Global.System.Data.DataRelation("NAW_SELECTIES_NAW_SELECTIE", New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_SELECTIE.NAW_SELECTIES_IdColumn}, false)
        Me.relationNAW_SELECTIES_NAW_SELECTIE.Nested = true
        Me.Relations.Add(Me.relationNAW_SELECTIES_NAW_SELECTIE)
        Me.relationDEBITEUR_NAW_BANKREKENINGEN = New Global.System.Data.DataRelation("DEBITEUR_NAW_BANKREKENINGEN", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.DEBITEUR_IdColumn}, false)
        Me.relationDEBITEUR_NAW_BANKREKENINGEN.Nested = true
        Me.Relations.Add(Me.relationDEBITEUR_NAW_BANKREKENINGEN)
        Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING = New Global.System.Data.DataRelation("NAW_BANKREKENINGEN_NAW_BANKREKENING", New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn}, false)
        Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING.Nested = true
        Me.Relations.Add(Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING)
        Me.relationNAW_BANKREKENING_BANK_INCASSOMACHTIGINGEN = New Global.System.Data.DataRelation("NAW_BANKREKENING_BANK_INCASSOMACHTIGINGEN", New Global.System.Data.DataColumn() {Me.tableNAW_BANKREKENING.NAW_BANKREKENING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableBANK_INCASSOMACHTIGINGEN.NAW_BANKREKENING_IdColumn}, false)
        Me.relationNAW_BANKREKENING_BANK_INCASSOMACHTIGINGEN.Nested = true
        Me.Relations.Add(Me.relationNAW_BANKREKENING_BANK_INCASSOMACHTIGINGEN)
        Me.relationBANK_INCASSOMACHTIGINGEN_BANK_INCASSOMACHTIGING = New Global.System.Data.DataRelation("BANK_INCASSOMACHTIGINGEN_BANK_INCASSOMACHTIGING", New Global.System.Data.DataColumn() {Me.tableBANK_INCASSOMACHTIGINGEN.BANK_INCASSOMACHTIGINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableBANK_INCASSOMACHTIGING.BANK_INCASSOMACHTIGINGEN_IdColumn}, false)
        Me.relationBANK_INCASSOMACHTIGINGEN_BANK_INCASSOMACHTIGING.Nested = true
        Me.Relations.Add(Me.relationBANK_INCASSOMACHTIGINGEN_BANK_INCASSOMACHTIGING)
        Me.relationBANK_INCASSOMACHTIGING_INCASSOMACHTIGINGEN_GEBRUIKT = New Global.System.Data.DataRelation("BANK_INCASSOMACHTIGING_INCASSOMACHTIGINGEN_GEBRUIKT", New Global.System.Data.DataColumn() {Me.tableBANK_INCASSOMACHTIGING.BANK_INCASSOMACHTIGING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableINCASSOMACHTIGINGEN_GEBRUIKT.BANK_INCASSOMACHTIGING_IdColumn}, false)
        Me.relationBANK_INCASSOMACHTIGING_INCASSOMACHTIGINGEN_GEBRUIKT.Nested = true
        Me.Relations.Add(Me.relationBANK_INCASSOMACHTIGING_INCASSOMACHTIGINGEN_GEBRUIKT)
        Me.relationINCASSOMACHTIGINGEN_GEBRUIKT_INCASSOMACHTIGING_GEBRUIKT = New Global.System.Data.DataRelation("INCASSOMACHTIGINGEN_GEBRUIKT_INCASSOMACHTIGING_GEBRUIKT", New Global.System.Data.DataColumn() {Me.tableINCASSOMACHTIGINGEN_GEBRUIKT.INCASSOMACHTIGINGEN_GEBRUIKT_IdColumn}, New Global.System.Data.DataColumn() {Me.tableINCASSOMACHTIGING_GEBRUIKT.INCASSOMACHTIGINGEN_GEBRUIKT_IdColumn}, false)
        Me.relationINCASSOMACHTIGINGEN_GEBRUIKT_INCASSOMACHTIGING_GEBRUIKT.Nested = true
        Me.Relations.Add(Me.relationINCASSOMACHTIGINGEN_GEBRUIKT_INCASSOMACHTIGING_GEBRUIKT)
        Me.relationDEBITEUR_NAW_DOCUMENTEN = New Global.System.Data.DataRelation("DEBITEUR_NAW_DOCUMENTEN", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_DOCUMENTEN.DEBITEUR_IdColumn}, false)
        Me.relationDEBITEUR_NAW_DOCUMENTEN.Nested = true
        Me.Relations.Add(Me.relationDEBITEUR_NAW_DOCUMENTEN)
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
        Me.relationDEBITEUR_NAW_VRIJERUBRIEKEN = New Global.System.Data.DataRelation("DEBITEUR_NAW_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableDEBITEUR.DEBITEUR_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.DEBITEUR_IdColumn}, false)
        Me.relationDEBITEUR_NAW_VRIJERUBRIEKEN.Nested = true
        Me.Relations.Add(Me.relationDEBITEUR_NAW_VRIJERUBRIEKEN)
        Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK = New Global.System.Data.DataRelation("NAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_IdColumn}, false)
        Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK.Nested = true
        Me.Relations.Add(Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class DEBITEURDataTable

        Private columnNAW_NUMMER As Global.System.Data.DataColumn
        Private columnNAW_ZOEKCODE As Global.System.Data.DataColumn
        Private columnNAW_BETALINGSCONDITIE As Global.System.Data.DataColumn
        Private columnNAW_LEVERINGSCONDITIE As Global.System.Data.DataColumn
        Private columnNAW_VALUTACODE As Global.System.Data.DataColumn
        Private columnNAW_BTWCODE As Global.System.Data.DataColumn
        Private columnNAW_TAALCODE As Global.System.Data.DataColumn
        Private columnNAW_KREDIETLIMIET As Global.System.Data.DataColumn
        Private columnNAW_TEGENREKENING As Global.System.Data.DataColumn
        Private columnNAW_AANMANINGSTYPE As Global.System.Data.DataColumn
        Private columnNAW_BTWNUMMER As Global.System.Data.DataColumn
        Private columnNAW_DEELLEVERINGTOEGESTAAN As Global.System.Data.DataColumn
        Private columnNAW_APARTEFACTUREN As Global.System.Data.DataColumn
        Private columnNAW_FACTURERENINEXBTW As Global.System.Data.DataColumn
        Private columnNAW_FACTUURADRESSOORT As Global.System.Data.DataColumn
        Private columnNAW_VERZENDADRESSOORT As Global.System.Data.DataColumn
        Private columnNAW_VERZENDADRESNUMMER As Global.System.Data.DataColumn
        Private columnNAW_EINDBESTEMMINGSOORT As Global.System.Data.DataColumn
        Private columnNAW_EINDBESTEMMINGADRESNUMMER As Global.System.Data.DataColumn
        Private columnNAW_VERTEGENWOORDIGER As Global.System.Data.DataColumn
        Private columnNAW_DEBITEURGROEP As Global.System.Data.DataColumn
        Private columnNAW_AANTALKOPIEFACTUREN As Global.System.Data.DataColumn
        Private columnNAW_ORDERKORTINGSOORT As Global.System.Data.DataColumn
        Private columnNAW_ORDERKORTING As Global.System.Data.DataColumn
        Private columnNAW_CONTRIBUTIECODE As Global.System.Data.DataColumn
        Private columnNAW_BLOKKEERORDERINVOER As Global.System.Data.DataColumn
        Private columnNAW_DEFAULT_VERVOERDER As Global.System.Data.DataColumn
        Private columnNAW_WEBKLANT As Global.System.Data.DataColumn
        Private columnNAW_KVKNUMMER As Global.System.Data.DataColumn
        Private columnNAW_INKOOPCOMBINATIE As Global.System.Data.DataColumn
        Private columnNAW_DEBITEURNUMMERFACTUUR As Global.System.Data.DataColumn
        Private columnNAW_DEBITEURNUMMEROMZET As Global.System.Data.DataColumn
        Private columnNAW_DEBITEURNUMMERPRIJZEN As Global.System.Data.DataColumn
        Private columnNAW_OPMERKING As Global.System.Data.DataColumn
        Private columnNAW_WEBSITE As Global.System.Data.DataColumn
        Private columnDEBITEUR_Id As Global.System.Data.DataColumn
        Private columnDEBITEUREN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DEBITEUR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property DEBITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUR_Id
            End Get
        End Property

        Public ReadOnly Property DEBITEUREN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUREN_Id
            End Get
        End Property

        Public Event DEBITEURRowChanging As DEBITEURRowChangeEventHandler
        Public Event DEBITEURRowChanged As DEBITEURRowChangeEventHandler
        Public Event DEBITEURRowDeleting As DEBITEURRowChangeEventHandler
        Public Event DEBITEURRowDeleted As DEBITEURRowChangeEventHandler

        Public Overloads Sub AddDEBITEURRow(ByVal row As DEBITEURRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class NAW_CONTACTPERSOONDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_CONTACTPERSOON"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_CONTACTPERSOON_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_CONTACTPERSOON_Id
            End Get
        End Property

        Public ReadOnly Property NAW_CONTACTPERSONEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_CONTACTPERSONEN_Id
            End Get
        End Property

        Public Event NAW_CONTACTPERSOONRowChanging As NAW_CONTACTPERSOONRowChangeEventHandler
        Public Event NAW_CONTACTPERSOONRowChanged As NAW_CONTACTPERSOONRowChangeEventHandler
        Public Event NAW_CONTACTPERSOONRowDeleting As NAW_CONTACTPERSOONRowChangeEventHandler
    End Class

    Partial Public Class NAW_BANKREKENINGDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_BANKREKENING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_BANKREKENING_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BANKREKENING_Id
            End Get
        End Property

        Public ReadOnly Property NAW_BANKREKENINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BANKREKENINGEN_Id
            End Get
        End Property

        Public Event NAW_BANKREKENINGRowChanging As NAW_BANKREKENINGRowChangeEventHandler
        Public Event NAW_BANKREKENINGRowChanged As NAW_BANKREKENINGRowChangeEventHandler
        Public Event NAW_BANKREKENINGRowDeleting As NAW_BANKREKENINGRowChangeEventHandler
    End Class

    Partial Public Class NAW_WEBWINKELSDataTable

        Public Overloads Sub AddNAW_WEBWINKELSRow(ByVal row As NAW_WEBWINKELSRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnaction = MyBase.Columns("action")
            Me.columnNAW_WEBWINKELS_Id = MyBase.Columns("NAW_WEBWINKELS_Id")
            Me.columnDEBITEUR_Id = MyBase.Columns("DEBITEUR_Id")
        End Sub

        Private Sub InitClass()
            Me.columnaction = New Global.System.Data.DataColumn("action", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnaction)
            Me.columnNAW_WEBWINKELS_Id = New Global.System.Data.DataColumn("NAW_WEBWINKELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_WEBWINKELS_Id)
            Me.columnDEBITEUR_Id = New Global.System.Data.DataColumn("DEBITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUR_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_WEBWINKELS_Id}, true))
            Me.columnNAW_WEBWINKELS_Id.AutoIncrement = true
            Me.columnNAW_WEBWINKELS_Id.AllowDBNull = false
            Me.columnNAW_WEBWINKELS_Id.Unique = true
        End Sub

        Public Function NewNAW_WEBWINKELSRow() As NAW_WEBWINKELSRow
            Return CType(Me.NewRow,NAW_WEBWINKELSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_WEBWINKELSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_WEBWINKELSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_WEBWINKELSRowChanged(Me, New NAW_WEBWINKELSRowChangeEvent(CType(e.Row,NAW_WEBWINKELSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_WEBWINKELSRowChanging(Me, New NAW_WEBWINKELSRowChangeEvent(CType(e.Row,NAW_WEBWINKELSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_WEBWINKELSRowDeleted(Me, New NAW_WEBWINKELSRowChangeEvent(CType(e.Row,NAW_WEBWINKELSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_WEBWINKELSRowDeleting(Me, New NAW_WEBWINKELSRowChangeEvent(CType(e.Row,NAW_WEBWINKELSRow), e.Action))
        End Sub

        Public Sub RemoveNAW_WEBWINKELSRow(ByVal row As NAW_WEBWINKELSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CP_FUNCTIESDataTable

        Public Event CP_FUNCTIESRowDeleting As CP_FUNCTIESRowChangeEventHandler
        Public Event CP_FUNCTIESRowDeleted As CP_FUNCTIESRowChangeEventHandler

        Public Overloads Sub AddCP_FUNCTIESRow(ByVal row As CP_FUNCTIESRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnCP_FUNCTIES_Id = MyBase.Columns("CP_FUNCTIES_Id")
            Me.columnNAW_CONTACTPERSOON_Id = MyBase.Columns("NAW_CONTACTPERSOON_Id")
        End Sub

        Private Sub InitClass()
            Me.columnCP_FUNCTIES_Id = New Global.System.Data.DataColumn("CP_FUNCTIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCP_FUNCTIES_Id)
            Me.columnNAW_CONTACTPERSOON_Id = New Global.System.Data.DataColumn("NAW_CONTACTPERSOON_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_CONTACTPERSOON_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCP_FUNCTIES_Id}, true))
            Me.columnCP_FUNCTIES_Id.AutoIncrement = true
            Me.columnCP_FUNCTIES_Id.AllowDBNull = false
            Me.columnCP_FUNCTIES_Id.Unique = true
        End Sub

        Public Function NewCP_FUNCTIESRow() As CP_FUNCTIESRow
            Return CType(Me.NewRow,CP_FUNCTIESRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_FUNCTIESRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_FUNCTIESRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CP_FUNCTIESRowChanged(Me, New CP_FUNCTIESRowChangeEvent(CType(e.Row,CP_FUNCTIESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CP_FUNCTIESRowChanging(Me, New CP_FUNCTIESRowChangeEvent(CType(e.Row,CP_FUNCTIESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CP_FUNCTIESRowDeleted(Me, New CP_FUNCTIESRowChangeEvent(CType(e.Row,CP_FUNCTIESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CP_FUNCTIESRowDeleting(Me, New CP_FUNCTIESRowChangeEvent(CType(e.Row,CP_FUNCTIESRow), e.Action))
        End Sub

        Public Sub RemoveCP_FUNCTIESRow(ByVal row As CP_FUNCTIESRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class BANK_INCASSOMACHTIGINGENDataTable

        Public Event BANK_INCASSOMACHTIGINGENRowDeleting As BANK_INCASSOMACHTIGINGENRowChangeEventHandler
        Public Event BANK_INCASSOMACHTIGINGENRowDeleted As BANK_INCASSOMACHTIGINGENRowChangeEventHandler

        Public Overloads Sub AddBANK_INCASSOMACHTIGINGENRow(ByVal row As BANK_INCASSOMACHTIGINGENRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnBANK_INCASSOMACHTIGINGEN_Id = MyBase.Columns("BANK_INCASSOMACHTIGINGEN_Id")
            Me.columnNAW_BANKREKENING_Id = MyBase.Columns("NAW_BANKREKENING_Id")
        End Sub

        Private Sub InitClass()
            Me.columnBANK_INCASSOMACHTIGINGEN_Id = New Global.System.Data.DataColumn("BANK_INCASSOMACHTIGINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnBANK_INCASSOMACHTIGINGEN_Id)
            Me.columnNAW_BANKREKENING_Id = New Global.System.Data.DataColumn("NAW_BANKREKENING_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_BANKREKENING_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBANK_INCASSOMACHTIGINGEN_Id}, true))
            Me.columnBANK_INCASSOMACHTIGINGEN_Id.AutoIncrement = true
            Me.columnBANK_INCASSOMACHTIGINGEN_Id.AllowDBNull = false
            Me.columnBANK_INCASSOMACHTIGINGEN_Id.Unique = true
        End Sub

        Public Function NewBANK_INCASSOMACHTIGINGENRow() As BANK_INCASSOMACHTIGINGENRow
            Return CType(Me.NewRow,BANK_INCASSOMACHTIGINGENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BANK_INCASSOMACHTIGINGENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BANK_INCASSOMACHTIGINGENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BANK_INCASSOMACHTIGINGENRowChanged(Me, New BANK_INCASSOMACHTIGINGENRowChangeEvent(CType(e.Row,BANK_INCASSOMACHTIGINGENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BANK_INCASSOMACHTIGINGENRowChanging(Me, New BANK_INCASSOMACHTIGINGENRowChangeEvent(CType(e.Row,BANK_INCASSOMACHTIGINGENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BANK_INCASSOMACHTIGINGENRowDeleted(Me, New BANK_INCASSOMACHTIGINGENRowChangeEvent(CType(e.Row,BANK_INCASSOMACHTIGINGENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BANK_INCASSOMACHTIGINGENRowDeleting(Me, New BANK_INCASSOMACHTIGINGENRowChangeEvent(CType(e.Row,BANK_INCASSOMACHTIGINGENRow), e.Action))
        End Sub

        Public Sub RemoveBANK_INCASSOMACHTIGINGENRow(ByVal row As BANK_INCASSOMACHTIGINGENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

End Class
