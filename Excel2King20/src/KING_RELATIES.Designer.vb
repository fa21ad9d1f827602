Partial Public Class KING_RELATIES
    Inherits Global.System.Data.DataSet
    
    Private tableRELATIES As RELATIESDataTable
    
    Private tableRELATIE As RELATIEDataTable
    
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
    
    Private tableNAW_DOCUMENTEN As NAW_DOCUMENTENDataTable
    
    Private tableNAW_DOCUMENT As NAW_DOCUMENTDataTable
    
    Private tableNAW_DOCUMENT_INSTELLING As NAW_DOCUMENT_INSTELLINGDataTable
    
    Private tableDOC_REGELS As DOC_REGELSDataTable
    
    Private tableDOC_REGEL As DOC_REGELDataTable
    
    Private tableNAW_VRIJERUBRIEKEN As NAW_VRIJERUBRIEKENDataTable
    
    Private tableNAW_VRIJERUBRIEK As NAW_VRIJERUBRIEKDataTable
    
    Private relationRELATIES_RELATIE As Global.System.Data.DataRelation
    
    Private relationRELATIE_NAW_VESTIGINGADRES As Global.System.Data.DataRelation
    
    Private relationRELATIE_NAW_CORRESPONDENTIEADRES As Global.System.Data.DataRelation
    
    Private relationRELATIE_NAW_CONTACTPERSONEN As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSOON_CP_FUNCTIES As Global.System.Data.DataRelation
    
    Private relationCP_FUNCTIES_CP_FUNCTIE As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSOON_CP_SELECTIES As Global.System.Data.DataRelation
    
    Private relationCP_SELECTIES_CP_SELECTIE As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN As Global.System.Data.DataRelation
    
    Private relationCP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK As Global.System.Data.DataRelation
    
    Private relationRELATIE_NAW_VERZENDADRESSEN As Global.System.Data.DataRelation
    
    Private relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES As Global.System.Data.DataRelation
    
    Private relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN As Global.System.Data.DataRelation
    
    Private relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK As Global.System.Data.DataRelation
    
    Private relationRELATIE_NAW_SELECTIES As Global.System.Data.DataRelation
    
    Private relationNAW_SELECTIES_NAW_SELECTIE As Global.System.Data.DataRelation
    
    Private relationRELATIE_NAW_BANKREKENINGEN As Global.System.Data.DataRelation
    
    Private relationNAW_BANKREKENINGEN_NAW_BANKREKENING As Global.System.Data.DataRelation
    
    Private relationRELATIE_NAW_DOCUMENTEN As Global.System.Data.DataRelation
    
    Private relationNAW_DOCUMENTEN_NAW_DOCUMENT As Global.System.Data.DataRelation
    
    Private relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING As Global.System.Data.DataRelation
    
    Private relationNAW_DOCUMENT_INSTELLING_DOC_REGELS As Global.System.Data.DataRelation
    
    Private relationDOC_REGELS_DOC_REGEL As Global.System.Data.DataRelation
    
    Private relationRELATIE_NAW_VRIJERUBRIEKEN As Global.System.Data.DataRelation
    
    Private relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("RELATIES")) Is Nothing) Then
                MyBase.Tables.Add(New RELATIESDataTable(ds.Tables("RELATIES")))
            End If
            If (Not (ds.Tables("RELATIE")) Is Nothing) Then
                MyBase.Tables.Add(New RELATIEDataTable(ds.Tables("RELATIE")))
            End If
            If (Not (ds.Tables("NAW_VESTIGINGADRES")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VESTIGINGADRESDataTable(ds.Tables("NAW_VESTIGINGADRES")))
            End If
            If (Not (ds.Tables("NAW_CORRESPONDENTIEADRES")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_CORRESPONDENTIEADRESDataTable(ds.Tables("NAW_CORRESPONDENTIEADRES")))
            End If
            If (Not (ds.Tables("NAW_CONTACTPERSONEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_CONTACTPERSONENDataTable(ds.Tables("NAW_CONTACTPERSONEN")))
            End If
            If (Not (ds.Tables("NAW_CONTACTPERSOON")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_CONTACTPERSOONDataTable(ds.Tables("NAW_CONTACTPERSOON")))
            End If
            If (Not (ds.Tables("CP_FUNCTIES")) Is Nothing) Then
                MyBase.Tables.Add(New CP_FUNCTIESDataTable(ds.Tables("CP_FUNCTIES")))
            End If
            If (Not (ds.Tables("CP_FUNCTIE")) Is Nothing) Then
                MyBase.Tables.Add(New CP_FUNCTIEDataTable(ds.Tables("CP_FUNCTIE")))
            End If
            If (Not (ds.Tables("CP_SELECTIES")) Is Nothing) Then
                MyBase.Tables.Add(New CP_SELECTIESDataTable(ds.Tables("CP_SELECTIES")))
            End If
            If (Not (ds.Tables("CP_SELECTIE")) Is Nothing) Then
                MyBase.Tables.Add(New CP_SELECTIEDataTable(ds.Tables("CP_SELECTIE")))
            End If
            If (Not (ds.Tables("CP_VRIJERUBRIEKEN")) Is Nothing) Then
                MyBase.Tables.Add(New CP_VRIJERUBRIEKENDataTable(ds.Tables("CP_VRIJERUBRIEKEN")))
            End If
            If (Not (ds.Tables("CP_VRIJERUBRIEK")) Is Nothing) Then
                MyBase.Tables.Add(New CP_VRIJERUBRIEKDataTable(ds.Tables("CP_VRIJERUBRIEK")))
            End If
            If (Not (ds.Tables("NAW_VERZENDADRESSEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VERZENDADRESSENDataTable(ds.Tables("NAW_VERZENDADRESSEN")))
            End If
            If (Not (ds.Tables("NAW_VERZENDADRES")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VERZENDADRESDataTable(ds.Tables("NAW_VERZENDADRES")))
            End If
            If (Not (ds.Tables("ADR_VRIJERUBRIEKEN")) Is Nothing) Then
                MyBase.Tables.Add(New ADR_VRIJERUBRIEKENDataTable(ds.Tables("ADR_VRIJERUBRIEKEN")))
            End If
            If (Not (ds.Tables("ADR_VRIJERUBRIEK")) Is Nothing) Then
                MyBase.Tables.Add(New ADR_VRIJERUBRIEKDataTable(ds.Tables("ADR_VRIJERUBRIEK")))
            End If
            If (Not (ds.Tables("NAW_SELECTIES")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_SELECTIESDataTable(ds.Tables("NAW_SELECTIES")))
            End If
            If (Not (ds.Tables("NAW_SELECTIE")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_SELECTIEDataTable(ds.Tables("NAW_SELECTIE")))
            End If
            If (Not (ds.Tables("NAW_BANKREKENINGEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_BANKREKENINGENDataTable(ds.Tables("NAW_BANKREKENINGEN")))
            End If
            If (Not (ds.Tables("NAW_BANKREKENING")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_BANKREKENINGDataTable(ds.Tables("NAW_BANKREKENING")))
            End If
            If (Not (ds.Tables("NAW_DOCUMENTEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_DOCUMENTENDataTable(ds.Tables("NAW_DOCUMENTEN")))
            End If
            If (Not (ds.Tables("NAW_DOCUMENT")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_DOCUMENTDataTable(ds.Tables("NAW_DOCUMENT")))
            End If
            If (Not (ds.Tables("NAW_DOCUMENT_INSTELLING")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_DOCUMENT_INSTELLINGDataTable(ds.Tables("NAW_DOCUMENT_INSTELLING")))
            End If
            If (Not (ds.Tables("DOC_REGELS")) Is Nothing) Then
                MyBase.Tables.Add(New DOC_REGELSDataTable(ds.Tables("DOC_REGELS")))
            End If
            If (Not (ds.Tables("DOC_REGEL")) Is Nothing) Then
                MyBase.Tables.Add(New DOC_REGELDataTable(ds.Tables("DOC_REGEL")))
            End If
            If (Not (ds.Tables("NAW_VRIJERUBRIEKEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VRIJERUBRIEKENDataTable(ds.Tables("NAW_VRIJERUBRIEKEN")))
            End If
            If (Not (ds.Tables("NAW_VRIJERUBRIEK")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VRIJERUBRIEKDataTable(ds.Tables("NAW_VRIJERUBRIEK")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRELATIES = CType(MyBase.Tables("RELATIES"),RELATIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRELATIES) Is Nothing) Then
                Me.tableRELATIES.InitVars
            End If
        End If
        Me.tableRELATIE = CType(MyBase.Tables("RELATIE"),RELATIEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRELATIE) Is Nothing) Then
                Me.tableRELATIE.InitVars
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
        Me.relationRELATIES_RELATIE = Me.Relations("RELATIES_RELATIE")
        Me.relationRELATIE_NAW_VESTIGINGADRES = Me.Relations("RELATIE_NAW_VESTIGINGADRES")
        Me.relationRELATIE_NAW_CORRESPONDENTIEADRES = Me.Relations("RELATIE_NAW_CORRESPONDENTIEADRES")
        Me.relationRELATIE_NAW_CONTACTPERSONEN = Me.Relations("RELATIE_NAW_CONTACTPERSONEN")
        Me.relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON = Me.Relations("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON")
        Me.relationNAW_CONTACTPERSOON_CP_FUNCTIES = Me.Relations("NAW_CONTACTPERSOON_CP_FUNCTIES")
        Me.relationCP_FUNCTIES_CP_FUNCTIE = Me.Relations("CP_FUNCTIES_CP_FUNCTIE")
        Me.relationNAW_CONTACTPERSOON_CP_SELECTIES = Me.Relations("NAW_CONTACTPERSOON_CP_SELECTIES")
        Me.relationCP_SELECTIES_CP_SELECTIE = Me.Relations("CP_SELECTIES_CP_SELECTIE")
        Me.relationNAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN = Me.Relations("NAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN")
        Me.relationCP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK = Me.Relations("CP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK")
        Me.relationRELATIE_NAW_VERZENDADRESSEN = Me.Relations("RELATIE_NAW_VERZENDADRESSEN")
        Me.relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES = Me.Relations("NAW_VERZENDADRESSEN_NAW_VERZENDADRES")
        Me.relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN = Me.Relations("NAW_VERZENDADRES_ADR_VRIJERUBRIEKEN")
        Me.relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK = Me.Relations("ADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK")
        Me.relationRELATIE_NAW_SELECTIES = Me.Relations("RELATIE_NAW_SELECTIES")
        Me.relationNAW_SELECTIES_NAW_SELECTIE = Me.Relations("NAW_SELECTIES_NAW_SELECTIE")
        Me.relationRELATIE_NAW_BANKREKENINGEN = Me.Relations("RELATIE_NAW_BANKREKENINGEN")
        Me.relationNAW_BANKREKENINGEN_NAW_BANKREKENING = Me.Relations("NAW_BANKREKENINGEN_NAW_BANKREKENING")
        Me.relationRELATIE_NAW_DOCUMENTEN = Me.Relations("RELATIE_NAW_DOCUMENTEN")
        Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT = Me.Relations("NAW_DOCUMENTEN_NAW_DOCUMENT")
        Me.relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING = Me.Relations("NAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING")
        Me.relationNAW_DOCUMENT_INSTELLING_DOC_REGELS = Me.Relations("NAW_DOCUMENT_INSTELLING_DOC_REGELS")
        Me.relationDOC_REGELS_DOC_REGEL = Me.Relations("DOC_REGELS_DOC_REGEL")
        Me.relationRELATIE_NAW_VRIJERUBRIEKEN = Me.Relations("RELATIE_NAW_VRIJERUBRIEKEN")
        Me.relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK = Me.Relations("NAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK")
    End Sub
    
End Class
