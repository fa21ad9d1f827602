Partial Public Class KING_DEBITEUREN
    Inherits Global.System.Data.DataSet
    
    Private tableDEBITEUREN As DEBITEURENDataTable
    
    Private tableDEBITEUR As DEBITEURDataTable
    
    Private tableNAW_WEBWINKELS As NAW_WEBWINKELSDataTable
    
    Private tableNAW_WEBWINKEL As NAW_WEBWINKELDataTable
    
    Private tableNAW_VESTIGINGADRES As NAW_VESTIGINGADRESDataTable
    
    Private tableNAW_CORRESPONDENTIEADRES As NAW_CORRESPONDENTIEADRESDataTable
    
    Private tableNAW_CONTACTPERSONEN As NAW_CONTACTPERSONENDataTable
    
    Private tableNAW_CONTACTPERSOON As NAW_CONTACTPERSOONDataTable
    
    Private tableCP_FUNCTIES As CP_FUNCTIESDataTable
    
    Private tableCP_FUNCTIE As CP_FUNCTIEDataTable
    
    Private tableCP_SELECTIES As CP_SELECTIESDataTable
    
    Private tableCP_SELECTIE As CP_SELECTIEDataTable
    
    Private tableCP_VRIJERUBRIEKEN As CP_VRIJERUBRIEKENDataTable
    
    Private tableCP_VRIJERUBRIEK As CP_VRIJERUBRIEKDataTable
    
    Private tableNAW_VERZENDADRESSEN As NAW_VERZENDADRESSENDataTable
    
    Private tableNAW_VERZENDADRES As NAW_VERZENDADRESDataTable
    
    Private tableADR_VRIJERUBRIEKEN As ADR_VRIJERUBRIEKENDataTable
    
    Private tableADR_VRIJERUBRIEK As ADR_VRIJERUBRIEKDataTable
    
    Private tableNAW_SELECTIES As NAW_SELECTIESDataTable
    
    Private tableNAW_SELECTIE As NAW_SELECTIEDataTable
    
    Private tableNAW_BANKREKENINGEN As NAW_BANKREKENINGENDataTable
    
    Private tableNAW_BANKREKENING As NAW_BANKREKENINGDataTable
    
    Private tableBANK_INCASSOMACHTIGINGEN As BANK_INCASSOMACHTIGINGENDataTable
    
    Private tableBANK_INCASSOMACHTIGING As BANK_INCASSOMACHTIGINGDataTable
    
    Private tableINCASSOMACHTIGINGEN_GEBRUIKT As INCASSOMACHTIGINGEN_GEBRUIKTDataTable
    
    Private tableINCASSOMACHTIGING_GEBRUIKT As INCASSOMACHTIGING_GEBRUIKTDataTable
    
    Private tableNAW_DOCUMENTEN As NAW_DOCUMENTENDataTable
    
    Private tableNAW_DOCUMENT As NAW_DOCUMENTDataTable
    
    Private tableNAW_DOCUMENT_INSTELLING As NAW_DOCUMENT_INSTELLINGDataTable
    
    Private tableDOC_REGELS As DOC_REGELSDataTable
    
    Private tableDOC_REGEL As DOC_REGELDataTable
    
    Private tableNAW_VRIJERUBRIEKEN As NAW_VRIJERUBRIEKENDataTable
    
    Private tableNAW_VRIJERUBRIEK As NAW_VRIJERUBRIEKDataTable
    
    Private relationDEBITEUREN_DEBITEUR As Global.System.Data.DataRelation
    
    Private relationDEBITEUR_NAW_WEBWINKELS As Global.System.Data.DataRelation
    
    Private relationNAW_WEBWINKELS_NAW_WEBWINKEL As Global.System.Data.DataRelation
    
    Private relationDEBITEUR_NAW_VESTIGINGADRES As Global.System.Data.DataRelation
    
    Private relationDEBITEUR_NAW_CORRESPONDENTIEADRES As Global.System.Data.DataRelation
    
    Private relationDEBITEUR_NAW_CONTACTPERSONEN As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSOON_CP_FUNCTIES As Global.System.Data.DataRelation
    
    Private relationCP_FUNCTIES_CP_FUNCTIE As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSOON_CP_SELECTIES As Global.System.Data.DataRelation
    
    Private relationCP_SELECTIES_CP_SELECTIE As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN As Global.System.Data.DataRelation
    
    Private relationCP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK As Global.System.Data.DataRelation
    
    Private relationDEBITEUR_NAW_VERZENDADRESSEN As Global.System.Data.DataRelation
    
    Private relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES As Global.System.Data.DataRelation
    
    Private relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN As Global.System.Data.DataRelation
    
    Private relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK As Global.System.Data.DataRelation
    
    Private relationDEBITEUR_NAW_SELECTIES As Global.System.Data.DataRelation
    
    Private relationNAW_SELECTIES_NAW_SELECTIE As Global.System.Data.DataRelation
    
    Private relationDEBITEUR_NAW_BANKREKENINGEN As Global.System.Data.DataRelation
    
    Private relationNAW_BANKREKENINGEN_NAW_BANKREKENING As Global.System.Data.DataRelation
    
    Private relationNAW_BANKREKENING_BANK_INCASSOMACHTIGINGEN As Global.System.Data.DataRelation
    
    Private relationBANK_INCASSOMACHTIGINGEN_BANK_INCASSOMACHTIGING As Global.System.Data.DataRelation
    
    Private relationBANK_INCASSOMACHTIGING_INCASSOMACHTIGINGEN_GEBRUIKT As Global.System.Data.DataRelation
    
    Private relationINCASSOMACHTIGINGEN_GEBRUIKT_INCASSOMACHTIGING_GEBRUIKT As Global.System.Data.DataRelation
    
    Private relationDEBITEUR_NAW_DOCUMENTEN As Global.System.Data.DataRelation
    
    Private relationNAW_DOCUMENTEN_NAW_DOCUMENT As Global.System.Data.DataRelation
    
    Private relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING As Global.System.Data.DataRelation
    
    Private relationNAW_DOCUMENT_INSTELLING_DOC_REGELS As Global.System.Data.DataRelation
    
    Private relationDOC_REGELS_DOC_REGEL As Global.System.Data.DataRelation
    
    Private relationDEBITEUR_NAW_VRIJERUBRIEKEN As Global.System.Data.DataRelation
    
    Private relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDEBITEUREN = CType(MyBase.Tables("DEBITEUREN"),DEBITEURENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEBITEUREN) Is Nothing) Then
                Me.tableDEBITEUREN.InitVars
            End If
        End If
        Me.tableDEBITEUR = CType(MyBase.Tables("DEBITEUR"),DEBITEURDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEBITEUR) Is Nothing) Then
                Me.tableDEBITEUR.InitVars
            End If
        End If
        Me.tableNAW_WEBWINKELS = CType(MyBase.Tables("NAW_WEBWINKELS"),NAW_WEBWINKELSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_WEBWINKELS) Is Nothing) Then
                Me.tableNAW_WEBWINKELS.InitVars
            End If
        End If
        Me.tableNAW_WEBWINKEL = CType(MyBase.Tables("NAW_WEBWINKEL"),NAW_WEBWINKELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_WEBWINKEL) Is Nothing) Then
                Me.tableNAW_WEBWINKEL.InitVars
            End If
        End If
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
        Me.tableNAW_CONTACTPERSONEN = CType(MyBase.Tables("NAW_CONTACTPERSONEN"),NAW_CONTACTPERSONENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_CONTACTPERSONEN) Is Nothing) Then
                Me.tableNAW_CONTACTPERSONEN.InitVars
            End If
        End If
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
        Me.tableBANK_INCASSOMACHTIGINGEN = CType(MyBase.Tables("BANK_INCASSOMACHTIGINGEN"),BANK_INCASSOMACHTIGINGENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBANK_INCASSOMACHTIGINGEN) Is Nothing) Then
                Me.tableBANK_INCASSOMACHTIGINGEN.InitVars
            End If
        End If
        Me.tableBANK_INCASSOMACHTIGING = CType(MyBase.Tables("BANK_INCASSOMACHTIGING"),BANK_INCASSOMACHTIGINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBANK_INCASSOMACHTIGING) Is Nothing) Then
                Me.tableBANK_INCASSOMACHTIGING.InitVars
            End If
        End If
        Me.tableINCASSOMACHTIGINGEN_GEBRUIKT = CType(MyBase.Tables("INCASSOMACHTIGINGEN_GEBRUIKT"),INCASSOMACHTIGINGEN_GEBRUIKTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINCASSOMACHTIGINGEN_GEBRUIKT) Is Nothing) Then
                Me.tableINCASSOMACHTIGINGEN_GEBRUIKT.InitVars
            End If
        End If
        Me.tableINCASSOMACHTIGING_GEBRUIKT = CType(MyBase.Tables("INCASSOMACHTIGING_GEBRUIKT"),INCASSOMACHTIGING_GEBRUIKTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINCASSOMACHTIGING_GEBRUIKT) Is Nothing) Then
                Me.tableINCASSOMACHTIGING_GEBRUIKT.InitVars
            End If
        End If
        Me.tableNAW_DOCUMENTEN = CType(MyBase.Tables("NAW_DOCUMENTEN"),NAW_DOCUMENTENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_DOCUMENTEN) Is Nothing) Then
                Me.tableNAW_DOCUMENTEN.InitVars
            End If
        End If
        Me.tableNAW_DOCUMENT = CType(MyBase.Tables("NAW_DOCUMENT"),NAW_DOCUMENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAW_DOCUMENT) Is Nothing) Then
                Me.tableNAW_DOCUMENT.InitVars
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
        Me.relationDEBITEUREN_DEBITEUR = Me.Relations("DEBITEUREN_DEBITEUR")
        Me.relationDEBITEUR_NAW_WEBWINKELS = Me.Relations("DEBITEUR_NAW_WEBWINKELS")
        Me.relationNAW_WEBWINKELS_NAW_WEBWINKEL = Me.Relations("NAW_WEBWINKELS_NAW_WEBWINKEL")
        Me.relationDEBITEUR_NAW_VESTIGINGADRES = Me.Relations("DEBITEUR_NAW_VESTIGINGADRES")
        Me.relationDEBITEUR_NAW_CORRESPONDENTIEADRES = Me.Relations("DEBITEUR_NAW_CORRESPONDENTIEADRES")
        Me.relationDEBITEUR_NAW_CONTACTPERSONEN = Me.Relations("DEBITEUR_NAW_CONTACTPERSONEN")
        Me.relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON = Me.Relations("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON")
        Me.relationNAW_CONTACTPERSOON_CP_FUNCTIES = Me.Relations("NAW_CONTACTPERSOON_CP_FUNCTIES")
        Me.relationCP_FUNCTIES_CP_FUNCTIE = Me.Relations("CP_FUNCTIES_CP_FUNCTIE")
        Me.relationNAW_CONTACTPERSOON_CP_SELECTIES = Me.Relations("NAW_CONTACTPERSOON_CP_SELECTIES")
        Me.relationCP_SELECTIES_CP_SELECTIE = Me.Relations("CP_SELECTIES_CP_SELECTIE")
        Me.relationNAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN = Me.Relations("NAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN")
        Me.relationCP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK = Me.Relations("CP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK")
        Me.relationDEBITEUR_NAW_VERZENDADRESSEN = Me.Relations("DEBITEUR_NAW_VERZENDADRESSEN")
        Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES = Me.Relations("NAW_VERZENDADRESSEN_NAW_VERZENDADRES")
        Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN = Me.Relations("NAW_VERZENDADRES_ADR_VRIJERUBRIEKEN")
        Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK = Me.Relations("ADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK")
        Me.relationDEBITEUR_NAW_SELECTIES = Me.Relations("DEBITEUR_NAW_SELECTIES")
        Me.relationNAW_SELECTIES_NAW_SELECTIE = Me.Relations("NAW_SELECTIES_NAW_SELECTIE")
        Me.relationDEBITEUR_NAW_BANKREKENINGEN = Me.Relations("DEBITEUR_NAW_BANKREKENINGEN")
        Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING = Me.Relations("NAW_BANKREKENINGEN_NAW_BANKREKENING")
        Me.relationNAW_BANKREKENING_BANK_INCASSOMACHTIGINGEN = Me.Relations("NAW_BANKREKENING_BANK_INCASSOMACHTIGINGEN")
        Me.relationBANK_INCASSOMACHTIGINGEN_BANK_INCASSOMACHTIGING = Me.Relations("BANK_INCASSOMACHTIGINGEN_BANK_INCASSOMACHTIGING")
        Me.relationBANK_INCASSOMACHTIGING_INCASSOMACHTIGINGEN_GEBRUIKT = Me.Relations("BANK_INCASSOMACHTIGING_INCASSOMACHTIGINGEN_GEBRUIKT")
        Me.relationINCASSOMACHTIGINGEN_GEBRUIKT_INCASSOMACHTIGING_GEBRUIKT = Me.Relations("INCASSOMACHTIGINGEN_GEBRUIKT_INCASSOMACHTIGING_GEBRUIKT")
        Me.relationDEBITEUR_NAW_DOCUMENTEN = Me.Relations("DEBITEUR_NAW_DOCUMENTEN")
        Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT = Me.Relations("NAW_DOCUMENTEN_NAW_DOCUMENT")
        Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING = Me.Relations("NAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING")
        Me.relationNAW_DOCUMENT_INSTELLING_DOC_REGELS = Me.Relations("NAW_DOCUMENT_INSTELLING_DOC_REGELS")
        Me.relationDOC_REGELS_DOC_REGEL = Me.Relations("DOC_REGELS_DOC_REGEL")
        Me.relationDEBITEUR_NAW_VRIJERUBRIEKEN = Me.Relations("DEBITEUR_NAW_VRIJERUBRIEKEN")
        Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK = Me.Relations("NAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK")
    End Sub
End Class
