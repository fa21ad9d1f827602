Option Strict Off
Option Explicit On

Partial Public Class KING_ARTIKELEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTIKELDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTIKELRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnART_NUMMER = New Global.System.Data.DataColumn("ART_NUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_NUMMER)
            Me.columnART_ZOEKCODE = New Global.System.Data.DataColumn("ART_ZOEKCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_ZOEKCODE)
            Me.columnART_OMSCHRIJVING = New Global.System.Data.DataColumn("ART_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_OMSCHRIJVING)
            Me.columnART_OPBRENGSTGROEP = New Global.System.Data.DataColumn("ART_OPBRENGSTGROEP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_OPBRENGSTGROEP)
            Me.columnART_AANTALDECIMALENAANTALLEN = New Global.System.Data.DataColumn("ART_AANTALDECIMALENAANTALLEN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_AANTALDECIMALENAANTALLEN)
            Me.columnART_AANTALDECIMALENPRIJZEN = New Global.System.Data.DataColumn("ART_AANTALDECIMALENPRIJZEN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_AANTALDECIMALENPRIJZEN)
            Me.columnART_EENHEID = New Global.System.Data.DataColumn("ART_EENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_EENHEID)
            Me.columnART_DIMENSIE_LENGTE = New Global.System.Data.DataColumn("ART_DIMENSIE_LENGTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_DIMENSIE_LENGTE)
            Me.columnART_DIMENSIE_BREEDTE = New Global.System.Data.DataColumn("ART_DIMENSIE_BREEDTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_DIMENSIE_BREEDTE)
            Me.columnART_DIMENSIE_HOOGTE = New Global.System.Data.DataColumn("ART_DIMENSIE_HOOGTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_DIMENSIE_HOOGTE)
            Me.columnART_GEWICHTPEREENHEID = New Global.System.Data.DataColumn("ART_GEWICHTPEREENHEID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_GEWICHTPEREENHEID)
            Me.columnART_GEWICHTPER = New Global.System.Data.DataColumn("ART_GEWICHTPER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_GEWICHTPER)
            Me.columnART_GEWICHT = New Global.System.Data.DataColumn("ART_GEWICHT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_GEWICHT)
            Me.columnART_VOLUMEPEREENHEID = New Global.System.Data.DataColumn("ART_VOLUMEPEREENHEID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VOLUMEPEREENHEID)
            Me.columnART_VOLUMEPER = New Global.System.Data.DataColumn("ART_VOLUMEPER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VOLUMEPER)
            Me.columnART_VOLUME = New Global.System.Data.DataColumn("ART_VOLUME", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VOLUME)
            Me.columnART_CBS_GOEDERENCODE = New Global.System.Data.DataColumn("ART_CBS_GOEDERENCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_CBS_GOEDERENCODE)
            Me.columnART_CBS_MAATSTAF = New Global.System.Data.DataColumn("ART_CBS_MAATSTAF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_CBS_MAATSTAF)
            Me.columnART_BTWCODEINKOOP = New Global.System.Data.DataColumn("ART_BTWCODEINKOOP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_BTWCODEINKOOP)
            Me.columnART_BTWCODEVERKOOP = New Global.System.Data.DataColumn("ART_BTWCODEVERKOOP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_BTWCODEVERKOOP)
            Me.columnART_PRIJZENAUTOMATISCHBEREKENEN = New Global.System.Data.DataColumn("ART_PRIJZENAUTOMATISCHBEREKENEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PRIJZENAUTOMATISCHBEREKENEN)
            Me.columnART_BEREKENPRIJS = New Global.System.Data.DataColumn("ART_BEREKENPRIJS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_BEREKENPRIJS)
            Me.columnART_MARGEBASIS = New Global.System.Data.DataColumn("ART_MARGEBASIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_MARGEBASIS)
            Me.columnART_MARGEPERCENTAGE = New Global.System.Data.DataColumn("ART_MARGEPERCENTAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_MARGEPERCENTAGE)
            Me.columnART_PRIJSPER = New Global.System.Data.DataColumn("ART_PRIJSPER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PRIJSPER)
            Me.columnART_KOSTPRIJS = New Global.System.Data.DataColumn("ART_KOSTPRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_KOSTPRIJS)
            Me.columnART_VERKOOPPRIJSINCLBTW = New Global.System.Data.DataColumn("ART_VERKOOPPRIJSINCLBTW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPPRIJSINCLBTW)
            Me.columnART_VERKOOPPRIJSEXCLBTW = New Global.System.Data.DataColumn("ART_VERKOOPPRIJSEXCLBTW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPPRIJSEXCLBTW)
            Me.columnART_KORTINGSPERCENTAGE = New Global.System.Data.DataColumn("ART_KORTINGSPERCENTAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_KORTINGSPERCENTAGE)
            Me.columnART_KORTINGSBEDRAG = New Global.System.Data.DataColumn("ART_KORTINGSBEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_KORTINGSBEDRAG)
            Me.columnART_STAFFELTABEL = New Global.System.Data.DataColumn("ART_STAFFELTABEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_STAFFELTABEL)
            Me.columnART_ADVIESPRIJSINCLBTW = New Global.System.Data.DataColumn("ART_ADVIESPRIJSINCLBTW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_ADVIESPRIJSINCLBTW)
            Me.columnART_ADVIESPRIJSEXCLBTW = New Global.System.Data.DataColumn("ART_ADVIESPRIJSEXCLBTW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_ADVIESPRIJSEXCLBTW)
            Me.columnART_TEKSTWIJZIGENBIJORDERINVOER = New Global.System.Data.DataColumn("ART_TEKSTWIJZIGENBIJORDERINVOER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_TEKSTWIJZIGENBIJORDERINVOER)
            Me.columnART_VOORRAADEENHEID_EANCODE = New Global.System.Data.DataColumn("ART_VOORRAADEENHEID_EANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VOORRAADEENHEID_EANCODE)
            Me.columnART_OPMERKING = New Global.System.Data.DataColumn("ART_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_OPMERKING)
            Me.columnART_VOORRAADARTIKEL = New Global.System.Data.DataColumn("ART_VOORRAADARTIKEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VOORRAADARTIKEL)
            Me.columnART_GEBLOKKEERDVOORVERKOOP = New Global.System.Data.DataColumn("ART_GEBLOKKEERDVOORVERKOOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_GEBLOKKEERDVOORVERKOOP)
            Me.columnART_GEBLOKKEERDVOORINKOOP = New Global.System.Data.DataColumn("ART_GEBLOKKEERDVOORINKOOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_GEBLOKKEERDVOORINKOOP)
            Me.columnART_GEBLOKKEERDVOORMAGAZIJNONTVANGST = New Global.System.Data.DataColumn("ART_GEBLOKKEERDVOORMAGAZIJNONTVANGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_GEBLOKKEERDVOORMAGAZIJNONTVANGST)
            Me.columnART_VERKOOPMUTATIEBIJHOUDEN = New Global.System.Data.DataColumn("ART_VERKOOPMUTATIEBIJHOUDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPMUTATIEBIJHOUDEN)
            Me.columnART_INKOOPMUTATIEBIJHOUDEN = New Global.System.Data.DataColumn("ART_INKOOPMUTATIEBIJHOUDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPMUTATIEBIJHOUDEN)
            Me.columnART_MEENEMENINBESTELADVIEZEN = New Global.System.Data.DataColumn("ART_MEENEMENINBESTELADVIEZEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_MEENEMENINBESTELADVIEZEN)
            Me.columnART_MEENEMENINPRODUCTIEADVIEZEN = New Global.System.Data.DataColumn("ART_MEENEMENINPRODUCTIEADVIEZEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_MEENEMENINPRODUCTIEADVIEZEN)
            Me.columnART_KOSTPRIJSWIJZIGENBIJORDERINVOER = New Global.System.Data.DataColumn("ART_KOSTPRIJSWIJZIGENBIJORDERINVOER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_KOSTPRIJSWIJZIGENBIJORDERINVOER)
            Me.columnART_BESTELLENVIADIRECTEINKOOP = New Global.System.Data.DataColumn("ART_BESTELLENVIADIRECTEINKOOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_BESTELLENVIADIRECTEINKOOP)
            Me.columnART_OMSCHRIJVINGVERKOOPORDEROVERNEMEN = New Global.System.Data.DataColumn("ART_OMSCHRIJVINGVERKOOPORDEROVERNEMEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_OMSCHRIJVINGVERKOOPORDEROVERNEMEN)
            Me.columnART_BESTELLENVOORDIRECTELEVERING = New Global.System.Data.DataColumn("ART_BESTELLENVOORDIRECTELEVERING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_BESTELLENVOORDIRECTELEVERING)
            Me.columnART_WEBARTIKEL = New Global.System.Data.DataColumn("ART_WEBARTIKEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_WEBARTIKEL)
            Me.columnART_WEBBESTELGROOTTE = New Global.System.Data.DataColumn("ART_WEBBESTELGROOTTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_WEBBESTELGROOTTE)
            Me.columnART_WEBLEVERTIJD = New Global.System.Data.DataColumn("ART_WEBLEVERTIJD", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_WEBLEVERTIJD)
            Me.columnART_WEBTONENVANAF = New Global.System.Data.DataColumn("ART_WEBTONENVANAF", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_WEBTONENVANAF)
            Me.columnART_WEBTONENTM = New Global.System.Data.DataColumn("ART_WEBTONENTM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_WEBTONENTM)
            Me.columnART_AFBEELDINGKLEIN = New Global.System.Data.DataColumn("ART_AFBEELDINGKLEIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_AFBEELDINGKLEIN)
            Me.columnART_AFBEELDINGGROOT = New Global.System.Data.DataColumn("ART_AFBEELDINGGROOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_AFBEELDINGGROOT)
            Me.columnART_AFBEELDINGKLEIN_BESTANDSINHOUD = New Global.System.Data.DataColumn("ART_AFBEELDINGKLEIN_BESTANDSINHOUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_AFBEELDINGKLEIN_BESTANDSINHOUD)
            Me.columnART_AFBEELDINGGROOT_BESTANDSINHOUD = New Global.System.Data.DataColumn("ART_AFBEELDINGGROOT_BESTANDSINHOUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_AFBEELDINGGROOT_BESTANDSINHOUD)
            Me.columnART_PARTIJ_REGISTREREN = New Global.System.Data.DataColumn("ART_PARTIJ_REGISTREREN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_REGISTREREN)
            Me.columnART_PARTIJ_AUTO_NUM = New Global.System.Data.DataColumn("ART_PARTIJ_AUTO_NUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_AUTO_NUM)
            Me.columnART_PARTIJ_AUTO_NUM_TEKST_VOOR = New Global.System.Data.DataColumn("ART_PARTIJ_AUTO_NUM_TEKST_VOOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_AUTO_NUM_TEKST_VOOR)
            Me.columnART_PARTIJ_AUTO_NUM_VOLGNR = New Global.System.Data.DataColumn("ART_PARTIJ_AUTO_NUM_VOLGNR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_AUTO_NUM_VOLGNR)
            Me.columnART_PARTIJ_AUTO_NUM_UITVULLEN = New Global.System.Data.DataColumn("ART_PARTIJ_AUTO_NUM_UITVULLEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_AUTO_NUM_UITVULLEN)
            Me.columnART_PARTIJ_AUTO_NUM_LENGTE = New Global.System.Data.DataColumn("ART_PARTIJ_AUTO_NUM_LENGTE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_AUTO_NUM_LENGTE)
            Me.columnART_PARTIJ_AUTO_NUM_TEKST_ACHTER = New Global.System.Data.DataColumn("ART_PARTIJ_AUTO_NUM_TEKST_ACHTER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_AUTO_NUM_TEKST_ACHTER)
            Me.columnART_PARTIJ_VERPLICHT_BIJ_ORDERINVOER = New Global.System.Data.DataColumn("ART_PARTIJ_VERPLICHT_BIJ_ORDERINVOER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_VERPLICHT_BIJ_ORDERINVOER)
            Me.columnART_PARTIJ_APARTE_KOSTPRIJS = New Global.System.Data.DataColumn("ART_PARTIJ_APARTE_KOSTPRIJS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_APARTE_KOSTPRIJS)
            Me.columnART_PARTIJ_APARTE_KOSTPRIJS_DEFAULT = New Global.System.Data.DataColumn("ART_PARTIJ_APARTE_KOSTPRIJS_DEFAULT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_APARTE_KOSTPRIJS_DEFAULT)
            Me.columnART_PARTIJ_APARTE_VERKOOPPRIJS = New Global.System.Data.DataColumn("ART_PARTIJ_APARTE_VERKOOPPRIJS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_APARTE_VERKOOPPRIJS)
            Me.columnART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULT = New Global.System.Data.DataColumn("ART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULT)
            Me.columnART_PARTIJ_APARTE_TEKSTOPFACTUUR = New Global.System.Data.DataColumn("ART_PARTIJ_APARTE_TEKSTOPFACTUUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_APARTE_TEKSTOPFACTUUR)
            Me.columnART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULT = New Global.System.Data.DataColumn("ART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULT)
            Me.columnART_PARTIJ_CONTROLE_OUDERDOM = New Global.System.Data.DataColumn("ART_PARTIJ_CONTROLE_OUDERDOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_CONTROLE_OUDERDOM)
            Me.columnART_PARTIJ_CONTROLE_OUDERDOM_DEFAULT = New Global.System.Data.DataColumn("ART_PARTIJ_CONTROLE_OUDERDOM_DEFAULT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PARTIJ_CONTROLE_OUDERDOM_DEFAULT)
            Me.columnART_SERIENR_REGISTREREN = New Global.System.Data.DataColumn("ART_SERIENR_REGISTREREN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_REGISTREREN)
            Me.columnART_SERIENR_AUTO_NUM = New Global.System.Data.DataColumn("ART_SERIENR_AUTO_NUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_AUTO_NUM)
            Me.columnART_SERIENR_AUTO_NUM_TEKST_VOOR = New Global.System.Data.DataColumn("ART_SERIENR_AUTO_NUM_TEKST_VOOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_AUTO_NUM_TEKST_VOOR)
            Me.columnART_SERIENR_AUTO_NUM_VOLGNR = New Global.System.Data.DataColumn("ART_SERIENR_AUTO_NUM_VOLGNR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_AUTO_NUM_VOLGNR)
            Me.columnART_SERIENR_AUTO_NUM_UITVULLEN = New Global.System.Data.DataColumn("ART_SERIENR_AUTO_NUM_UITVULLEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_AUTO_NUM_UITVULLEN)
            Me.columnART_SERIENR_AUTO_NUM_LENGTE = New Global.System.Data.DataColumn("ART_SERIENR_AUTO_NUM_LENGTE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_AUTO_NUM_LENGTE)
            Me.columnART_SERIENR_AUTO_NUM_TEKST_ACHTER = New Global.System.Data.DataColumn("ART_SERIENR_AUTO_NUM_TEKST_ACHTER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_AUTO_NUM_TEKST_ACHTER)
            Me.columnART_SERIENR_REGISTRATIEMOMENT = New Global.System.Data.DataColumn("ART_SERIENR_REGISTRATIEMOMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_REGISTRATIEMOMENT)
            Me.columnART_SERIENR_TOEVOEGEN_BIJ_VERKOOP = New Global.System.Data.DataColumn("ART_SERIENR_TOEVOEGEN_BIJ_VERKOOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_TOEVOEGEN_BIJ_VERKOOP)
            Me.columnART_SERIENR_ZOEKVENSTERBIJVERKOOP = New Global.System.Data.DataColumn("ART_SERIENR_ZOEKVENSTERBIJVERKOOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_ZOEKVENSTERBIJVERKOOP)
            Me.columnART_SERIENR_VERPLICHT_VOOR_VRIJGEVEN_VERZAMELLIJST = New Global.System.Data.DataColumn("ART_SERIENR_VERPLICHT_VOOR_VRIJGEVEN_VERZAMELLIJST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_VERPLICHT_VOOR_VRIJGEVEN_VERZAMELLIJST)
            Me.columnART_SERIENR_GARANTIECODE_AUTOM = New Global.System.Data.DataColumn("ART_SERIENR_GARANTIECODE_AUTOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_GARANTIECODE_AUTOM)
            Me.columnART_SERIENR_GARANTIECODE = New Global.System.Data.DataColumn("ART_SERIENR_GARANTIECODE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_SERIENR_GARANTIECODE)
            Me.columnART_MUTATIEDATUM = New Global.System.Data.DataColumn("ART_MUTATIEDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_MUTATIEDATUM)
            Me.columnARTIKEL_Id = New Global.System.Data.DataColumn("ARTIKEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnARTIKEL_Id)
            Me.columnARTIKELEN_Id = New Global.System.Data.DataColumn("ARTIKELEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnARTIKELEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnARTIKEL_Id}, true))
            Me.columnART_NUMMER.AllowDBNull = false
            Me.columnART_NUMMER.MaxLength = 20
            Me.columnART_ZOEKCODE.MaxLength = 20
            Me.columnART_OMSCHRIJVING.MaxLength = 40
            Me.columnART_OPBRENGSTGROEP.MaxLength = 4
            Me.columnART_EENHEID.MaxLength = 20
            Me.columnART_CBS_GOEDERENCODE.MaxLength = 8
            Me.columnART_STAFFELTABEL.AllowDBNull = false
            Me.columnART_STAFFELTABEL.MaxLength = 10
            Me.columnART_VOORRAADEENHEID_EANCODE.MaxLength = 14
            Me.columnART_PARTIJ_AUTO_NUM_TEKST_VOOR.MaxLength = 10
            Me.columnART_PARTIJ_AUTO_NUM_TEKST_ACHTER.MaxLength = 10
            Me.columnART_SERIENR_AUTO_NUM_TEKST_VOOR.MaxLength = 10
            Me.columnART_SERIENR_AUTO_NUM_TEKST_ACHTER.MaxLength = 10
            Me.columnARTIKEL_Id.AutoIncrement = true
            Me.columnARTIKEL_Id.AllowDBNull = false
            Me.columnARTIKEL_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewARTIKELRow() As ARTIKELRow
            Return CType(Me.NewRow,ARTIKELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARTIKELRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARTIKELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ARTIKELRowChangedEvent) Is Nothing) Then
                RaiseEvent ARTIKELRowChanged(Me, New ARTIKELRowChangeEvent(CType(e.Row,ARTIKELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ARTIKELRowChangingEvent) Is Nothing) Then
                RaiseEvent ARTIKELRowChanging(Me, New ARTIKELRowChangeEvent(CType(e.Row,ARTIKELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ARTIKELRowDeletedEvent) Is Nothing) Then
                RaiseEvent ARTIKELRowDeleted(Me, New ARTIKELRowChangeEvent(CType(e.Row,ARTIKELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ARTIKELRowDeletingEvent) Is Nothing) Then
                RaiseEvent ARTIKELRowDeleting(Me, New ARTIKELRowChangeEvent(CType(e.Row,ARTIKELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveARTIKELRow(ByVal row As ARTIKELRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
