Option Strict Off
Option Explicit On

Partial Public Class KING_ARTIKELEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTIKELDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTIKELRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARTIKELRowChanging As ARTIKELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARTIKELRowChanged As ARTIKELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARTIKELRowDeleting As ARTIKELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARTIKELRowDeleted As ARTIKELRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddARTIKELRow(ByVal row As ARTIKELRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddARTIKELRow( _
                    ByVal ART_NUMMER As String,  _
                    ByVal ART_ZOEKCODE As String,  _
                    ByVal ART_OMSCHRIJVING As String,  _
                    ByVal ART_OPBRENGSTGROEP As String,  _
                    ByVal ART_AANTALDECIMALENAANTALLEN As Long,  _
                    ByVal ART_AANTALDECIMALENPRIJZEN As Long,  _
                    ByVal ART_EENHEID As String,  _
                    ByVal ART_DIMENSIE_LENGTE As Decimal,  _
                    ByVal ART_DIMENSIE_BREEDTE As Decimal,  _
                    ByVal ART_DIMENSIE_HOOGTE As Decimal,  _
                    ByVal ART_GEWICHTPEREENHEID As Decimal,  _
                    ByVal ART_GEWICHTPER As Decimal,  _
                    ByVal ART_GEWICHT As Decimal,  _
                    ByVal ART_VOLUMEPEREENHEID As Decimal,  _
                    ByVal ART_VOLUMEPER As Decimal,  _
                    ByVal ART_VOLUME As Decimal,  _
                    ByVal ART_CBS_GOEDERENCODE As String,  _
                    ByVal ART_CBS_MAATSTAF As Decimal,  _
                    ByVal ART_BTWCODEINKOOP As Long,  _
                    ByVal ART_BTWCODEVERKOOP As Long,  _
                    ByVal ART_PRIJZENAUTOMATISCHBEREKENEN As String,  _
                    ByVal ART_BEREKENPRIJS As String,  _
                    ByVal ART_MARGEBASIS As String,  _
                    ByVal ART_MARGEPERCENTAGE As Decimal,  _
                    ByVal ART_PRIJSPER As Decimal,  _
                    ByVal ART_KOSTPRIJS As Decimal,  _
                    ByVal ART_VERKOOPPRIJSINCLBTW As Decimal,  _
                    ByVal ART_VERKOOPPRIJSEXCLBTW As Decimal,  _
                    ByVal ART_KORTINGSPERCENTAGE As Decimal,  _
                    ByVal ART_KORTINGSBEDRAG As Decimal,  _
                    ByVal ART_STAFFELTABEL As String,  _
                    ByVal ART_ADVIESPRIJSINCLBTW As Decimal,  _
                    ByVal ART_ADVIESPRIJSEXCLBTW As Decimal,  _
                    ByVal ART_TEKSTWIJZIGENBIJORDERINVOER As String,  _
                    ByVal ART_VOORRAADEENHEID_EANCODE As String,  _
                    ByVal ART_OPMERKING As String,  _
                    ByVal ART_VOORRAADARTIKEL As String,  _
                    ByVal ART_GEBLOKKEERDVOORVERKOOP As String,  _
                    ByVal ART_GEBLOKKEERDVOORINKOOP As String,  _
                    ByVal ART_GEBLOKKEERDVOORMAGAZIJNONTVANGST As String,  _
                    ByVal ART_VERKOOPMUTATIEBIJHOUDEN As String,  _
                    ByVal ART_INKOOPMUTATIEBIJHOUDEN As String,  _
                    ByVal ART_MEENEMENINBESTELADVIEZEN As String,  _
                    ByVal ART_MEENEMENINPRODUCTIEADVIEZEN As String,  _
                    ByVal ART_KOSTPRIJSWIJZIGENBIJORDERINVOER As String,  _
                    ByVal ART_BESTELLENVIADIRECTEINKOOP As String,  _
                    ByVal ART_OMSCHRIJVINGVERKOOPORDEROVERNEMEN As String,  _
                    ByVal ART_BESTELLENVOORDIRECTELEVERING As String,  _
                    ByVal ART_WEBARTIKEL As String,  _
                    ByVal ART_WEBBESTELGROOTTE As Decimal,  _
                    ByVal ART_WEBLEVERTIJD As Long,  _
                    ByVal ART_WEBTONENVANAF As Date,  _
                    ByVal ART_WEBTONENTM As Date,  _
                    ByVal ART_AFBEELDINGKLEIN As String,  _
                    ByVal ART_AFBEELDINGGROOT As String,  _
                    ByVal ART_AFBEELDINGKLEIN_BESTANDSINHOUD As String,  _
                    ByVal ART_AFBEELDINGGROOT_BESTANDSINHOUD As String,  _
                    ByVal ART_PARTIJ_REGISTREREN As String,  _
                    ByVal ART_PARTIJ_AUTO_NUM As String,  _
                    ByVal ART_PARTIJ_AUTO_NUM_TEKST_VOOR As String,  _
                    ByVal ART_PARTIJ_AUTO_NUM_VOLGNR As Long,  _
                    ByVal ART_PARTIJ_AUTO_NUM_UITVULLEN As String,  _
                    ByVal ART_PARTIJ_AUTO_NUM_LENGTE As Long,  _
                    ByVal ART_PARTIJ_AUTO_NUM_TEKST_ACHTER As String,  _
                    ByVal ART_PARTIJ_VERPLICHT_BIJ_ORDERINVOER As String,  _
                    ByVal ART_PARTIJ_APARTE_KOSTPRIJS As String,  _
                    ByVal ART_PARTIJ_APARTE_KOSTPRIJS_DEFAULT As String,  _
                    ByVal ART_PARTIJ_APARTE_VERKOOPPRIJS As String,  _
                    ByVal ART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULT As String,  _
                    ByVal ART_PARTIJ_APARTE_TEKSTOPFACTUUR As String,  _
                    ByVal ART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULT As String,  _
                    ByVal ART_PARTIJ_CONTROLE_OUDERDOM As String,  _
                    ByVal ART_PARTIJ_CONTROLE_OUDERDOM_DEFAULT As String,  _
                    ByVal ART_SERIENR_REGISTREREN As String,  _
                    ByVal ART_SERIENR_AUTO_NUM As String,  _
                    ByVal ART_SERIENR_AUTO_NUM_TEKST_VOOR As String,  _
                    ByVal ART_SERIENR_AUTO_NUM_VOLGNR As Long,  _
                    ByVal ART_SERIENR_AUTO_NUM_UITVULLEN As String,  _
                    ByVal ART_SERIENR_AUTO_NUM_LENGTE As Long,  _
                    ByVal ART_SERIENR_AUTO_NUM_TEKST_ACHTER As String,  _
                    ByVal ART_SERIENR_REGISTRATIEMOMENT As String,  _
                    ByVal ART_SERIENR_TOEVOEGEN_BIJ_VERKOOP As String,  _
                    ByVal ART_SERIENR_ZOEKVENSTERBIJVERKOOP As String,  _
                    ByVal ART_SERIENR_VERPLICHT_VOOR_VRIJGEVEN_VERZAMELLIJST As String,  _
                    ByVal ART_SERIENR_GARANTIECODE_AUTOM As String,  _
                    ByVal ART_SERIENR_GARANTIECODE As Long,  _
                    ByVal ART_MUTATIEDATUM As Date,  _
                    ByVal parentARTIKELENRowByARTIKELEN_ARTIKEL As ARTIKELENRow) As ARTIKELRow
            Dim rowARTIKELRow As ARTIKELRow = CType(Me.NewRow,ARTIKELRow)
            Dim columnValuesArray() As Object = New Object() {ART_NUMMER, ART_ZOEKCODE, ART_OMSCHRIJVING, ART_OPBRENGSTGROEP, ART_AANTALDECIMALENAANTALLEN, ART_AANTALDECIMALENPRIJZEN, ART_EENHEID, ART_DIMENSIE_LENGTE, ART_DIMENSIE_BREEDTE, ART_DIMENSIE_HOOGTE, ART_GEWICHTPEREENHEID, ART_GEWICHTPER, ART_GEWICHT, ART_VOLUMEPEREENHEID, ART_VOLUMEPER, ART_VOLUME, ART_CBS_GOEDERENCODE, ART_CBS_MAATSTAF, ART_BTWCODEINKOOP, ART_BTWCODEVERKOOP, ART_PRIJZENAUTOMATISCHBEREKENEN, ART_BEREKENPRIJS, ART_MARGEBASIS, ART_MARGEPERCENTAGE, ART_PRIJSPER, ART_KOSTPRIJS, ART_VERKOOPPRIJSINCLBTW, ART_VERKOOPPRIJSEXCLBTW, ART_KORTINGSPERCENTAGE, ART_KORTINGSBEDRAG, ART_STAFFELTABEL, ART_ADVIESPRIJSINCLBTW, ART_ADVIESPRIJSEXCLBTW, ART_TEKSTWIJZIGENBIJORDERINVOER, ART_VOORRAADEENHEID_EANCODE, ART_OPMERKING, ART_VOORRAADARTIKEL, ART_GEBLOKKEERDVOORVERKOOP, ART_GEBLOKKEERDVOORINKOOP, ART_GEBLOKKEERDVOORMAGAZIJNONTVANGST, ART_VERKOOPMUTATIEBIJHOUDEN, ART_INKOOPMUTATIEBIJHOUDEN, ART_MEENEMENINBESTELADVIEZEN, ART_MEENEMENINPRODUCTIEADVIEZEN, ART_KOSTPRIJSWIJZIGENBIJORDERINVOER, ART_BESTELLENVIADIRECTEINKOOP, ART_OMSCHRIJVINGVERKOOPORDEROVERNEMEN, ART_BESTELLENVOORDIRECTELEVERING, ART_WEBARTIKEL, ART_WEBBESTELGROOTTE, ART_WEBLEVERTIJD, ART_WEBTONENVANAF, ART_WEBTONENTM, ART_AFBEELDINGKLEIN, ART_AFBEELDINGGROOT, ART_AFBEELDINGKLEIN_BESTANDSINHOUD, ART_AFBEELDINGGROOT_BESTANDSINHOUD, ART_PARTIJ_REGISTREREN, ART_PARTIJ_AUTO_NUM, ART_PARTIJ_AUTO_NUM_TEKST_VOOR, ART_PARTIJ_AUTO_NUM_VOLGNR, ART_PARTIJ_AUTO_NUM_UITVULLEN, ART_PARTIJ_AUTO_NUM_LENGTE, ART_PARTIJ_AUTO_NUM_TEKST_ACHTER, ART_PARTIJ_VERPLICHT_BIJ_ORDERINVOER, ART_PARTIJ_APARTE_KOSTPRIJS, ART_PARTIJ_APARTE_KOSTPRIJS_DEFAULT, ART_PARTIJ_APARTE_VERKOOPPRIJS, ART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULT, ART_PARTIJ_APARTE_TEKSTOPFACTUUR, ART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULT, ART_PARTIJ_CONTROLE_OUDERDOM, ART_PARTIJ_CONTROLE_OUDERDOM_DEFAULT, ART_SERIENR_REGISTREREN, ART_SERIENR_AUTO_NUM, ART_SERIENR_AUTO_NUM_TEKST_VOOR, ART_SERIENR_AUTO_NUM_VOLGNR, ART_SERIENR_AUTO_NUM_UITVULLEN, ART_SERIENR_AUTO_NUM_LENGTE, ART_SERIENR_AUTO_NUM_TEKST_ACHTER, ART_SERIENR_REGISTRATIEMOMENT, ART_SERIENR_TOEVOEGEN_BIJ_VERKOOP, ART_SERIENR_ZOEKVENSTERBIJVERKOOP, ART_SERIENR_VERPLICHT_VOOR_VRIJGEVEN_VERZAMELLIJST, ART_SERIENR_GARANTIECODE_AUTOM, ART_SERIENR_GARANTIECODE, ART_MUTATIEDATUM, Nothing, Nothing}
            If (Not (parentARTIKELENRowByARTIKELEN_ARTIKEL) Is Nothing) Then
                columnValuesArray(88) = parentARTIKELENRowByARTIKELEN_ARTIKEL(0)
            End If
            rowARTIKELRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowARTIKELRow)
            Return rowARTIKELRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARTIKELDataTable = CType(MyBase.Clone,ARTIKELDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARTIKELDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnART_NUMMER = MyBase.Columns("ART_NUMMER")
            Me.columnART_ZOEKCODE = MyBase.Columns("ART_ZOEKCODE")
            Me.columnART_OMSCHRIJVING = MyBase.Columns("ART_OMSCHRIJVING")
            Me.columnART_OPBRENGSTGROEP = MyBase.Columns("ART_OPBRENGSTGROEP")
            Me.columnART_AANTALDECIMALENAANTALLEN = MyBase.Columns("ART_AANTALDECIMALENAANTALLEN")
            Me.columnART_AANTALDECIMALENPRIJZEN = MyBase.Columns("ART_AANTALDECIMALENPRIJZEN")
            Me.columnART_EENHEID = MyBase.Columns("ART_EENHEID")
            Me.columnART_DIMENSIE_LENGTE = MyBase.Columns("ART_DIMENSIE_LENGTE")
            Me.columnART_DIMENSIE_BREEDTE = MyBase.Columns("ART_DIMENSIE_BREEDTE")
            Me.columnART_DIMENSIE_HOOGTE = MyBase.Columns("ART_DIMENSIE_HOOGTE")
            Me.columnART_GEWICHTPEREENHEID = MyBase.Columns("ART_GEWICHTPEREENHEID")
            Me.columnART_GEWICHTPER = MyBase.Columns("ART_GEWICHTPER")
            Me.columnART_GEWICHT = MyBase.Columns("ART_GEWICHT")
            Me.columnART_VOLUMEPEREENHEID = MyBase.Columns("ART_VOLUMEPEREENHEID")
            Me.columnART_VOLUMEPER = MyBase.Columns("ART_VOLUMEPER")
            Me.columnART_VOLUME = MyBase.Columns("ART_VOLUME")
            Me.columnART_CBS_GOEDERENCODE = MyBase.Columns("ART_CBS_GOEDERENCODE")
            Me.columnART_CBS_MAATSTAF = MyBase.Columns("ART_CBS_MAATSTAF")
            Me.columnART_BTWCODEINKOOP = MyBase.Columns("ART_BTWCODEINKOOP")
            Me.columnART_BTWCODEVERKOOP = MyBase.Columns("ART_BTWCODEVERKOOP")
            Me.columnART_PRIJZENAUTOMATISCHBEREKENEN = MyBase.Columns("ART_PRIJZENAUTOMATISCHBEREKENEN")
            Me.columnART_BEREKENPRIJS = MyBase.Columns("ART_BEREKENPRIJS")
            Me.columnART_MARGEBASIS = MyBase.Columns("ART_MARGEBASIS")
            Me.columnART_MARGEPERCENTAGE = MyBase.Columns("ART_MARGEPERCENTAGE")
            Me.columnART_PRIJSPER = MyBase.Columns("ART_PRIJSPER")
            Me.columnART_KOSTPRIJS = MyBase.Columns("ART_KOSTPRIJS")
            Me.columnART_VERKOOPPRIJSINCLBTW = MyBase.Columns("ART_VERKOOPPRIJSINCLBTW")
            Me.columnART_VERKOOPPRIJSEXCLBTW = MyBase.Columns("ART_VERKOOPPRIJSEXCLBTW")
            Me.columnART_KORTINGSPERCENTAGE = MyBase.Columns("ART_KORTINGSPERCENTAGE")
            Me.columnART_KORTINGSBEDRAG = MyBase.Columns("ART_KORTINGSBEDRAG")
            Me.columnART_STAFFELTABEL = MyBase.Columns("ART_STAFFELTABEL")
            Me.columnART_ADVIESPRIJSINCLBTW = MyBase.Columns("ART_ADVIESPRIJSINCLBTW")
            Me.columnART_ADVIESPRIJSEXCLBTW = MyBase.Columns("ART_ADVIESPRIJSEXCLBTW")
            Me.columnART_TEKSTWIJZIGENBIJORDERINVOER = MyBase.Columns("ART_TEKSTWIJZIGENBIJORDERINVOER")
            Me.columnART_VOORRAADEENHEID_EANCODE = MyBase.Columns("ART_VOORRAADEENHEID_EANCODE")
            Me.columnART_OPMERKING = MyBase.Columns("ART_OPMERKING")
            Me.columnART_VOORRAADARTIKEL = MyBase.Columns("ART_VOORRAADARTIKEL")
            Me.columnART_GEBLOKKEERDVOORVERKOOP = MyBase.Columns("ART_GEBLOKKEERDVOORVERKOOP")
            Me.columnART_GEBLOKKEERDVOORINKOOP = MyBase.Columns("ART_GEBLOKKEERDVOORINKOOP")
            Me.columnART_GEBLOKKEERDVOORMAGAZIJNONTVANGST = MyBase.Columns("ART_GEBLOKKEERDVOORMAGAZIJNONTVANGST")
            Me.columnART_VERKOOPMUTATIEBIJHOUDEN = MyBase.Columns("ART_VERKOOPMUTATIEBIJHOUDEN")
            Me.columnART_INKOOPMUTATIEBIJHOUDEN = MyBase.Columns("ART_INKOOPMUTATIEBIJHOUDEN")
            Me.columnART_MEENEMENINBESTELADVIEZEN = MyBase.Columns("ART_MEENEMENINBESTELADVIEZEN")
            Me.columnART_MEENEMENINPRODUCTIEADVIEZEN = MyBase.Columns("ART_MEENEMENINPRODUCTIEADVIEZEN")
            Me.columnART_KOSTPRIJSWIJZIGENBIJORDERINVOER = MyBase.Columns("ART_KOSTPRIJSWIJZIGENBIJORDERINVOER")
            Me.columnART_BESTELLENVIADIRECTEINKOOP = MyBase.Columns("ART_BESTELLENVIADIRECTEINKOOP")
            Me.columnART_OMSCHRIJVINGVERKOOPORDEROVERNEMEN = MyBase.Columns("ART_OMSCHRIJVINGVERKOOPORDEROVERNEMEN")
            Me.columnART_BESTELLENVOORDIRECTELEVERING = MyBase.Columns("ART_BESTELLENVOORDIRECTELEVERING")
            Me.columnART_WEBARTIKEL = MyBase.Columns("ART_WEBARTIKEL")
            Me.columnART_WEBBESTELGROOTTE = MyBase.Columns("ART_WEBBESTELGROOTTE")
            Me.columnART_WEBLEVERTIJD = MyBase.Columns("ART_WEBLEVERTIJD")
            Me.columnART_WEBTONENVANAF = MyBase.Columns("ART_WEBTONENVANAF")
            Me.columnART_WEBTONENTM = MyBase.Columns("ART_WEBTONENTM")
            Me.columnART_AFBEELDINGKLEIN = MyBase.Columns("ART_AFBEELDINGKLEIN")
            Me.columnART_AFBEELDINGGROOT = MyBase.Columns("ART_AFBEELDINGGROOT")
            Me.columnART_AFBEELDINGKLEIN_BESTANDSINHOUD = MyBase.Columns("ART_AFBEELDINGKLEIN_BESTANDSINHOUD")
            Me.columnART_AFBEELDINGGROOT_BESTANDSINHOUD = MyBase.Columns("ART_AFBEELDINGGROOT_BESTANDSINHOUD")
            Me.columnART_PARTIJ_REGISTREREN = MyBase.Columns("ART_PARTIJ_REGISTREREN")
            Me.columnART_PARTIJ_AUTO_NUM = MyBase.Columns("ART_PARTIJ_AUTO_NUM")
            Me.columnART_PARTIJ_AUTO_NUM_TEKST_VOOR = MyBase.Columns("ART_PARTIJ_AUTO_NUM_TEKST_VOOR")
            Me.columnART_PARTIJ_AUTO_NUM_VOLGNR = MyBase.Columns("ART_PARTIJ_AUTO_NUM_VOLGNR")
            Me.columnART_PARTIJ_AUTO_NUM_UITVULLEN = MyBase.Columns("ART_PARTIJ_AUTO_NUM_UITVULLEN")
            Me.columnART_PARTIJ_AUTO_NUM_LENGTE = MyBase.Columns("ART_PARTIJ_AUTO_NUM_LENGTE")
            Me.columnART_PARTIJ_AUTO_NUM_TEKST_ACHTER = MyBase.Columns("ART_PARTIJ_AUTO_NUM_TEKST_ACHTER")
            Me.columnART_PARTIJ_VERPLICHT_BIJ_ORDERINVOER = MyBase.Columns("ART_PARTIJ_VERPLICHT_BIJ_ORDERINVOER")
            Me.columnART_PARTIJ_APARTE_KOSTPRIJS = MyBase.Columns("ART_PARTIJ_APARTE_KOSTPRIJS")
            Me.columnART_PARTIJ_APARTE_KOSTPRIJS_DEFAULT = MyBase.Columns("ART_PARTIJ_APARTE_KOSTPRIJS_DEFAULT")
            Me.columnART_PARTIJ_APARTE_VERKOOPPRIJS = MyBase.Columns("ART_PARTIJ_APARTE_VERKOOPPRIJS")
            Me.columnART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULT = MyBase.Columns("ART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULT")
            Me.columnART_PARTIJ_APARTE_TEKSTOPFACTUUR = MyBase.Columns("ART_PARTIJ_APARTE_TEKSTOPFACTUUR")
            Me.columnART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULT = MyBase.Columns("ART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULT")
            Me.columnART_PARTIJ_CONTROLE_OUDERDOM = MyBase.Columns("ART_PARTIJ_CONTROLE_OUDERDOM")
            Me.columnART_PARTIJ_CONTROLE_OUDERDOM_DEFAULT = MyBase.Columns("ART_PARTIJ_CONTROLE_OUDERDOM_DEFAULT")
            Me.columnART_SERIENR_REGISTREREN = MyBase.Columns("ART_SERIENR_REGISTREREN")
            Me.columnART_SERIENR_AUTO_NUM = MyBase.Columns("ART_SERIENR_AUTO_NUM")
            Me.columnART_SERIENR_AUTO_NUM_TEKST_VOOR = MyBase.Columns("ART_SERIENR_AUTO_NUM_TEKST_VOOR")
            Me.columnART_SERIENR_AUTO_NUM_VOLGNR = MyBase.Columns("ART_SERIENR_AUTO_NUM_VOLGNR")
            Me.columnART_SERIENR_AUTO_NUM_UITVULLEN = MyBase.Columns("ART_SERIENR_AUTO_NUM_UITVULLEN")
            Me.columnART_SERIENR_AUTO_NUM_LENGTE = MyBase.Columns("ART_SERIENR_AUTO_NUM_LENGTE")
            Me.columnART_SERIENR_AUTO_NUM_TEKST_ACHTER = MyBase.Columns("ART_SERIENR_AUTO_NUM_TEKST_ACHTER")
            Me.columnART_SERIENR_REGISTRATIEMOMENT = MyBase.Columns("ART_SERIENR_REGISTRATIEMOMENT")
            Me.columnART_SERIENR_TOEVOEGEN_BIJ_VERKOOP = MyBase.Columns("ART_SERIENR_TOEVOEGEN_BIJ_VERKOOP")
            Me.columnART_SERIENR_ZOEKVENSTERBIJVERKOOP = MyBase.Columns("ART_SERIENR_ZOEKVENSTERBIJVERKOOP")
            Me.columnART_SERIENR_VERPLICHT_VOOR_VRIJGEVEN_VERZAMELLIJST = MyBase.Columns("ART_SERIENR_VERPLICHT_VOOR_VRIJGEVEN_VERZAMELLIJST")
            Me.columnART_SERIENR_GARANTIECODE_AUTOM = MyBase.Columns("ART_SERIENR_GARANTIECODE_AUTOM")
            Me.columnART_SERIENR_GARANTIECODE = MyBase.Columns("ART_SERIENR_GARANTIECODE")
            Me.columnART_MUTATIEDATUM = MyBase.Columns("ART_MUTATIEDATUM")
            Me.columnARTIKEL_Id = MyBase.Columns("ARTIKEL_Id")
            Me.columnARTIKELEN_Id = MyBase.Columns("ARTIKELEN_Id")
        End Sub
        
    End Class
    
End Class
