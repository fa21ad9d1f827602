Partial Public Class KING_ARTIKELEN
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "KING_ARTIKELEN"
        Me.Prefix = ""
        Me.Locale = New Global.System.Globalization.CultureInfo("")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKING_ARTIKELEN = New KING_ARTIKELENDataTable()
        MyBase.Tables.Add(Me.tableKING_ARTIKELEN)
        Me.tableARTIKELEN = New ARTIKELENDataTable()
        MyBase.Tables.Add(Me.tableARTIKELEN)
        Me.tableARTIKEL = New ARTIKELDataTable()
        MyBase.Tables.Add(Me.tableARTIKEL)
        Me.tableART_TAALOMSCHRIJVINGEN = New ART_TAALOMSCHRIJVINGENDataTable()
        MyBase.Tables.Add(Me.tableART_TAALOMSCHRIJVINGEN)
        Me.tableART_TAALOMSCHRIJVING = New ART_TAALOMSCHRIJVINGDataTable()
        MyBase.Tables.Add(Me.tableART_TAALOMSCHRIJVING)
        Me.tableART_EANCODES = New ART_EANCODESDataTable()
        MyBase.Tables.Add(Me.tableART_EANCODES)
        Me.tableART_EANCODE = New ART_EANCODEDataTable()
        MyBase.Tables.Add(Me.tableART_EANCODE)
        Me.tableART_VERKOOPEENHEDEN = New ART_VERKOOPEENHEDENDataTable()
        MyBase.Tables.Add(Me.tableART_VERKOOPEENHEDEN)
        Me.tableART_VERKOOPEENHEID = New ART_VERKOOPEENHEIDDataTable()
        MyBase.Tables.Add(Me.tableART_VERKOOPEENHEID)
        Me.tableART_INKOOPGEGEVENS = New ART_INKOOPGEGEVENSDataTable()
        MyBase.Tables.Add(Me.tableART_INKOOPGEGEVENS)
        Me.tableART_INKOOPGEGEVEN = New ART_INKOOPGEGEVENDataTable()
        MyBase.Tables.Add(Me.tableART_INKOOPGEGEVEN)
        Me.tableART_INKOOPEENHEDEN = New ART_INKOOPEENHEDENDataTable()
        MyBase.Tables.Add(Me.tableART_INKOOPEENHEDEN)
        Me.tableART_INKOOPEENHEID = New ART_INKOOPEENHEIDDataTable()
        MyBase.Tables.Add(Me.tableART_INKOOPEENHEID)
        Me.tableART_WEBWINKELS = New ART_WEBWINKELSDataTable()
        MyBase.Tables.Add(Me.tableART_WEBWINKELS)
        Me.tableART_WEBWINKEL = New ART_WEBWINKELDataTable()
        MyBase.Tables.Add(Me.tableART_WEBWINKEL)
        Me.tableART_VRIJERUBRIEKEN = New ART_VRIJERUBRIEKENDataTable()
        MyBase.Tables.Add(Me.tableART_VRIJERUBRIEKEN)
        Me.tableART_VRIJERUBRIEK = New ART_VRIJERUBRIEKDataTable()
        MyBase.Tables.Add(Me.tableART_VRIJERUBRIEK)
        Me.tableART_VOLGARTIKELEN = New ART_VOLGARTIKELENDataTable()
        MyBase.Tables.Add(Me.tableART_VOLGARTIKELEN)
        Me.tableART_VOLGARTIKEL = New ART_VOLGARTIKELDataTable()
        MyBase.Tables.Add(Me.tableART_VOLGARTIKEL)
        Me.tableART_MAGAZIJNEN = New ART_MAGAZIJNENDataTable()
        MyBase.Tables.Add(Me.tableART_MAGAZIJNEN)
        Me.tableART_MAGAZIJN = New ART_MAGAZIJNDataTable()
        MyBase.Tables.Add(Me.tableART_MAGAZIJN)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("KING_ARTIKELEN_ARTIKELEN", New Global.System.Data.DataColumn() {Me.tableKING_ARTIKELEN.KING_ARTIKELEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableARTIKELEN.KING_ARTIKELEN_IdColumn})
        Me.tableARTIKELEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ARTIKELEN_ARTIKEL", New Global.System.Data.DataColumn() {Me.tableARTIKELEN.ARTIKELEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKELEN_IdColumn})
        Me.tableARTIKEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ARTIKEL_ART_TAALOMSCHRIJVINGEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_TAALOMSCHRIJVINGEN.ARTIKEL_IdColumn})
        Me.tableART_TAALOMSCHRIJVINGEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ART_TAALOMSCHRIJVINGEN_ART_TAALOMSCHRIJVING", New Global.System.Data.DataColumn() {Me.tableART_TAALOMSCHRIJVINGEN.ART_TAALOMSCHRIJVINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_TAALOMSCHRIJVING.ART_TAALOMSCHRIJVINGEN_IdColumn})
        Me.tableART_TAALOMSCHRIJVING.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ARTIKEL_ART_EANCODES", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_EANCODES.ARTIKEL_IdColumn})
        Me.tableART_EANCODES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ART_EANCODES_ART_EANCODE", New Global.System.Data.DataColumn() {Me.tableART_EANCODES.ART_EANCODES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_EANCODE.ART_EANCODES_IdColumn})
        Me.tableART_EANCODE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ARTIKEL_ART_VERKOOPEENHEDEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VERKOOPEENHEDEN.ARTIKEL_IdColumn})
        Me.tableART_VERKOOPEENHEDEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ART_VERKOOPEENHEDEN_ART_VERKOOPEENHEID", New Global.System.Data.DataColumn() {Me.tableART_VERKOOPEENHEDEN.ART_VERKOOPEENHEDEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VERKOOPEENHEID.ART_VERKOOPEENHEDEN_IdColumn})
        Me.tableART_VERKOOPEENHEID.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ARTIKEL_ART_INKOOPGEGEVENS", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_INKOOPGEGEVENS.ARTIKEL_IdColumn})
        Me.tableART_INKOOPGEGEVENS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ART_INKOOPGEGEVENS_ART_INKOOPGEGEVEN", New Global.System.Data.DataColumn() {Me.tableART_INKOOPGEGEVENS.ART_INKOOPGEGEVENS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_INKOOPGEGEVEN.ART_INKOOPGEGEVENS_IdColumn})
        Me.tableART_INKOOPGEGEVEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ART_INKOOPGEGEVEN_ART_INKOOPEENHEDEN", New Global.System.Data.DataColumn() {Me.tableART_INKOOPGEGEVEN.ART_INKOOPGEGEVEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_INKOOPEENHEDEN.ART_INKOOPGEGEVEN_IdColumn})
        Me.tableART_INKOOPEENHEDEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ART_INKOOPEENHEDEN_ART_INKOOPEENHEID", New Global.System.Data.DataColumn() {Me.tableART_INKOOPEENHEDEN.ART_INKOOPEENHEDEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_INKOOPEENHEID.ART_INKOOPEENHEDEN_IdColumn})
        Me.tableART_INKOOPEENHEID.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ARTIKEL_ART_WEBWINKELS", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_WEBWINKELS.ARTIKEL_IdColumn})
        Me.tableART_WEBWINKELS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ART_WEBWINKELS_ART_WEBWINKEL", New Global.System.Data.DataColumn() {Me.tableART_WEBWINKELS.ART_WEBWINKELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_WEBWINKEL.ART_WEBWINKELS_IdColumn})
        Me.tableART_WEBWINKEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ARTIKEL_ART_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VRIJERUBRIEKEN.ARTIKEL_IdColumn})
        Me.tableART_VRIJERUBRIEKEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ART_VRIJERUBRIEKEN_ART_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableART_VRIJERUBRIEKEN.ART_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VRIJERUBRIEK.ART_VRIJERUBRIEKEN_IdColumn})
        Me.tableART_VRIJERUBRIEK.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ARTIKEL_ART_VOLGARTIKELEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VOLGARTIKELEN.ARTIKEL_IdColumn})
        Me.tableART_VOLGARTIKELEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ART_VOLGARTIKELEN_ART_VOLGARTIKEL", New Global.System.Data.DataColumn() {Me.tableART_VOLGARTIKELEN.ART_VOLGARTIKELEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VOLGARTIKEL.ART_VOLGARTIKELEN_IdColumn})
        Me.tableART_VOLGARTIKEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ARTIKEL_ART_MAGAZIJNEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_MAGAZIJNEN.ARTIKEL_IdColumn})
        Me.tableART_MAGAZIJNEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ART_MAGAZIJNEN_ART_MAGAZIJN", New Global.System.Data.DataColumn() {Me.tableART_MAGAZIJNEN.ART_MAGAZIJNEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_MAGAZIJN.ART_MAGAZIJNEN_IdColumn})
        Me.tableART_MAGAZIJN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationKING_ARTIKELEN_ARTIKELEN = New Global.System.Data.DataRelation("KING_ARTIKELEN_ARTIKELEN", New Global.System.Data.DataColumn() {Me.tableKING_ARTIKELEN.KING_ARTIKELEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableARTIKELEN.KING_ARTIKELEN_IdColumn}, false)
        Me.relationKING_ARTIKELEN_ARTIKELEN.Nested = true
        Me.Relations.Add(Me.relationKING_ARTIKELEN_ARTIKELEN)
        Me.relationARTIKELEN_ARTIKEL = New Global.System.Data.DataRelation("ARTIKELEN_ARTIKEL", New Global.System.Data.DataColumn() {Me.tableARTIKELEN.ARTIKELEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKELEN_IdColumn}, false)
        Me.relationARTIKELEN_ARTIKEL.Nested = true
        Me.Relations.Add(Me.relationARTIKELEN_ARTIKEL)
        Me.relationARTIKEL_ART_TAALOMSCHRIJVINGEN = New Global.System.Data.DataRelation("ARTIKEL_ART_TAALOMSCHRIJVINGEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_TAALOMSCHRIJVINGEN.ARTIKEL_IdColumn}, false)
        Me.relationARTIKEL_ART_TAALOMSCHRIJVINGEN.Nested = true
        Me.Relations.Add(Me.relationARTIKEL_ART_TAALOMSCHRIJVINGEN)
        Me.relationART_TAALOMSCHRIJVINGEN_ART_TAALOMSCHRIJVING = New Global.System.Data.DataRelation("ART_TAALOMSCHRIJVINGEN_ART_TAALOMSCHRIJVING", New Global.System.Data.DataColumn() {Me.tableART_TAALOMSCHRIJVINGEN.ART_TAALOMSCHRIJVINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_TAALOMSCHRIJVING.ART_TAALOMSCHRIJVINGEN_IdColumn}, false)
        Me.relationART_TAALOMSCHRIJVINGEN_ART_TAALOMSCHRIJVING.Nested = true
        Me.Relations.Add(Me.relationART_TAALOMSCHRIJVINGEN_ART_TAALOMSCHRIJVING)
        Me.relationARTIKEL_ART_EANCODES = New Global.System.Data.DataRelation("ARTIKEL_ART_EANCODES", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_EANCODES.ARTIKEL_IdColumn}, false)
        Me.relationARTIKEL_ART_EANCODES.Nested = true
        Me.Relations.Add(Me.relationARTIKEL_ART_EANCODES)
        Me.relationART_EANCODES_ART_EANCODE = New Global.System.Data.DataRelation("ART_EANCODES_ART_EANCODE", New Global.System.Data.DataColumn() {Me.tableART_EANCODES.ART_EANCODES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_EANCODE.ART_EANCODES_IdColumn}, false)
        Me.relationART_EANCODES_ART_EANCODE.Nested = true
        Me.Relations.Add(Me.relationART_EANCODES_ART_EANCODE)
        Me.relationARTIKEL_ART_VERKOOPEENHEDEN = New Global.System.Data.DataRelation("ARTIKEL_ART_VERKOOPEENHEDEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VERKOOPEENHEDEN.ARTIKEL_IdColumn}, false)
        Me.relationARTIKEL_ART_VERKOOPEENHEDEN.Nested = true
        Me.Relations.Add(Me.relationARTIKEL_ART_VERKOOPEENHEDEN)
        Me.relationART_VERKOOPEENHEDEN_ART_VERKOOPEENHEID = New Global.System.Data.DataRelation("ART_VERKOOPEENHEDEN_ART_VERKOOPEENHEID", New Global.System.Data.DataColumn() {Me.tableART_VERKOOPEENHEDEN.ART_VERKOOPEENHEDEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VERKOOPEENHEID.ART_VERKOOPEENHEDEN_IdColumn}, false)
        Me.relationART_VERKOOPEENHEDEN_ART_VERKOOPEENHEID.Nested = true
        Me.Relations.Add(Me.relationART_VERKOOPEENHEDEN_ART_VERKOOPEENHEID)
        Me.relationARTIKEL_ART_INKOOPGEGEVENS = New Global.System.Data.DataRelation("ARTIKEL_ART_INKOOPGEGEVENS", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_INKOOPGEGEVENS.ARTIKEL_IdColumn}, false)
        Me.relationARTIKEL_ART_INKOOPGEGEVENS.Nested = true
        Me.Relations.Add(Me.relationARTIKEL_ART_INKOOPGEGEVENS)
        Me.relationART_INKOOPGEGEVENS_ART_INKOOPGEGEVEN = New Global.System.Data.DataRelation("ART_INKOOPGEGEVENS_ART_INKOOPGEGEVEN", New Global.System.Data.DataColumn() {Me.tableART_INKOOPGEGEVENS.ART_INKOOPGEGEVENS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_INKOOPGEGEVEN.ART_INKOOPGEGEVENS_IdColumn}, false)
        Me.relationART_INKOOPGEGEVENS_ART_INKOOPGEGEVEN.Nested = true
        Me.Relations.Add(Me.relationART_INKOOPGEGEVENS_ART_INKOOPGEGEVEN)
        Me.relationART_INKOOPGEGEVEN_ART_INKOOPEENHEDEN = New Global.System.Data.DataRelation("ART_INKOOPGEGEVEN_ART_INKOOPEENHEDEN", New Global.System.Data.DataColumn() {Me.tableART_INKOOPGEGEVEN.ART_INKOOPGEGEVEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_INKOOPEENHEDEN.ART_INKOOPGEGEVEN_IdColumn}, false)
        Me.relationART_INKOOPGEGEVEN_ART_INKOOPEENHEDEN.Nested = true
        Me.Relations.Add(Me.relationART_INKOOPGEGEVEN_ART_INKOOPEENHEDEN)
        Me.relationART_INKOOPEENHEDEN_ART_INKOOPEENHEID = New Global.System.Data.DataRelation("ART_INKOOPEENHEDEN_ART_INKOOPEENHEID", New Global.System.Data.DataColumn() {Me.tableART_INKOOPEENHEDEN.ART_INKOOPEENHEDEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_INKOOPEENHEID.ART_INKOOPEENHEDEN_IdColumn}, false)
        Me.relationART_INKOOPEENHEDEN_ART_INKOOPEENHEID.Nested = true
        Me.Relations.Add(Me.relationART_INKOOPEENHEDEN_ART_INKOOPEENHEID)
        Me.relationARTIKEL_ART_WEBWINKELS = New Global.System.Data.DataRelation("ARTIKEL_ART_WEBWINKELS", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_WEBWINKELS.ARTIKEL_IdColumn}, false)
        Me.relationARTIKEL_ART_WEBWINKELS.Nested = true
        Me.Relations.Add(Me.relationARTIKEL_ART_WEBWINKELS)
        Me.relationART_WEBWINKELS_ART_WEBWINKEL = New Global.System.Data.DataRelation("ART_WEBWINKELS_ART_WEBWINKEL", New Global.System.Data.DataColumn() {Me.tableART_WEBWINKELS.ART_WEBWINKELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_WEBWINKEL.ART_WEBWINKELS_IdColumn}, false)
        Me.relationART_WEBWINKELS_ART_WEBWINKEL.Nested = true
        Me.Relations.Add(Me.relationART_WEBWINKELS_ART_WEBWINKEL)
        Me.relationARTIKEL_ART_VRIJERUBRIEKEN = New Global.System.Data.DataRelation("ARTIKEL_ART_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VRIJERUBRIEKEN.ARTIKEL_IdColumn}, false)
        Me.relationARTIKEL_ART_VRIJERUBRIEKEN.Nested = true
        Me.Relations.Add(Me.relationARTIKEL_ART_VRIJERUBRIEKEN)
        Me.relationART_VRIJERUBRIEKEN_ART_VRIJERUBRIEK = New Global.System.Data.DataRelation("ART_VRIJERUBRIEKEN_ART_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableART_VRIJERUBRIEKEN.ART_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VRIJERUBRIEK.ART_VRIJERUBRIEKEN_IdColumn}, false)
        Me.relationART_VRIJERUBRIEKEN_ART_VRIJERUBRIEK.Nested = true
        Me.Relations.Add(Me.relationART_VRIJERUBRIEKEN_ART_VRIJERUBRIEK)
        Me.relationARTIKEL_ART_VOLGARTIKELEN = New Global.System.Data.DataRelation("ARTIKEL_ART_VOLGARTIKELEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VOLGARTIKELEN.ARTIKEL_IdColumn}, false)
        Me.relationARTIKEL_ART_VOLGARTIKELEN.Nested = true
        Me.Relations.Add(Me.relationARTIKEL_ART_VOLGARTIKELEN)
        Me.relationART_VOLGARTIKELEN_ART_VOLGARTIKEL = New Global.System.Data.DataRelation("ART_VOLGARTIKELEN_ART_VOLGARTIKEL", New Global.System.Data.DataColumn() {Me.tableART_VOLGARTIKELEN.ART_VOLGARTIKELEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_VOLGARTIKEL.ART_VOLGARTIKELEN_IdColumn}, false)
        Me.relationART_VOLGARTIKELEN_ART_VOLGARTIKEL.Nested = true
        Me.Relations.Add(Me.relationART_VOLGARTIKELEN_ART_VOLGARTIKEL)
        Me.relationARTIKEL_ART_MAGAZIJNEN = New Global.System.Data.DataRelation("ARTIKEL_ART_MAGAZIJNEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_MAGAZIJNEN.ARTIKEL_IdColumn}, false)
        Me.relationARTIKEL_ART_MAGAZIJNEN.Nested = true
        Me.Relations.Add(Me.relationARTIKEL_ART_MAGAZIJNEN)
        Me.relationART_MAGAZIJNEN_ART_MAGAZIJN = New Global.System.Data.DataRelation("ART_MAGAZIJNEN_ART_MAGAZIJN", New Global.System.Data.DataColumn() {Me.tableART_MAGAZIJNEN.ART_MAGAZIJNEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableART_MAGAZIJN.ART_MAGAZIJNEN_IdColumn}, false)
        Me.relationART_MAGAZIJNEN_ART_MAGAZIJN.Nested = true
        Me.Relations.Add(Me.relationART_MAGAZIJNEN_ART_MAGAZIJN)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeKING_ARTIKELEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeARTIKELEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeARTIKEL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeART_TAALOMSCHRIJVINGEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeART_TAALOMSCHRIJVING() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeART_EANCODES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeART_EANCODE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeART_VERKOOPEENHEDEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeART_VERKOOPEENHEID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeART_INKOOPGEGEVENS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeART_INKOOPGEGEVEN() As Boolean
        Return false
    End Function
    
End Class
