Option Strict Off
Option Explicit On

Partial Public Class KING_ARTIKELEN
    Inherits Global.System.Data.DataSet
    
    Private tableKING_ARTIKELEN As KING_ARTIKELENDataTable
    
    Private tableARTIKELEN As ARTIKELENDataTable
    
    Private tableARTIKEL As ARTIKELDataTable
    
    Private tableART_TAALOMSCHRIJVINGEN As ART_TAALOMSCHRIJVINGENDataTable
    
    Private tableART_TAALOMSCHRIJVING As ART_TAALOMSCHRIJVINGDataTable
    
    Private tableART_EANCODES As ART_EANCODESDataTable
    
    Private tableART_EANCODE As ART_EANCODEDataTable
    
    Private tableART_VERKOOPEENHEDEN As ART_VERKOOPEENHEDENDataTable
    
    Private tableART_VERKOOPEENHEID As ART_VERKOOPEENHEIDDataTable
    
    Private tableART_INKOOPGEGEVENS As ART_INKOOPGEGEVENSDataTable
    
    Private tableART_INKOOPGEGEVEN As ART_INKOOPGEGEVENDataTable
    
    Private tableART_INKOOPEENHEDEN As ART_INKOOPEENHEDENDataTable
    
    Private tableART_INKOOPEENHEID As ART_INKOOPEENHEIDDataTable
    
    Private tableART_WEBWINKELS As ART_WEBWINKELSDataTable
    
    Private tableART_WEBWINKEL As ART_WEBWINKELDataTable
    
    Private tableART_VRIJERUBRIEKEN As ART_VRIJERUBRIEKENDataTable
    
    Private tableART_VRIJERUBRIEK As ART_VRIJERUBRIEKDataTable
    
    Private tableART_VOLGARTIKELEN As ART_VOLGARTIKELENDataTable
    
    Private tableART_VOLGARTIKEL As ART_VOLGARTIKELDataTable
    
    Private tableART_MAGAZIJNEN As ART_MAGAZIJNENDataTable
    
    Private tableART_MAGAZIJN As ART_MAGAZIJNDataTable
    
    Private relationKING_ARTIKELEN_ARTIKELEN As Global.System.Data.DataRelation
    
    Private relationARTIKELEN_ARTIKEL As Global.System.Data.DataRelation
    
    Private relationARTIKEL_ART_TAALOMSCHRIJVINGEN As Global.System.Data.DataRelation
    
    Private relationART_TAALOMSCHRIJVINGEN_ART_TAALOMSCHRIJVING As Global.System.Data.DataRelation
    
    Private relationARTIKEL_ART_EANCODES As Global.System.Data.DataRelation
    
    Private relationART_EANCODES_ART_EANCODE As Global.System.Data.DataRelation
    
    Private relationARTIKEL_ART_VERKOOPEENHEDEN As Global.System.Data.DataRelation
    
    Private relationART_VERKOOPEENHEDEN_ART_VERKOOPEENHEID As Global.System.Data.DataRelation
    
    Private relationARTIKEL_ART_INKOOPGEGEVENS As Global.System.Data.DataRelation
    
    Private relationART_INKOOPGEGEVENS_ART_INKOOPGEGEVEN As Global.System.Data.DataRelation
    
    Private relationART_INKOOPGEGEVEN_ART_INKOOPEENHEDEN As Global.System.Data.DataRelation
    
    Private relationART_INKOOPEENHEDEN_ART_INKOOPEENHEID As Global.System.Data.DataRelation
    
    Private relationARTIKEL_ART_WEBWINKELS As Global.System.Data.DataRelation
    
    Private relationART_WEBWINKELS_ART_WEBWINKEL As Global.System.Data.DataRelation
    
    Private relationARTIKEL_ART_VRIJERUBRIEKEN As Global.System.Data.DataRelation
    
    Private relationART_VRIJERUBRIEKEN_ART_VRIJERUBRIEK As Global.System.Data.DataRelation
    
    Private relationARTIKEL_ART_VOLGARTIKELEN As Global.System.Data.DataRelation
    
    Private relationART_VOLGARTIKELEN_ART_VOLGARTIKEL As Global.System.Data.DataRelation
    
    Private relationARTIKEL_ART_MAGAZIJNEN As Global.System.Data.DataRelation
    
    Private relationART_MAGAZIJNEN_ART_MAGAZIJN As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("KING_ARTIKELEN")) Is Nothing) Then
                MyBase.Tables.Add(New KING_ARTIKELENDataTable(ds.Tables("KING_ARTIKELEN")))
            End If
            If (Not (ds.Tables("ARTIKELEN")) Is Nothing) Then
                MyBase.Tables.Add(New ARTIKELENDataTable(ds.Tables("ARTIKELEN")))
            End If
            If (Not (ds.Tables("ARTIKEL")) Is Nothing) Then
                MyBase.Tables.Add(New ARTIKELDataTable(ds.Tables("ARTIKEL")))
            End If
            If (Not (ds.Tables("ART_TAALOMSCHRIJVINGEN")) Is Nothing) Then
                MyBase.Tables.Add(New ART_TAALOMSCHRIJVINGENDataTable(ds.Tables("ART_TAALOMSCHRIJVINGEN")))
            End If
            If (Not (ds.Tables("ART_TAALOMSCHRIJVING")) Is Nothing) Then
                MyBase.Tables.Add(New ART_TAALOMSCHRIJVINGDataTable(ds.Tables("ART_TAALOMSCHRIJVING")))
            End If
            If (Not (ds.Tables("ART_EANCODES")) Is Nothing) Then
                MyBase.Tables.Add(New ART_EANCODESDataTable(ds.Tables("ART_EANCODES")))
            End If
            If (Not (ds.Tables("ART_EANCODE")) Is Nothing) Then
                MyBase.Tables.Add(New ART_EANCODEDataTable(ds.Tables("ART_EANCODE")))
            End If
            If (Not (ds.Tables("ART_VERKOOPEENHEDEN")) Is Nothing) Then
                MyBase.Tables.Add(New ART_VERKOOPEENHEDENDataTable(ds.Tables("ART_VERKOOPEENHEDEN")))
            End If
            If (Not (ds.Tables("ART_VERKOOPEENHEID")) Is Nothing) Then
                MyBase.Tables.Add(New ART_VERKOOPEENHEIDDataTable(ds.Tables("ART_VERKOOPEENHEID")))
            End If
            If (Not (ds.Tables("ART_INKOOPGEGEVENS")) Is Nothing) Then
                MyBase.Tables.Add(New ART_INKOOPGEGEVENSDataTable(ds.Tables("ART_INKOOPGEGEVENS")))
            End If
            If (Not (ds.Tables("ART_INKOOPGEGEVEN")) Is Nothing) Then
                MyBase.Tables.Add(New ART_INKOOPGEGEVENDataTable(ds.Tables("ART_INKOOPGEGEVEN")))
            End If
            If (Not (ds.Tables("ART_INKOOPEENHEDEN")) Is Nothing) Then
                MyBase.Tables.Add(New ART_INKOOPEENHEDENDataTable(ds.Tables("ART_INKOOPEENHEDEN")))
            End If
            If (Not (ds.Tables("ART_INKOOPEENHEID")) Is Nothing) Then
                MyBase.Tables.Add(New ART_INKOOPEENHEIDDataTable(ds.Tables("ART_INKOOPEENHEID")))
            End If
            If (Not (ds.Tables("ART_WEBWINKELS")) Is Nothing) Then
                MyBase.Tables.Add(New ART_WEBWINKELSDataTable(ds.Tables("ART_WEBWINKELS")))
            End If
            If (Not (ds.Tables("ART_WEBWINKEL")) Is Nothing) Then
                MyBase.Tables.Add(New ART_WEBWINKELDataTable(ds.Tables("ART_WEBWINKEL")))
            End If
            If (Not (ds.Tables("ART_VRIJERUBRIEKEN")) Is Nothing) Then
                MyBase.Tables.Add(New ART_VRIJERUBRIEKENDataTable(ds.Tables("ART_VRIJERUBRIEKEN")))
            End If
            If (Not (ds.Tables("ART_VRIJERUBRIEK")) Is Nothing) Then
                MyBase.Tables.Add(New ART_VRIJERUBRIEKDataTable(ds.Tables("ART_VRIJERUBRIEK")))
            End If
            If (Not (ds.Tables("ART_VOLGARTIKELEN")) Is Nothing) Then
                MyBase.Tables.Add(New ART_VOLGARTIKELENDataTable(ds.Tables("ART_VOLGARTIKELEN")))
            End If
            If (Not (ds.Tables("ART_VOLGARTIKEL")) Is Nothing) Then
                MyBase.Tables.Add(New ART_VOLGARTIKELDataTable(ds.Tables("ART_VOLGARTIKEL")))
            End If
            If (Not (ds.Tables("ART_MAGAZIJNEN")) Is Nothing) Then
                MyBase.Tables.Add(New ART_MAGAZIJNENDataTable(ds.Tables("ART_MAGAZIJNEN")))
            End If
            If (Not (ds.Tables("ART_MAGAZIJN")) Is Nothing) Then
                MyBase.Tables.Add(New ART_MAGAZIJNDataTable(ds.Tables("ART_MAGAZIJN")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKING_ARTIKELEN = CType(MyBase.Tables("KING_ARTIKELEN"),KING_ARTIKELENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKING_ARTIKELEN) Is Nothing) Then
                Me.tableKING_ARTIKELEN.InitVars
            End If
        End If
        Me.tableARTIKELEN = CType(MyBase.Tables("ARTIKELEN"),ARTIKELENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARTIKELEN) Is Nothing) Then
                Me.tableARTIKELEN.InitVars
            End If
        End If
        Me.tableARTIKEL = CType(MyBase.Tables("ARTIKEL"),ARTIKELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARTIKEL) Is Nothing) Then
                Me.tableARTIKEL.InitVars
            End If
        End If
        Me.tableART_TAALOMSCHRIJVINGEN = CType(MyBase.Tables("ART_TAALOMSCHRIJVINGEN"),ART_TAALOMSCHRIJVINGENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_TAALOMSCHRIJVINGEN) Is Nothing) Then
                Me.tableART_TAALOMSCHRIJVINGEN.InitVars
            End If
        End If
        Me.tableART_TAALOMSCHRIJVING = CType(MyBase.Tables("ART_TAALOMSCHRIJVING"),ART_TAALOMSCHRIJVINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_TAALOMSCHRIJVING) Is Nothing) Then
                Me.tableART_TAALOMSCHRIJVING.InitVars
            End If
        End If
        Me.tableART_EANCODES = CType(MyBase.Tables("ART_EANCODES"),ART_EANCODESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_EANCODES) Is Nothing) Then
                Me.tableART_EANCODES.InitVars
            End If
        End If
        Me.tableART_EANCODE = CType(MyBase.Tables("ART_EANCODE"),ART_EANCODEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_EANCODE) Is Nothing) Then
                Me.tableART_EANCODE.InitVars
            End If
        End If
        Me.tableART_VERKOOPEENHEDEN = CType(MyBase.Tables("ART_VERKOOPEENHEDEN"),ART_VERKOOPEENHEDENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_VERKOOPEENHEDEN) Is Nothing) Then
                Me.tableART_VERKOOPEENHEDEN.InitVars
            End If
        End If
        Me.tableART_VERKOOPEENHEID = CType(MyBase.Tables("ART_VERKOOPEENHEID"),ART_VERKOOPEENHEIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_VERKOOPEENHEID) Is Nothing) Then
                Me.tableART_VERKOOPEENHEID.InitVars
            End If
        End If
        Me.tableART_INKOOPGEGEVENS = CType(MyBase.Tables("ART_INKOOPGEGEVENS"),ART_INKOOPGEGEVENSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_INKOOPGEGEVENS) Is Nothing) Then
                Me.tableART_INKOOPGEGEVENS.InitVars
            End If
        End If
        Me.tableART_INKOOPGEGEVEN = CType(MyBase.Tables("ART_INKOOPGEGEVEN"),ART_INKOOPGEGEVENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_INKOOPGEGEVEN) Is Nothing) Then
                Me.tableART_INKOOPGEGEVEN.InitVars
            End If
        End If
        Me.tableART_INKOOPEENHEDEN = CType(MyBase.Tables("ART_INKOOPEENHEDEN"),ART_INKOOPEENHEDENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_INKOOPEENHEDEN) Is Nothing) Then
                Me.tableART_INKOOPEENHEDEN.InitVars
            End If
        End If
        Me.tableART_INKOOPEENHEID = CType(MyBase.Tables("ART_INKOOPEENHEID"),ART_INKOOPEENHEIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_INKOOPEENHEID) Is Nothing) Then
                Me.tableART_INKOOPEENHEID.InitVars
            End If
        End If
        Me.tableART_WEBWINKELS = CType(MyBase.Tables("ART_WEBWINKELS"),ART_WEBWINKELSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_WEBWINKELS) Is Nothing) Then
                Me.tableART_WEBWINKELS.InitVars
            End If
        End If
        Me.tableART_WEBWINKEL = CType(MyBase.Tables("ART_WEBWINKEL"),ART_WEBWINKELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_WEBWINKEL) Is Nothing) Then
                Me.tableART_WEBWINKEL.InitVars
            End If
        End If
        Me.tableART_VRIJERUBRIEKEN = CType(MyBase.Tables("ART_VRIJERUBRIEKEN"),ART_VRIJERUBRIEKENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_VRIJERUBRIEKEN) Is Nothing) Then
                Me.tableART_VRIJERUBRIEKEN.InitVars
            End If
        End If
        Me.tableART_VRIJERUBRIEK = CType(MyBase.Tables("ART_VRIJERUBRIEK"),ART_VRIJERUBRIEKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_VRIJERUBRIEK) Is Nothing) Then
                Me.tableART_VRIJERUBRIEK.InitVars
            End If
        End If
        Me.tableART_VOLGARTIKELEN = CType(MyBase.Tables("ART_VOLGARTIKELEN"),ART_VOLGARTIKELENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_VOLGARTIKELEN) Is Nothing) Then
                Me.tableART_VOLGARTIKELEN.InitVars
            End If
        End If
        Me.tableART_VOLGARTIKEL = CType(MyBase.Tables("ART_VOLGARTIKEL"),ART_VOLGARTIKELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_VOLGARTIKEL) Is Nothing) Then
                Me.tableART_VOLGARTIKEL.InitVars
            End If
        End If
        Me.tableART_MAGAZIJNEN = CType(MyBase.Tables("ART_MAGAZIJNEN"),ART_MAGAZIJNENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_MAGAZIJNEN) Is Nothing) Then
                Me.tableART_MAGAZIJNEN.InitVars
            End If
        End If
        Me.tableART_MAGAZIJN = CType(MyBase.Tables("ART_MAGAZIJN"),ART_MAGAZIJNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_MAGAZIJN) Is Nothing) Then
                Me.tableART_MAGAZIJN.InitVars
            End If
        End If
        Me.relationKING_ARTIKELEN_ARTIKELEN = Me.Relations("KING_ARTIKELEN_ARTIKELEN")
        Me.relationARTIKELEN_ARTIKEL = Me.Relations("ARTIKELEN_ARTIKEL")
        Me.relationARTIKEL_ART_TAALOMSCHRIJVINGEN = Me.Relations("ARTIKEL_ART_TAALOMSCHRIJVINGEN")
        Me.relationART_TAALOMSCHRIJVINGEN_ART_TAALOMSCHRIJVING = Me.Relations("ART_TAALOMSCHRIJVINGEN_ART_TAALOMSCHRIJVING")
        Me.relationARTIKEL_ART_EANCODES = Me.Relations("ARTIKEL_ART_EANCODES")
        Me.relationART_EANCODES_ART_EANCODE = Me.Relations("ART_EANCODES_ART_EANCODE")
        Me.relationARTIKEL_ART_VERKOOPEENHEDEN = Me.Relations("ARTIKEL_ART_VERKOOPEENHEDEN")
        Me.relationART_VERKOOPEENHEDEN_ART_VERKOOPEENHEID = Me.Relations("ART_VERKOOPEENHEDEN_ART_VERKOOPEENHEID")
        Me.relationARTIKEL_ART_INKOOPGEGEVENS = Me.Relations("ARTIKEL_ART_INKOOPGEGEVENS")
        Me.relationART_INKOOPGEGEVENS_ART_INKOOPGEGEVEN = Me.Relations("ART_INKOOPGEGEVENS_ART_INKOOPGEGEVEN")
        Me.relationART_INKOOPGEGEVEN_ART_INKOOPEENHEDEN = Me.Relations("ART_INKOOPGEGEVEN_ART_INKOOPEENHEDEN")
        Me.relationART_INKOOPEENHEDEN_ART_INKOOPEENHEID = Me.Relations("ART_INKOOPEENHEDEN_ART_INKOOPEENHEID")
        Me.relationARTIKEL_ART_WEBWINKELS = Me.Relations("ARTIKEL_ART_WEBWINKELS")
        Me.relationART_WEBWINKELS_ART_WEBWINKEL = Me.Relations("ART_WEBWINKELS_ART_WEBWINKEL")
        Me.relationARTIKEL_ART_VRIJERUBRIEKEN = Me.Relations("ARTIKEL_ART_VRIJERUBRIEKEN")
        Me.relationART_VRIJERUBRIEKEN_ART_VRIJERUBRIEK = Me.Relations("ART_VRIJERUBRIEKEN_ART_VRIJERUBRIEK")
        Me.relationARTIKEL_ART_VOLGARTIKELEN = Me.Relations("ARTIKEL_ART_VOLGARTIKELEN")
        Me.relationART_VOLGARTIKELEN_ART_VOLGARTIKEL = Me.Relations("ART_VOLGARTIKELEN_ART_VOLGARTIKEL")
        Me.relationARTIKEL_ART_MAGAZIJNEN = Me.Relations("ARTIKEL_ART_MAGAZIJNEN")
        Me.relationART_MAGAZIJNEN_ART_MAGAZIJN = Me.Relations("ART_MAGAZIJNEN_ART_MAGAZIJN")
    End Sub
    
End Class
