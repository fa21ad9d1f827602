''' <summary>
''' Het hoofdscherm: kies een bestandstype, open een Excel-blad, koppel de kolommen aan de velden en converteer.
''' De King*.vb-bestanden lezen alles via de standaardinstantie (MainForm.x).
''' Een bestandstype toevoegen:
''' 1. tabDefinities: {"BESTANDSTYPE", {...}} met per tabblad een regel:
'''    "Tab=TABEL"             één LabelDropDown per element-kolom van TABEL (Name = LabelText = kolomnaam)
'''    "Tab=TABEL/PREFIX"      idem, Name = PREFIX &amp; kolomnaam
'''    "Tab=TABEL:KOLOMPREFIX" alleen de kolommen die met KOLOMPREFIX beginnen; de tabbladen van dezelfde
'''                            tabel zonder filter delen de overige kolommen, op volgorde
'''    "Tab="                  geen velden, alleen de speciale controls van dat tabblad
'''    "sleutelwoord>Tab"      een soort extra tabblad: kopie van Tab, Name = sleutelwoord &amp; n
'''    "+sleutelwoord>Tab"     idem, zonder menu-item: wordt steeds direct na de soort ervoor toegevoegd
''' 2. speciale controls: een veld in MainForm.Designer.vb en een Case in PlaatsSpecialeControls.
''' 3. het veld dsKING_... en een Case in NieuweDataset; 4. een Case in MatchVelden.
''' </summary>
Public Class MainForm

    ''' <summary>
    ''' Holds the chosen worksheet as its only table, Tables(0). It starts empty, so btnConverteer
    ''' refuses to convert until OpenExcel has replaced it.
    ''' </summary>
    Public excelDataSet As New DataSet
    ''' <summary>
    ''' Exporteer resets this before matching, and displayDutcherror sets it when the user answers
    ''' No. Exporteer stops without writing a file when it is True after MatchVelden.
    ''' </summary>
    Public importCancelled As Boolean
    ''' <summary>
    ''' Taken from the exportlocatie setting, or the program folder with a trailing backslash when
    ''' that setting is empty.
    ''' </summary>
    Public defaultDir As String
    ''' <summary>
    ''' Exporteer joins this folder prefix directly to the file name, so it must end in a backslash.
    ''' The value "\" stands for the program folder.
    ''' </summary>
    Public SaveFileLocation As String
    ''' <summary>
    ''' A folder path without a trailing backslash; SaveConfig appends "\configuraties.xml" to it.
    ''' </summary>
    Public SaveConfigLocation As String
    ''' <summary>
    ''' SaveConfig replaces this with the contents of configuraties.xml plus the new configuration,
    ''' and LoadConfig looks its configuration rows up in this same object.
    ''' </summary>
    Public dsEXCEL_CONFIG As New EXCEL_CONFIG
    ''' <summary>
    ''' Indented output keeps configuraties.xml readable when SaveConfig writes it.
    ''' </summary>
    Public xmlFileSettings As New Xml.XmlWriterSettings With {.Indent = True}
    ''' <summary>
    ''' Set by CheckIfLicenseIsDemo and read by CheckIfLicenseExpired, so the demo check must run
    ''' first.
    ''' </summary>
    Public isDemo As Boolean
    Public demoexpired As Boolean
    Public licenseexpired As Boolean

    ''' <summary>
    ''' NieuweDataset replaces each of these with a new, empty dataset whenever it is called for
    ''' that file type, both when the tabs are built and at the start of every export.
    ''' </summary>
    Public dsKING_ARTIKELEN As KING_ARTIKELEN
    Public dsKING_BESTELADVIEZEN As KING_BESTELADVIEZEN
    Public dsKING_CREDITEUREN As KING_CREDITEUREN
    Public dsKING_DEBITEUREN As KING_DEBITEUREN
    Public dsKING_DIRECTELEVERINGEN As KING_DIRECTELEVERINGEN
    Public dsKING_GROOTBOEKREKENINGEN As KING_GROOTBOEKREKENINGEN
    Public dsKING_JOURNAAL As KING_JOURNAAL
    Public dsKING_KOSTENDRAGERS As KING_KOSTENDRAGERS
    Public dsKING_KOSTENPLAATSEN As KING_KOSTENPLAATSEN
    Public dsKING_MAGAZIJNONTVANGSTEN As KING_MAGAZIJNONTVANGSTEN
    Public dsKING_OPENSTAANDE_POSTEN_EDIT As KING_OPENSTAANDE_POSTEN_EDIT
    Public dsKING_OPENSTAANDEPOSBONNEN As KING_OPENSTAANDEPOSBONNEN
    Public dsKING_ORDERS As KING_ORDERS
    Public dsKING_PARTIJEN As KING_PARTIJEN
    Public dsKING_PRIJSAFSPRAKEN As KING_PRIJSAFSPRAKEN
    Public dsKING_PROJECTMUTATIES As KING_PROJECTMUTATIES
    Public dsKING_RELATIES As KING_RELATIES
    Public dsKING_STAFFELTABELLEN As KING_STAFFELTABELLEN
    Public dsKING_TAKEN As KING_TAKEN
    Public dsKING_TARIEVEN As KING_TARIEVEN
    ''' <summary>
    ''' The Verzendgegevens file type keeps its KING_UITLEVERHISTORIE dataset under this field name.
    ''' </summary>
    Public dsKING_VERZENDGEGEVENS As KING_UITLEVERHISTORIE
    Public dsKING_VOORRAADCORRECTIES As KING_VOORRAADCORRECTIES

    ''' <summary>
    ''' Maps each file type (the items of cmbBestandstype) to its tab lines. Regular tabs are built
    ''' in the order listed. A "+" line must come directly after the extra-tab line it belongs to,
    ''' because the parser attaches it to the line before it.
    ''' </summary>
    Private Shared ReadOnly tabDefinities As New Dictionary(Of String, String()) From {
        {"Artikelen", {"Art_Artikelen1=ARTIKEL", "Art_Artikelen2=ARTIKEL", "Art_Artikelen3=ARTIKEL", "Art_Serienummers=ARTIKEL:ART_SERIENR_",
            "Art_Partijenregistratie=ARTIKEL:ART_PARTIJ_", "Art_EanCode=ART_EANCODE", "Art_Verkoopeenheid=ART_VERKOOPEENHEID",
            "Art_inkoopgegevens=ART_INKOOPGEGEVEN", "Art_inkoopeenheid=ART_INKOOPEENHEID", "Art_Magazijngegevens=ART_MAGAZIJN",
            "Art_Taalomschrijvingen=ART_TAALOMSCHRIJVING", "Art_Volgartikelen=ART_VOLGARTIKEL", "Art_VrijeRubrieken=", "Art_Webwinkel=ART_WEBWINKEL",
            "art_vrextra>Art_VrijeRubrieken", "art_taalomschrijvingextra>Art_Taalomschrijvingen", "art_eanextra>Art_EanCode",
            "art_verkoopeenheidextra>Art_Verkoopeenheid", "art_inkoopgegevenextra>Art_inkoopgegevens", "art_inkoopeenheidextra>Art_inkoopeenheid",
            "art_volgartikelextra>Art_Volgartikelen", "art_magazijnextra>Art_Magazijngegevens", "art_webwinkelextra>Art_Webwinkel"}},
        {"Besteladviezen", {"ADV_Kop=BESTELADVIESKOP", "ADV_Regel=BESTELADVIESREGEL", "adv_regelextra>ADV_Regel"}},
        {"DirecteLeveringen", {"DRL_Kop=DIRECTELEVERINGKOP", "DRL_Regel=DIRECTELEVERINGREGEL", "DRL_Regeldetail=DIRECTELEVERINGREGELDETAIL", "drl_leveringsregelextra>DRL_Regel", "drl_leveringsregeldetailextra>DRL_Regeldetail"}},
        {"Grootboekrekeningen", {"Grootboekrekeningen=REKENING"}},
        {"Journaalposten", {"JP_Boekingsgang=BOEKINGSGANG", "JP_Journaalpost=JOURNAALPOST", "JP_Journaalregel=JOURNAALREGEL", "JP_Hulprekening=HULPREKENING", "journaal_postextra>JP_Journaalpost", "journaal_regelextra>JP_Journaalregel", "journaal_hulprekeningextra>JP_Hulprekening"}},
        {"Kostendragers", {"Kostendragers=KOSTENDRAGER"}},
        {"Kostenplaatsen", {"Kostenplaatsen=KOSTENPLAATS"}},
        {"Magazijnontvangsten", {"MGZ_kop=MAGAZIJNONTVANGSTKOP", "MGZ_regel=MAGAZIJNONTVANGSTREGEL", "MGZ_spec=MAGAZIJNONTVANGSTREGELDETAIL", "mgz_ontvangstregelextra>MGZ_regel", "mgz_ontvangstspecificatieregelextra>MGZ_spec"}},
        {"NAWCrediteuren", {"NAW_Crediteuren=CREDITEUR/CRED_", "NAW_Crediteuren2=CREDITEUR/CRED_", "NAW_Vestigingsadressen=NAW_VESTIGINGADRES/VEST_",
            "NAW_Correspondentieadressen=NAW_CORRESPONDENTIEADRES/CORR_", "NAW_Contactpersonen=NAW_CONTACTPERSOON", "NAW_Contactpersoonfuncties=CP_FUNCTIE",
            "NAW_Contactpersoonselectiecodes=CP_SELECTIE", "NAW_Contactpersoonvrijerubrieken=", "NAW_Besteladressen=NAW_VERZENDADRES/BEST_",
            "NAW_Verzendadresvrijerubriek=", "NAW_Selectiecodes=NAW_SELECTIE", "NAW_Bankrekeningen=NAW_BANKREKENING", "NAW_Documentinstelling=NAW_DOCUMENT_INSTELLING",
            "NAW_Documentregels=DOC_REGEL", "NAW_Afleverdagen=NAW_AFLEVERDAG", "NAW_Vrijerubrieken=",
            "naw_vrextra>NAW_Vrijerubrieken", "naw_verzvrextra>NAW_Verzendadresvrijerubriek", "naw_cpvrextra>NAW_Contactpersoonvrijerubrieken",
            "naw_cpextra>NAW_Contactpersonen", "naw_cpfunctieextra>NAW_Contactpersoonfuncties", "naw_cpselectieextra>NAW_Contactpersoonselectiecodes",
            "naw_besteladrextra>NAW_Besteladressen", "naw_selectieextra>NAW_Selectiecodes", "naw_bankextra>NAW_Bankrekeningen",
            "naw_documentextra>NAW_Documentinstelling", "naw_documentregelsextra>NAW_Documentregels", "naw_afleverextra>NAW_Afleverdagen"}},
        {"NAWDebiteuren", {"NAW_Debiteuren=DEBITEUR/DEB_", "NAW_Debiteuren2=DEBITEUR/DEB_", "NAW_Vestigingsadressen=NAW_VESTIGINGADRES/VEST_",
            "NAW_Correspondentieadressen=NAW_CORRESPONDENTIEADRES/CORR_", "NAW_Contactpersonen=NAW_CONTACTPERSOON", "NAW_Contactpersoonfuncties=CP_FUNCTIE",
            "NAW_Contactpersoonselectiecodes=CP_SELECTIE", "NAW_Contactpersoonvrijerubrieken=", "NAW_Verzendadressen=NAW_VERZENDADRES/VERZ_",
            "NAW_Verzendadresvrijerubriek=", "NAW_Selectiecodes=NAW_SELECTIE", "NAW_Bankrekeningen=NAW_BANKREKENING",
            "NAW_Incassomachtigingen=BANK_INCASSOMACHTIGING", "NAW_Machtiginggebruikt=INCASSOMACHTIGING_GEBRUIKT",
            "NAW_Documentinstelling=NAW_DOCUMENT_INSTELLING", "NAW_Documentregels=DOC_REGEL", "NAW_Vrijerubrieken=", "NAW_Webwinkel=NAW_WEBWINKEL",
            "naw_vrextra>NAW_Vrijerubrieken", "naw_cpvrextra>NAW_Contactpersoonvrijerubrieken", "naw_cpextra>NAW_Contactpersonen",
            "naw_cpfunctieextra>NAW_Contactpersoonfuncties", "naw_cpselectieextra>NAW_Contactpersoonselectiecodes",
            "naw_verzendadrextra>NAW_Verzendadressen", "incassomachtigingenextra>NAW_Incassomachtigingen",
            "incassomachtiginggebruiktextra>NAW_Machtiginggebruikt", "naw_verzvrextra>NAW_Verzendadresvrijerubriek",
            "naw_selectieextra>NAW_Selectiecodes", "naw_bankextra>NAW_Bankrekeningen", "naw_documentextra>NAW_Documentinstelling",
            "naw_documentregelsextra>NAW_Documentregels", "naw_webwinkelextra>NAW_Webwinkel"}},
        {"NAWRelaties", {"NAW_Relaties=RELATIE/REL_", "NAW_Vestigingsadressen=NAW_VESTIGINGADRES/VEST_", "NAW_Correspondentieadressen=NAW_CORRESPONDENTIEADRES/CORR_",
            "NAW_Contactpersonen=NAW_CONTACTPERSOON", "NAW_Contactpersoonfuncties=CP_FUNCTIE", "NAW_Contactpersoonselectiecodes=CP_SELECTIE",
            "NAW_Contactpersoonvrijerubrieken=", "NAW_Verzendadressen=NAW_VERZENDADRES/VERZ_", "NAW_Verzendadresvrijerubriek=", "NAW_Selectiecodes=NAW_SELECTIE",
            "NAW_Bankrekeningen=NAW_BANKREKENING", "NAW_Documentinstelling=NAW_DOCUMENT_INSTELLING", "NAW_Documentregels=DOC_REGEL", "NAW_Vrijerubrieken=",
            "naw_vrextra>NAW_Vrijerubrieken", "naw_verzvrextra>NAW_Verzendadresvrijerubriek", "naw_cpvrextra>NAW_Contactpersoonvrijerubrieken",
            "naw_cpextra>NAW_Contactpersonen", "naw_cpfunctieextra>NAW_Contactpersoonfuncties", "naw_cpselectieextra>NAW_Contactpersoonselectiecodes",
            "naw_verzendadrextra>NAW_Verzendadressen", "naw_selectieextra>NAW_Selectiecodes", "naw_bankextra>NAW_Bankrekeningen",
            "naw_documentextra>NAW_Documentinstelling", "naw_documentregelsextra>NAW_Documentregels"}},
        {"OpenstaandePOSBonnen", {"POS_kop=POSKOP", "POS_regel=POSREGEL", "pos_bonregelextra>POS_regel"}},
        {"OpenstaandePostenEdit", {"OSP_Post=OPENSTAANDE_POST"}},
        {"Orders", {"ORD_Orderkop1=ORDERKOP", "ORD_Orderkop2=ORDERKOP", "ORD_Orderkop3=ORDERKOP", "ORD_KopVrijeRubrieken=", "ORD_Ordercolli=ORDERCOLLO",
            "ORD_Verzendadres=ORK_VERZENDADRES/ORK_VERZ_", "ORD_Eindbestemmingadres=ORK_EINDBESTEMMINGADRES/ORK_EIN_", "ORD_Orderregels=ORDERREGEL",
            "ORD_Orderregels2=ORDERREGEL", "ORD_Orderregeldetails=ORDERREGELDETAIL", "order_vrijerubriekenextra>ORD_KopVrijeRubrieken",
            "order_ordercolliextra>ORD_Ordercolli", "order_orderregelsextra>ORD_Orderregels", "+order_orderregels2extra>ORD_Orderregels2",
            "order_orderregeldetailsextra>ORD_Orderregeldetails"}},
        {"Partijen", {"PAR_Artikel=ARTIKEL/PARTIJ_", "PAR_Partij=PARTIJ", "PAR_Factuurtekst=PARTIJ_FACTUURTEKST", "par_partijextra>PAR_Partij", "par_factuurtekstextra>PAR_Factuurtekst"}},
        {"Prijsafspraken", {"PRIJS_Afspraken=PRIJSAFSPRAAK"}},
        {"Projectmutaties", {"projectmut_kop=PROJECTMUTATIEKOP", "projectmut_mutatie=PROJECTMUTATIEREGEL", "projectmut_serie=PMR_SERIENUMMER", "projectmut_mutatieextra>projectmut_mutatie", "projectmut_serieextra>projectmut_serie"}},
        {"Staffeltabellen", {"STAF_Tabelkop=STAFFELTABELKOP", "STAF_Tabelregel=STAFFELTABELREGEL", "staffeltabelregelextra>STAF_Tabelregel"}},
        {"Taken", {"Taken=TAAK"}},
        {"Tarieven", {"TAR_Tarieven=TARIEF", "TAR_Taal=TAR_TAALOMSCHRIJVING", "TAR_Project=TAR_PROJECT_GEGEVENS", "TAR_Webwinkel=TAR_WEBWINKEL", "tarieventaalextra>TAR_Taal", "tarievenwebwinkelextra>TAR_Webwinkel"}},
        {"Verzendgegevens", {"VERZ_Verzendgegevens=PAKBON", "VERZ_Order=ORDER", "VERZ_Ordercollo=ORDERCOLLO", "verz_orderextra>VERZ_Order", "verz_ordercolloextra>VERZ_Ordercollo"}},
        {"Voorraadcorrecties", {"VRD_Kop=VOORRAADCORRECTIE_KOP", "VRD_Regel=VOORRAADCORRECTIEREGEL", "VRD_serie=VOORRAADCORRECTIESERIENUMMER", "vrdcorrectieregelextra>VRD_Regel", "vrdserienummerextra>VRD_serie"}}
    }

    ' sleutelwoord van een extra tabblad -> Name van het tabblad dat het herhaalt
    Private ReadOnly extraSoorten As New Dictionary(Of String, String)
    ' sleutelwoord -> sleutelwoord van de soort die er steeds direct na wordt toegevoegd ("+" in tabDefinities)
    Private ReadOnly volgers As New Dictionary(Of String, String)
    ''' <summary>
    ''' Path of the open workbook, kept so that choosing another worksheet can reread the same file.
    ''' </summary>
    Private excelBestand As String

    Public Sub New()
        InitializeComponent()
        ' Upgrade copies the user settings kept by an earlier build into the current ones.
        ' Clearing and saving the flag makes this happen only on the first start.
        If My.Settings.upgraderequired Then
            My.Settings.Upgrade()
            My.Settings.upgraderequired = False
            My.Settings.Save()
        End If
        ' Zonder exportlocatie wordt in de map van het programma opgeslagen (zie Configuratie).
        defaultDir = My.Settings.exportlocatie
        ' The trailing backslash matters because Exporteer appends the file name without a
        ' separator.
        If defaultDir = "" Then defaultDir = Application.StartupPath & "\"
        SaveFileLocation = defaultDir
        ' No trailing backslash here, unlike defaultDir; SaveConfig adds the separator itself.
        SaveConfigLocation = Application.StartupPath
        ' The items are exactly the dictionary keys, so every selectable type has a tab
        ' definition, a Case in NieuweDataset and a Case in MatchVelden.
        cmbBestandstype.Items.AddRange(tabDefinities.Keys.ToArray())
    End Sub

    ''' <summary>
    ''' Creates a fresh typed dataset for the file type, stores it in the matching dsKING_ field and
    ''' returns it. The tab builder reads table schemas from it, and Exporteer writes the same
    ''' object after MatchVelden has filled that field.
    ''' </summary>
    Private Function NieuweDataset(ByVal bestandstype As String) As DataSet
        Select Case bestandstype
            Case "Artikelen" : dsKING_ARTIKELEN = New KING_ARTIKELEN : Return dsKING_ARTIKELEN
            Case "Besteladviezen" : dsKING_BESTELADVIEZEN = New KING_BESTELADVIEZEN : Return dsKING_BESTELADVIEZEN
            Case "DirecteLeveringen" : dsKING_DIRECTELEVERINGEN = New KING_DIRECTELEVERINGEN : Return dsKING_DIRECTELEVERINGEN
            Case "Grootboekrekeningen" : dsKING_GROOTBOEKREKENINGEN = New KING_GROOTBOEKREKENINGEN : Return dsKING_GROOTBOEKREKENINGEN
            Case "Journaalposten" : dsKING_JOURNAAL = New KING_JOURNAAL : Return dsKING_JOURNAAL
            Case "Kostendragers" : dsKING_KOSTENDRAGERS = New KING_KOSTENDRAGERS : Return dsKING_KOSTENDRAGERS
            Case "Kostenplaatsen" : dsKING_KOSTENPLAATSEN = New KING_KOSTENPLAATSEN : Return dsKING_KOSTENPLAATSEN
            Case "Magazijnontvangsten" : dsKING_MAGAZIJNONTVANGSTEN = New KING_MAGAZIJNONTVANGSTEN : Return dsKING_MAGAZIJNONTVANGSTEN
            Case "NAWCrediteuren" : dsKING_CREDITEUREN = New KING_CREDITEUREN : Return dsKING_CREDITEUREN
            Case "NAWDebiteuren" : dsKING_DEBITEUREN = New KING_DEBITEUREN : Return dsKING_DEBITEUREN
            Case "NAWRelaties" : dsKING_RELATIES = New KING_RELATIES : Return dsKING_RELATIES
            Case "OpenstaandePOSBonnen" : dsKING_OPENSTAANDEPOSBONNEN = New KING_OPENSTAANDEPOSBONNEN : Return dsKING_OPENSTAANDEPOSBONNEN
            Case "OpenstaandePostenEdit" : dsKING_OPENSTAANDE_POSTEN_EDIT = New KING_OPENSTAANDE_POSTEN_EDIT : Return dsKING_OPENSTAANDE_POSTEN_EDIT
            Case "Orders" : dsKING_ORDERS = New KING_ORDERS : Return dsKING_ORDERS
            Case "Partijen" : dsKING_PARTIJEN = New KING_PARTIJEN : Return dsKING_PARTIJEN
            Case "Prijsafspraken" : dsKING_PRIJSAFSPRAKEN = New KING_PRIJSAFSPRAKEN : Return dsKING_PRIJSAFSPRAKEN
            Case "Projectmutaties" : dsKING_PROJECTMUTATIES = New KING_PROJECTMUTATIES : Return dsKING_PROJECTMUTATIES
            Case "Staffeltabellen" : dsKING_STAFFELTABELLEN = New KING_STAFFELTABELLEN : Return dsKING_STAFFELTABELLEN
            Case "Taken" : dsKING_TAKEN = New KING_TAKEN : Return dsKING_TAKEN
            Case "Tarieven" : dsKING_TARIEVEN = New KING_TARIEVEN : Return dsKING_TARIEVEN
            Case "Verzendgegevens" : dsKING_VERZENDGEGEVENS = New KING_UITLEVERHISTORIE : Return dsKING_VERZENDGEGEVENS
            Case "Voorraadcorrecties" : dsKING_VOORRAADCORRECTIES = New KING_VOORRAADCORRECTIES : Return dsKING_VOORRAADCORRECTIES
        End Select
        ' Never reached for items of cmbBestandstype, since every key of tabDefinities has a Case
        ' above.
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs the field-matching routine of the file type. These routines fill the dsKING_ field that
    ''' NieuweDataset has just created, and they may set importCancelled through displayDutcherror.
    ''' </summary>
    Private Sub MatchVelden(ByVal bestandstype As String)
        Select Case bestandstype
            Case "Artikelen" : KingArtikelen.MatchARTIKELFields()
            Case "Besteladviezen" : KingBesteladviezen.MatchBESTELADVIEZENFields()
            Case "DirecteLeveringen" : KingDirecteLeveringen.matchDIRECTELEVERINGFields()
            Case "Grootboekrekeningen" : KingGrootboekrekeningen.matchGROOTBOEKREKENINGFields()
            Case "Journaalposten" : KingJournaal.matchJOURNAALFields()
            Case "Kostendragers" : KingKostendragers.matchKOSTENDRAGERFields()
            Case "Kostenplaatsen" : KingKostenplaatsen.matchKOSTENPLAATSFields()
            Case "Magazijnontvangsten" : KingMagazijnontvangsten.matchMAGAZIJNONTVANGSTENFields()
            Case "NAWCrediteuren" : KingCrediteuren.matchCREDITEURENFields()
            Case "NAWDebiteuren" : KingDebiteuren.matchDEBITEURENFields()
            Case "NAWRelaties" : KingRelaties.matchRELATIESFields()
            Case "OpenstaandePOSBonnen" : KingOpenstaandePosBonnen.matchOPENSTAANDEBONNENFields()
            Case "OpenstaandePostenEdit" : KingOpenstaandePostEdit.matchOPENSTAANDEPOSTEDITFields()
            Case "Orders" : KingOrders.matchORDERSFields()
            Case "Partijen" : KingPartijen.MatchPARTIJENFields()
            Case "Prijsafspraken" : KingPrijsafspraken.matchPRIJSAFSPRAKENFields()
            Case "Projectmutaties" : KingProjectMutaties.matchPROJECTMUTATIESFields()
            Case "Staffeltabellen" : KingStaffeltabellen.matchSTAFFELTABELLENFields()
            Case "Taken" : KingTaken.matchTAKENFields()
            Case "Tarieven" : KingTarieven.matchTARIEVENFields()
            Case "Verzendgegevens" : KingVerzendgegevens.matchVERZENDGEGEVENSFields()
            Case "Voorraadcorrecties" : KingVoorraadcorrecties.matchVOORRAADCORRECTIESFields()
        End Select
    End Sub

    ' Zet de speciale controls (velden uit MainForm.Designer.vb) op het tabblad waar de King*.vb ze leest.
    Private Sub PlaatsSpecialeControls(ByVal tab As TabPage)
        ' Matched on tab Name, so only the base tabs built from tabDefinities receive these
        ' controls; extra tabs get copies through VoegExtraTabToe. Adding a control to a new
        ' parent removes it from its old one, so each rebuild moves these designer fields onto the
        ' new pages.
        Select Case tab.Name
            Case "Art_VrijeRubrieken" : tab.Controls.AddRange({ART_VRIJERUBRIEK, ART_CHCK_VRIJERUBRIEK_GETAL, ART_CHCK_VRIJERUBRIEK_DATUM, ART_CHCK_VRIJERUBRIEK_TIJD})
            Case "Art_Webwinkel" : tab.Controls.Add(VERWIJDERARTWEBWINKEL)
            Case "NAW_Contactpersoonselectiecodes" : tab.Controls.Add(VERWIJDERCPSELECTIECODE)
            Case "NAW_Contactpersoonvrijerubrieken" : tab.Controls.AddRange({CP_VRIJERUBRIEK, CP_CHCK_VRIJERUBRIEK_GETAL, CP_CHCK_VRIJERUBRIEK_DATUM, CP_CHCK_VRIJERUBRIEK_TIJD})
            Case "NAW_Selectiecodes" : tab.Controls.Add(VERWIJDERSELECTIECODE)
            Case "NAW_Verzendadresvrijerubriek" : tab.Controls.AddRange({ADR_VRIJERUBRIEK, ADR_CHCK_VRIJERUBRIEK_GETAL, ADR_CHCK_VRIJERUBRIEK_DATUM, ADR_CHCK_VRIJERUBRIEK_TIJD})
            Case "NAW_Vrijerubrieken" : tab.Controls.AddRange({NAW_VRIJERUBRIEK, NAW_CHCK_VRIJERUBRIEK_GETAL, NAW_CHCK_VRIJERUBRIEK_DATUM, NAW_CHCK_VRIJERUBRIEK_TIJD})
            Case "NAW_Webwinkel" : tab.Controls.Add(VERWIJDERNAWWEBWINKEL)
            Case "ORD_KopVrijeRubrieken" : tab.Controls.AddRange({ORK_VRIJERUBRIEK, ORK_CHCK_VRIJERUBRIEK_GETAL, ORK_CHCK_VRIJERUBRIEK_DATUM, ORK_CHCK_VRIJERUBRIEK_TIJD})
            Case "ORD_Orderkop3" : tab.Controls.Add(VERWIJDERORDER)
            Case "ORD_Orderregels2" : tab.Controls.Add(VERWIJDERORDERREGEL)
            Case "TAR_Webwinkel" : tab.Controls.Add(VERWIJDERTARWEBWINKEL)
        End Select
    End Sub

    ''' <summary>
    ''' Bouwt de tabbladen van het bestandstype en vult het menu met de soorten extra tabbladen.
    ''' </summary>
    Private Sub cmbBestandstype_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBestandstype.SelectedIndexChanged
        ' The item text is also the key into tabDefinities and the Case value in NieuweDataset and
        ' MatchVelden.
        Dim bestandstype As String = CStr(cmbBestandstype.SelectedItem)
        ' Needed here only for its table schemas, which decide which fields each tab gets.
        Dim ds As DataSet = NieuweDataset(bestandstype)
        ' Tabs, extra kinds, followers and menu items are cleared together so that all four match
        ' the new type. Extra tabs of the previous type disappear together with their mappings.
        comboboxTabControl.TabPages.Clear()
        extraSoorten.Clear()
        volgers.Clear()
        mnuExtraTab.DropDownItems.Clear()

        ' Each entry is {tab name, table name, field-name prefix, column filter}, with "" for any
        ' part that is absent.
        Dim tabs As New List(Of String())   ' {naam, tabel, prefix, filter}
        ' Keyword of the last extra-tab line read; a following "+" line becomes the follower of
        ' this keyword.
        Dim vorigeSoort As String = ""
        For Each definitie As String In tabDefinities(bestandstype)
            If definitie.Contains(">") Then
                ' For "+order_orderregels2extra>ORD_Orderregels2" the parts are
                ' "order_orderregels2extra" and "ORD_Orderregels2". Because the line before was
                ' order_orderregelsextra, that keyword gets this one as its follower.
                Dim delen = definitie.TrimStart("+"c).Split(">"c)
                extraSoorten(delen(0)) = delen(1)
                If definitie.StartsWith("+") Then
                    volgers(vorigeSoort) = delen(0)
                Else
                    ' The menu item shows the base tab name and carries the keyword in Tag, which
                    ' the click handler passes to VoegExtraTabToe. Followers get no menu item
                    ' because their lead adds them.
                    mnuExtraTab.DropDownItems.Add(delen(1)).Tag = delen(0)
                End If
                vorigeSoort = delen(0)
            Else
                ' Split on "=". For "Art_VrijeRubrieken=" the rest is "", which gives a tab with
                ' only special controls.
                Dim naam = definitie.Split("="c)(0), rest = definitie.Split("="c)(1)
                ' "ARTIKEL:ART_SERIENR_" gives filter "ART_SERIENR_" and leaves "ARTIKEL" as the
                ' table.
                Dim filter = If(rest.Contains(":"), rest.Split(":"c)(1), "")
                rest = rest.Split(":"c)(0)
                ' "CREDITEUR/CRED_" gives table "CREDITEUR" and prefix "CRED_"; without a slash
                ' the prefix is "".
                tabs.Add({naam, rest.Split("/"c)(0), If(rest.Contains("/"), rest.Split("/"c)(1), ""), filter})
            End If
        Next

        For Each t In tabs
            Dim kolommen As New List(Of String)
            If t(1) <> "" Then
                ' The table name must exist in the typed dataset. Only element columns become
                ' fields, so attribute and hidden columns get no dropdown.
                For Each kolom As DataColumn In ds.Tables(t(1)).Columns
                    If kolom.ColumnMapping = MappingType.Element Then kolommen.Add(kolom.ColumnName)
                Next
            End If
            If t(3) <> "" Then
                ' A filtered tab keeps only the columns that start with its filter and shares
                ' nothing.
                kolommen = kolommen.Where(Function(k) k.StartsWith(t(3))).ToList()
            ElseIf t(1) <> "" Then
                ' Tabbladen van dezelfde tabel zonder filter delen de kolommen die geen filter opeist.
                Dim tabel = t(1)
                ' Filters claimed by tabs of the same table are removed first, so the three
                ' unfiltered ARTIKEL tabs of Artikelen never show ART_SERIENR_ or ART_PARTIJ_
                ' columns.
                Dim opgeeist = tabs.Where(Function(a) a(1) = tabel AndAlso a(3) <> "").Select(Function(a) a(3)).ToList()
                kolommen = kolommen.Where(Function(k) Not opgeeist.Any(Function(f) k.StartsWith(f))).ToList()
                ' delers always contains t itself, so its count is at least 1. IndexOf finds t
                ' because it compares the same array instances taken from tabs.
                Dim delers = tabs.Where(Function(a) a(1) = tabel AndAlso a(3) = "").ToList()
                ' The division is floating-point before Ceiling. For example, 25 columns over 3
                ' tabs gives 9 per tab, so the tabs get columns 0-8, 9-17 and 18-24 (the last one
                ' gets 7). A single tab gets all the columns.
                Dim per As Integer = CInt(Math.Ceiling(kolommen.Count / delers.Count))
                kolommen = kolommen.Skip(delers.IndexOf(t) * per).Take(per).ToList()
            End If

            ' Name equals the tab text. PlaatsSpecialeControls and extraSoorten both find tabs by
            ' this Name.
            Dim tab As New TabPage(t(0)) With {.Name = t(0), .AutoScroll = True}
            PlaatsSpecialeControls(tab)
            ' Generated fields start 3 pixels below the lowest special control, so the two never
            ' overlap.
            Dim y As Integer = 3
            For Each c As Control In tab.Controls
                y = Math.Max(y, c.Bottom + 3)
                ' Een nieuw gebouwd tabblad begint zonder vinkjes van eerder.
                If TypeOf c Is CheckBox Then CType(c, CheckBox).Checked = False
            Next
            For Each kolom In kolommen
                ' The Name is the prefix plus the column name, for example "CRED_" plus the
                ' column. SaveConfig stores fields by this Name and LoadConfig finds them by it,
                ' so saved configurations only match while the prefixes stay the same. Each field
                ' sits 30 pixels below the one before.
                tab.Controls.Add(New LabelDropDown.LabelDropDown With {.Name = t(2) & kolom, .LabelText = kolom, .Location = New Point(3, y)})
                y += 30
            Next
            comboboxTabControl.TabPages.Add(tab)
        Next
        ' Binds the columns of a sheet that is already open to the new fields. With no sheet open,
        ' each list holds only the empty item.
        VulKeuzelijsten()
    End Sub

    Private Sub mnuExtraTab_DropDownItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles mnuExtraTab.DropDownItemClicked
        ' Shows the newly added tab. For a kind with a follower, this is the lead tab, not the
        ' follower.
        comboboxTabControl.SelectedTab = VoegExtraTabToe(CStr(e.ClickedItem.Tag))
    End Sub

    ''' <summary>
    ''' Voegt een kopie toe van het tabblad dat het sleutelwoord herhaalt: Name = sleutelwoord &amp; n, elke
    ''' control gekloond met Name = oorspronkelijke Name &amp; n. Heeft de soort een volger, dan komt die er direct na.
    ''' </summary>
    Public Function VoegExtraTabToe(ByVal sleutelwoord As String) As TabPage
        ' The base tab exists because the tab builder created it from the same definition as the
        ' keyword.
        Dim basis As TabPage = comboboxTabControl.TabPages(extraSoorten(sleutelwoord))
        ' n becomes the lowest number not yet used: with "art_vrextra1" present, the next copy is
        ' "art_vrextra2".
        Dim n As Integer = 1
        While comboboxTabControl.TabPages.ContainsKey(sleutelwoord & n)
            n += 1
        End While
        ' The caption is the base caption plus the number, for example "Art_VrijeRubrieken 1".
        Dim tab As New TabPage(basis.Text & " " & n) With {.Name = sleutelwoord & n, .AutoScroll = True}
        For Each c As Control In basis.Controls
            Dim kopie As Control = CloneControl(c)
            ' Each copy gets the base Name plus n, so "NAW_VRIJERUBRIEK" becomes
            ' "NAW_VRIJERUBRIEK1". This keeps names distinct for Controls.Find in LoadConfig and
            ' for SaveConfig.
            kopie.Name = c.Name & n
            ' The checkbox caption is set on the copy explicitly.
            If TypeOf c Is CheckBox Then kopie.Text = c.Text
            tab.Controls.Add(kopie)
            ' Each copied dropdown gets its own new column list instead of sharing the original's.
            If TypeOf kopie Is LabelDropDown.LabelDropDown Then KoppelKolommen(CType(kopie, LabelDropDown.LabelDropDown))
        Next
        comboboxTabControl.TabPages.Add(tab)
        ' The follower is added right after its lead and takes its own lowest free number. Because
        ' a follower has no menu item and LoadConfig never adds one on its own, its numbers stay
        ' equal to its lead's.
        If volgers.ContainsKey(sleutelwoord) Then VoegExtraTabToe(volgers(sleutelwoord))
        Return tab
    End Function

    Private Sub mnuExcelOpenen_Click(sender As Object, e As EventArgs) Handles mnuExcelOpenen.Click
        ' Reads the first sheet of the chosen file; a cancelled dialog changes nothing.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then OpenExcel(OpenFileDialog1.FileName)
    End Sub

    Private Sub cmbWerkblad_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbWerkblad.SelectionChangeCommitted
        ' SelectionChangeCommitted fires only for a user choice, not for the SelectedIndex that
        ' OpenExcel sets, so rereading the file here causes no loop.
        OpenExcel(excelBestand, cmbWerkblad.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Leest een werkblad van een .xls- of .xlsx-bestand in excelDataSet.Tables(0); de eerste rij bevat de
    ''' kolomnamen. Daarna toont elke LabelDropDown die kolomnamen.
    ''' </summary>
    Public Sub OpenExcel(ByVal bestand As String, Optional ByVal werkblad As Integer = 0)
        Dim tabel As New DataTable
        cmbWerkblad.Items.Clear()
        ' ReadWrite sharing lets the workbook be read while another program still has it open for
        ' writing.
        Using stream = IO.File.Open(bestand, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            ' ExcelDataReader chooses the reader from the file content; each result set is one
            ' worksheet.
            Using reader = ExcelDataReader.ExcelReaderFactory.CreateReader(stream)
                Dim blad As Integer = 0
                Do
                    ' Every sheet name is listed, so the sheet list mirrors the whole workbook,
                    ' but only the sheet at index werkblad is read.
                    cmbWerkblad.Items.Add(reader.Name)
                    ' If the chosen sheet is empty, the table ends up with no columns and no rows.
                    If blad = werkblad AndAlso reader.Read() Then
                        For k As Integer = 0 To reader.FieldCount - 1
                            Dim naam As String = Convert.ToString(reader.GetValue(k)).Trim()
                            ' Empty or repeated headers get a positional name, so an empty third
                            ' header becomes "Kolom3".
                            If naam = "" OrElse tabel.Columns.Contains(naam) Then naam = "Kolom" & (k + 1)
                            tabel.Columns.Add(naam)
                        Next
                        While reader.Read()
                            ' Each data row is read up to the column count of the header row.
                            Dim waarden(tabel.Columns.Count - 1) As Object
                            For k As Integer = 0 To waarden.Length - 1
                                waarden(k) = reader.GetValue(k)
                            Next
                            tabel.Rows.Add(waarden)
                        End While
                    End If
                    blad += 1
                Loop While reader.NextResult()
            End Using
        End Using
        ' Stored only after the file has been read without an exception.
        excelBestand = bestand
        ' Set after the items have been refilled; setting it from code raises no
        ' SelectionChangeCommitted.
        cmbWerkblad.SelectedIndex = werkblad
        ' A new DataSet each time keeps the chosen sheet at Tables(0), where Exporteer and
        ' KoppelKolommen read it.
        excelDataSet = New DataSet
        excelDataSet.Tables.Add(tabel)
        ' Rebinds every dropdown, including those on extra tabs, to the new column names.
        VulKeuzelijsten()
    End Sub

    ''' <summary>
    ''' Walks every tab, base and extra, and rebinds each dropdown on it through KoppelKolommen.
    ''' </summary>
    Private Sub VulKeuzelijsten()
        For Each tab As TabPage In comboboxTabControl.TabPages
            For Each c As Control In tab.Controls
                If TypeOf c Is LabelDropDown.LabelDropDown Then KoppelKolommen(CType(c, LabelDropDown.LabelDropDown))
            Next
        Next
    End Sub

    ' Elke LabelDropDown krijgt een eigen lijst: het lege eerste item betekent "niet gekoppeld".
    Private Sub KoppelKolommen(ByVal veld As LabelDropDown.LabelDropDown)
        Dim kolommen As New List(Of excelHeader) From {New excelHeader("")}
        ' With no sheet open, the list holds only the empty item.
        If excelDataSet.Tables.Count > 0 Then
            For Each kolom As DataColumn In excelDataSet.Tables(0).Columns
                kolommen.Add(New excelHeader(kolom.ColumnName))
            Next
        End If
        ' Both members name the ColumnName member of excelHeader, so a dropdown shows and yields
        ' the plain column name.
        veld.DisplayMember = "ColumnName"
        veld.ValueMember = "ColumnName"
        veld.DataSource = kolommen
    End Sub

    ''' <summary>
    ''' Zet een cel om naar het type van de kolom (typeNaam, bv. "System.String") en kort tekst in tot
    ''' maxLengte (-1: geen grens). Foute invoer geeft InvalidCastException of ArgumentException.
    ''' </summary>
    Public Function cleanUpData(ByVal waarde As Object, ByVal kolomnaam As String, ByVal typeNaam As String, ByVal maxLengte As Integer) As Object
        ' Type.GetType resolves names such as "System.String" or "System.Int32" from the core
        ' library. A name it cannot resolve fails here with ArgumentException before any
        ' conversion is tried.
        Dim doeltype As Type = Type.GetType(typeNaam)
        If doeltype Is Nothing Then Throw New ArgumentException(String.Format("Onbekend gegevenstype '{0}' voor kolom '{1}'", typeNaam, kolomnaam))
        If doeltype Is GetType(String) Then
            ' Text is trimmed before it is cut: "  Amsterdam " with maxLengte 5 becomes "Amste".
            Dim tekst As String = CStr(waarde).Trim()
            If maxLengte > -1 AndAlso tekst.Length > maxLengte Then tekst = tekst.Substring(0, maxLengte)
            Return tekst
        End If
        Try
            ' CTypeDynamic converts at run time, like CType, to the resolved type, so "12" becomes
            ' 12 for System.Int32.
            Return CTypeDynamic(waarde, doeltype)
        Catch ex As OverflowException
            ' An overflow, such as "300" into System.Byte, is rethrown as InvalidCastException
            ' with the column name, so callers see both kinds of conversion failure as one
            ' exception type.
            Throw New InvalidCastException(String.Format("Waarde '{0}' past niet in kolom '{1}'", waarde, kolomnaam), ex)
        End Try
    End Function

    ''' <summary>
    ''' Toont een fout bij een regel (en veld) en vraagt of de conversie door moet gaan: Ja geeft True,
    ''' Nee annuleert de conversie (importCancelled).
    ''' </summary>
    Public Function displayDutcherror(ByVal regel As Integer, ByVal melding As String, Optional ByVal veld As String = "") As Boolean
        Dim tekst As String = "Er is een fout opgetreden op regel " & regel
        If veld <> "" Then tekst &= " in veld '" & veld & "'"
        tekst &= ":" & vbCrLf & melding & vbCrLf & vbCrLf & "Wilt u doorgaan met converteren?"
        If MessageBox.Show(tekst, "Fout bij converteren", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.Yes Then Return True
        ' Only the No answer sets the flag; Yes leaves it unchanged and lets the caller carry on.
        importCancelled = True
        Return False
    End Function

    ''' <summary>
    ''' Converteert het Excel-blad naar het gekozen bestandstype en schrijft de XML. Geeft het pad van het
    ''' bestand, of Nothing als de conversie is geannuleerd.
    ''' </summary>
    Public Function Exporteer() As String
        Dim bestandstype As String = CStr(cmbBestandstype.SelectedItem)
        ' A fresh dataset drops the rows of an earlier conversion. MatchVelden fills this same
        ' object through its dsKING_ field.
        Dim ds As DataSet = NieuweDataset(bestandstype)
        importCancelled = False
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
        ' Maximum is kept at 1 or more, so the bar has a valid range even for a sheet with no data
        ' rows.
        ProgressBar1.Maximum = Math.Max(excelDataSet.Tables(0).Rows.Count, 1)
        MatchVelden(bestandstype)
        ' When the user stopped at an error, no file is written, and Nothing tells btnConverteer
        ' to skip the completion message.
        If importCancelled Then Return Nothing
        ' Configuratie bewaart een lege exportlocatie als "\": dan de map van het programma.
        Dim bestand As String = If(SaveFileLocation = "\", Application.StartupPath & "\", SaveFileLocation) & bestandstype & ".xml"
        ' When job use is on, a setting such as "jobfileOrders" replaces that path, so the XML is
        ' written where the job expects it.
        If My.Settings.usekingjobs AndAlso KingJobsInstelling("jobfile" & bestandstype) <> "" Then bestand = KingJobsInstelling("jobfile" & bestandstype)
        ' WriteXml overwrites any existing file of that name.
        ds.WriteXml(bestand)
        ' The job runs only after the file has been written, and it receives the same path.
        If My.Settings.usekingjobs Then StartKingJobs(bestandstype, bestand)
        Return bestand
    End Function

    ' Instellingen per bestandstype (jobnr..., jobfile...) worden bij naam gelezen; zonder instelling: "".
    Friend Function KingJobsInstelling(ByVal naam As String) As String
        ' Properties(naam) is Nothing for a setting that does not exist, so the indexer, which
        ' throws for an unknown name, is used only for defined settings. An undefined
        ' "jobnrOrders" therefore simply reads as "".
        Return If(My.Settings.Properties(naam) Is Nothing, "", CStr(My.Settings(naam)))
    End Function

    ''' <summary>
    ''' Start King Jobs met de administratiecode, het jobnummer, het jobbestand en het logbestand, wacht
    ''' tot het klaar is en toont het logbestand.
    ''' </summary>
    Private Sub StartKingJobs(ByVal bestandstype As String, ByVal bestand As String)
        ' The job number comes from a per-type setting such as "jobnrOrders", and is "" when that
        ' setting is absent.
        Dim job As New KINGJOB With {.AdminCode = My.Settings.kingjobsadmincode, .Jobnr = KingJobsInstelling("jobnr" & bestandstype),
                                     .Bestandsnaam = bestand, .Logbestand = My.Settings.kingJobsLogLocatie}
        ' Without the executable, the XML is kept and the user is told where it is; no job is run
        ' and no log dialog is shown.
        If Not IO.File.Exists(My.Settings.kingjoblocatie) Then
            MessageBox.Show("King Jobs is niet gevonden op '" & My.Settings.kingjoblocatie & "'. Het exportbestand is wel opgeslagen als " & bestand, "King Jobs", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        ' The start time lets the log dialog tell a log written by this run from an older one.
        Dim gestart As Date = Now
        ' Each of the four values is wrapped in double quotes, so values that contain spaces stay
        ' single arguments.
        Dim argumenten As String = String.Format("""{0}"" ""{1}"" ""{2}"" ""{3}""", job.AdminCode, job.Jobnr, job.Bestandsnaam, job.Logbestand)
        ' UseShellExecute False starts the program directly. WaitForExit blocks the form until the
        ' program ends, and Using releases the process handle.
        Using kingJobs As Process = Process.Start(New ProcessStartInfo(My.Settings.kingjoblocatie, argumenten) With {.UseShellExecute = False})
            kingJobs.WaitForExit()
        End Using
        Using log As New frmKingJobsLog
            If IO.File.Exists(job.Logbestand) Then log.txtKingJobsLog.Text = IO.File.ReadAllText(job.Logbestand)
            ' The warning shows when the log is missing or was last written before this run
            ' started, for example a log left by an earlier job.
            log.txtLogMightBeOld.Visible = Not IO.File.Exists(job.Logbestand) OrElse IO.File.GetLastWriteTime(job.Logbestand) < gestart
            log.ShowDialog()
        End Using
    End Sub

    Private Sub btnConverteer_Click(sender As Object, e As EventArgs) Handles btnConverteer.Click
        ' Both a type and an opened sheet are needed: the tabs and fields come from the type, and
        ' Exporteer reads Tables(0).
        If cmbBestandstype.SelectedItem Is Nothing OrElse excelDataSet.Tables.Count = 0 Then
            MessageBox.Show("Kies eerst een bestandstype en open een Excel-bestand.", "Converteren", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        ' The demo check must come first, because CheckIfLicenseExpired reads isDemo.
        CheckIfLicenseIsDemo()
        CheckIfLicenseExpired()
        ' Conversion goes ahead only when the license validates and neither expiry flag is set.
        If Not validatie.ValidateLicense(My.Settings.txtKeyToValidate, My.Settings.txtVKClientName) OrElse demoexpired OrElse licenseexpired Then
            MessageBox.Show("Geen geldige licentie: voer onder Instellingen een geldige gebruikersnaam en licentiecode in.", "Fout met licentie", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Try
            ' Nothing means the user cancelled at an error, so no completion message is shown.
            Dim bestand As String = Exporteer()
            If bestand IsNot Nothing Then
                MessageBox.Show("De conversie is voltooid. Het bestand is opgeslagen als " & bestand, "Conversie voltooid", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Bv. een verplicht veld dat niet is gekoppeld.
            MessageBox.Show("De conversie is mislukt: " & ex.Message, "Fout bij converteren", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' Een demolicentie herkent men aan "DEMO" in de code; verlopen is wat de licentiecontrole niet aanvaardt.
    Public Sub CheckIfLicenseIsDemo()
        isDemo = My.Settings.txtKeyToValidate.Contains("DEMO")
        ' True only for a demo code that fails validation.
        demoexpired = isDemo AndAlso Not validatie.ValidateLicense(My.Settings.txtKeyToValidate, My.Settings.txtVKClientName)
    End Sub

    Public Sub CheckIfLicenseExpired()
        ' True only for a non-demo code that fails validation, so at most one of the two expiry
        ' flags is ever set.
        licenseexpired = Not isDemo AndAlso Not validatie.ValidateLicense(My.Settings.txtKeyToValidate, My.Settings.txtVKClientName)
    End Sub

    Private Sub mnuConfiguratieOpslaan_Click(sender As Object, e As EventArgs) Handles mnuConfiguratieOpslaan.Click
        ' Without a type there are no tabs or fields to store.
        If cmbBestandstype.SelectedItem Is Nothing Then Return
        ' InputBox returns "" on Cancel, so cancelling or entering only spaces saves nothing.
        Dim naam As String = InputBox("Geef een naam voor deze configuratie:", "Configuratie opslaan").Trim()
        If naam <> "" Then SaveConfig(naam)
    End Sub

    ''' <summary>
    ''' Voegt de huidige koppeling toe aan configuraties.xml in SaveConfigLocation: het bestandstype, de
    ''' extra tabbladen en elk gekoppeld veld en aangevinkt vakje.
    ''' </summary>
    Public Sub SaveConfig(ByVal naam As String)
        ' The file is read again into a new dataset, so the new entry is added to the stored
        ' configurations instead of replacing them.
        dsEXCEL_CONFIG = New EXCEL_CONFIG
        Dim bestand As String = SaveConfigLocation + "\configuraties.xml"
        If IO.File.Exists(bestand) Then dsEXCEL_CONFIG.ReadXml(bestand)
        ' All configurations hang under one CONFIGURATIES row, which is created when the file is
        ' new or has no such row.
        If dsEXCEL_CONFIG.CONFIGURATIES.Count = 0 Then dsEXCEL_CONFIG.CONFIGURATIES.AddCONFIGURATIESRow()
        ' The timestamp is stored as text in dd-MM-yyyy HH:mm format.
        Dim configuratie = dsEXCEL_CONFIG.CONFIGURATIE.AddCONFIGURATIERow(naam, CStr(cmbBestandstype.SelectedItem), Now.ToString("dd-MM-yyyy HH:mm"), dsEXCEL_CONFIG.CONFIGURATIES(0))
        ' One TABS and one VELDEN parent row per configuration group its extra tabs and its field
        ' values.
        Dim tabs = dsEXCEL_CONFIG.TABS.AddTABSRow(configuratie)
        Dim velden = dsEXCEL_CONFIG.VELDEN.AddVELDENRow(configuratie)
        For Each tab As TabPage In comboboxTabControl.TabPages
            ' A tab counts as extra when its Name starts with an extra-tab keyword. Base tabs are
            ' not stored, because selecting the type rebuilds them. Followers are stored too, and
            ' LoadConfig skips them.
            If extraSoorten.Keys.Any(Function(k) tab.Name.StartsWith(k)) Then dsEXCEL_CONFIG.TAB.AddTABRow(tab.Name, tabs)
            For Each c As Control In tab.Controls
                ' Only mapped dropdowns (a non-empty selection) and checked checkboxes are stored,
                ' so every other field keeps its rebuilt default when the configuration is loaded.
                If TypeOf c Is LabelDropDown.LabelDropDown AndAlso CType(c, LabelDropDown.LabelDropDown).ComboSelected <> "" Then
                    dsEXCEL_CONFIG.VELD.AddVELDRow(c.Name, CType(c, LabelDropDown.LabelDropDown).ComboSelected, velden)
                ElseIf TypeOf c Is CheckBox AndAlso CType(c, CheckBox).Checked Then
                    ' Stored as "True", which LoadConfig turns back into Checked with CBool.
                    dsEXCEL_CONFIG.VELD.AddVELDRow(c.Name, "True", velden)
                End If
            Next
        Next
        ' The whole file is rewritten, with the XML comment placed before the dataset content.
        Using writer As Xml.XmlWriter = Xml.XmlWriter.Create(bestand, xmlFileSettings)
            writer.WriteComment("Configuraties voor Excel2King, dit bestand niet verwijderen of verplaatsen!")
            dsEXCEL_CONFIG.WriteXml(writer)
        End Using
    End Sub

    Private Sub mnuConfiguratieLaden_Click(sender As Object, e As EventArgs) Handles mnuConfiguratieLaden.Click
        ' Using disposes the dialog after it closes.
        Using laden As New frmLoadConfig
            laden.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Zet de configuratie met dit CONFIGURATIE_Id (uit dsEXCEL_CONFIG) terug: het bestandstype, de extra
    ''' tabbladen en de koppelingen. False als dat niet (helemaal) lukt, bv. als een opgeslagen kolom niet
    ''' in het Excel-blad staat; die koppeling blijft dan leeg.
    ''' </summary>
    Public Function LoadConfig(ByVal id As Integer) As Boolean
        ' Rows.Find searches by primary key, so the id must be a CONFIGURATIE_Id in the
        ' dsEXCEL_CONFIG held now. A type that is no longer offered also makes the load fail.
        Dim configuratie = CType(dsEXCEL_CONFIG.CONFIGURATIE.Rows.Find(id), EXCEL_CONFIG.CONFIGURATIERow)
        If configuratie Is Nothing OrElse Not cmbBestandstype.Items.Contains(configuratie.BESTANDSTYPE) Then Return False
        ' Ook bij hetzelfde bestandstype worden de tabbladen opnieuw gebouwd, zonder extra tabbladen en koppelingen.
        If CStr(cmbBestandstype.SelectedItem) = configuratie.BESTANDSTYPE Then cmbBestandstype_SelectedIndexChanged(Nothing, Nothing)
        ' For a different type this raises SelectedIndexChanged, which rebuilds the tabs and the
        ' extraSoorten and volgers tables used below.
        cmbBestandstype.SelectedItem = configuratie.BESTANDSTYPE
        For Each tabs In configuratie.GetTABSRows()
            For Each extraTab In tabs.GetTABRows()
                ' A saved name such as "naw_vrextra2" maps back to its keyword. Adding the tabs
                ' again in stored order numbers them 1, 2 and so on, matching the saved field
                ' names.
                Dim soort = extraSoorten.Keys.First(Function(k) extraTab.TABNAAM.StartsWith(k))
                ' ContainsValue finds followers, which VoegExtraTabToe adds along with their lead;
                ' adding them here as well would create a second copy.
                If Not volgers.ContainsValue(soort) Then VoegExtraTabToe(soort)   ' een volger komt met zijn soort mee
            Next
        Next
        Dim gelukt As Boolean = True
        For Each velden In configuratie.GetVELDENRows()
            For Each veld In velden.GetVELDRows()
                ' Searches all tabs recursively and uses the first control that has the saved
                ' Name.
                Dim gevonden = comboboxTabControl.Controls.Find(veld.VELDNAAM, True)
                If gevonden.Length = 0 Then
                    ' A saved field with no matching control only marks the load as incomplete;
                    ' the loop goes on.
                    gelukt = False
                ElseIf TypeOf gevonden(0) Is CheckBox Then
                    CType(gevonden(0), CheckBox).Checked = CBool(veld.VELDWAARDE)
                ElseIf excelDataSet.Tables.Count > 0 AndAlso excelDataSet.Tables(0).Columns.Contains(veld.VELDWAARDE) Then
                    CType(gevonden(0), LabelDropDown.LabelDropDown).ComboSelected = veld.VELDWAARDE
                Else
                    gelukt = False
                End If
            Next
        Next
        ' Even when this is False, every mapping that could be restored stays in place.
        Return gelukt
    End Function

    Private Sub mnuInstellingen_Click(sender As Object, e As EventArgs) Handles mnuInstellingen.Click
        ' Using disposes the settings dialog after it closes.
        Using instellingen As New Configuratie
            instellingen.ShowDialog()
        End Using
    End Sub

    Private Sub mnuAfsluiten_Click(sender As Object, e As EventArgs) Handles mnuAfsluiten.Click
        Me.Close()
    End Sub

End Class
