Imports System.IO

''' <summary>
''' Checks the NAWCrediteuren and NAWRelaties exports. A row with a creditor or relation number
''' starts a CREDITEUR or RELATIE element. Addresses, contact persons, bank accounts, selection
''' codes and free fields from that row, or from following rows without such a number, are nested
''' under it. Relaties exports also ask for the relatiebestandnummer through UserQuestion, which
''' ExporteerRelaties answers.
''' </summary>
Public Class CrediteurenRelatiesTests

    <Fact>
    Public Sub NAWCrediteuren_export_nest_crediteuren_met_adres_contact_en_extra_bank()
        ' The second row has no street, so it gets no NAW_VESTIGINGADRES at all; the VEST_ADR_
        ' fields are written as ADR_ elements inside that address.
        Dim scherm = Begin("NAWCrediteuren", {"Nr", "Zoek", "Straat", "CpNr", "Naam", "Iban"},
                           {1001, "ALFA", "Dorpsstraat 1", 1, "Jansen", "NL01"}, {1002, "BETA", Nothing, 2, "Pietersen", "NL02"})
        Koppel(scherm, "CRED_NAW_NUMMER", "Nr")
        Koppel(scherm, "CRED_NAW_ZOEKCODE", "Zoek")
        Koppel(scherm, "VEST_ADR_STRAAT", "Straat")
        Koppel(scherm, "CP_NUMMER", "CpNr")
        Koppel(scherm, "CP_ACHTERNAAM", "Naam")
        scherm.VoegExtraTabToe("naw_bankextra")
        ' The bank account sits on the extra tab, yet each creditor still gets one
        ' NAW_BANKREKENING whose element carries the plain name BANK_REKENINGNUMMER.
        Koppel(scherm, "BANK_REKENINGNUMMER1", "Iban")

        Dim crediteuren = ExporteerXml(scherm).Root.Element("CREDITEUREN").Elements("CREDITEUR").ToList()

        Assert.Equal(2, crediteuren.Count)
        ' CRED_NAW_NUMMER comes out as NAW_NUMMER, without the CRED_ prefix.
        Assert.Equal("1001", crediteuren(0).Element("NAW_NUMMER").Value)
        Assert.Equal("BETA", crediteuren(1).Element("NAW_ZOEKCODE").Value)
        Assert.Equal("Dorpsstraat 1", crediteuren(0).Element("NAW_VESTIGINGADRES").Element("ADR_STRAAT").Value)
        Assert.Null(crediteuren(1).Element("NAW_VESTIGINGADRES"))
        Assert.Equal("Pietersen", crediteuren(1).Element("NAW_CONTACTPERSONEN").Element("NAW_CONTACTPERSOON").Element("CP_ACHTERNAAM").Value)
        Assert.Equal({"NL01", "NL02"}, crediteuren.Select(Function(c) c.Element("NAW_BANKREKENINGEN").Element("NAW_BANKREKENING").Element("BANK_REKENINGNUMMER").Value))
    End Sub

    <Fact>
    Public Sub NAWRelaties_export_vraagt_het_relatiebestandnummer_en_nest_relaties()
        Dim scherm = Begin("NAWRelaties", {"Nr", "Zoek", "Plaats", "CpNr", "Naam", "Selectie"},
                           {5, "GAMMA", "Delft", 1, "de Vries", "A"}, {6, "DELTA", "Gouda", 2, "Bakker", "B"})
        Koppel(scherm, "REL_NAW_NUMMER", "Nr")
        Koppel(scherm, "REL_NAW_ZOEKCODE", "Zoek")
        Koppel(scherm, "CORR_ADR_WOONPLAATS", "Plaats")
        Koppel(scherm, "CP_NUMMER", "CpNr")
        Koppel(scherm, "CP_ACHTERNAAM", "Naam")
        scherm.VoegExtraTabToe("naw_selectieextra")
        Koppel(scherm, "NAW_SELECTIECODE1", "Selectie")

        ' The answer typed into the question window is written once, as RELATIEBESTANDNUMMER
        ' directly under RELATIES, next to the RELATIE elements.
        Dim relaties = ExporteerRelaties(scherm, "42").Root.Element("RELATIES")
        Assert.Equal("42", relaties.Element("RELATIEBESTANDNUMMER").Value)
        Dim relatie = relaties.Elements("RELATIE").ToList()
        Assert.Equal({"GAMMA", "DELTA"}, relatie.Select(Function(r) r.Element("NAW_ZOEKCODE").Value))
        ' CORR_ADR_ fields end up under NAW_CORRESPONDENTIEADRES.
        Assert.Equal("Gouda", relatie(1).Element("NAW_CORRESPONDENTIEADRES").Element("ADR_WOONPLAATS").Value)
        Assert.Equal("de Vries", relatie(0).Element("NAW_CONTACTPERSONEN").Element("NAW_CONTACTPERSOON").Element("CP_ACHTERNAAM").Value)
        Assert.Equal({"A", "B"}, relatie.Select(Function(r) r.Element("NAW_SELECTIES").Element("NAW_SELECTIE").Element("NAW_SELECTIECODE").Value))
    End Sub

    <Fact>
    Public Sub Annuleren_van_het_relatiebestandnummer_schrijft_geen_bestand()
        Dim scherm = Begin("NAWRelaties", {"Nr"}, {5})
        Koppel(scherm, "REL_NAW_NUMMER", "Nr")

        Using vensters = BeantwoordVensters(Sub(f)
                                                ' The question window is cancelled and any other
                                                ' window is closed.
                                                If TypeOf f Is UserQuestion Then CType(f, UserQuestion).btnCancel.PerformClick() Else f.Close()
                                            End Sub)
            ' A cancelled question makes Exporteer return Nothing, after a second window with an
            ' empty title has been shown.
            Assert.Null(scherm.Exporteer())
            Assert.Equal({"Relatiebestandnummer", ""}, vensters.Titels)
        End Using

        Assert.True(scherm.importCancelled)
        Assert.Empty(Directory.GetFiles(scherm.SaveFileLocation, "*.xml"))
    End Sub

    <Fact>
    Public Sub Verwijdermarkering_1_zet_action_delete_op_de_selectiecodes()
        ' Sel feeds both the relation-level selection code and the contact's selection code, and
        ' Weg feeds both delete marks. The first row therefore marks both containers with the
        ' delete action, and the second, with "0", marks neither.
        Dim scherm = Begin("NAWCrediteuren", {"Nr", "Sel", "CpNr", "Weg"}, {1, "KLA", 1, "1"}, {2, "LEV", 2, "0"})
        Koppel(scherm, "CRED_NAW_NUMMER", "Nr")
        Koppel(scherm, "NAW_SELECTIECODE", "Sel")
        Koppel(scherm, "VERWIJDERSELECTIECODE", "Weg")
        Koppel(scherm, "CP_NUMMER", "CpNr")
        Koppel(scherm, "CP_SELECTIECODE", "Sel")
        Koppel(scherm, "VERWIJDERCPSELECTIECODE", "Weg")

        Dim crediteuren = ExporteerXml(scherm).Root.Element("CREDITEUREN").Elements("CREDITEUR").ToList()

        Assert.Equal("delete", crediteuren(0).Element("NAW_SELECTIES").Attribute("action").Value)
        Assert.Equal("KLA", crediteuren(0).Element("NAW_SELECTIES").Element("NAW_SELECTIE").Element("NAW_SELECTIECODE").Value)
        ' The contact's selections sit inside the contact person, so they are found by searching
        ' all descendants rather than a direct child.
        Assert.Equal("delete", crediteuren(0).Descendants("CP_SELECTIES").Single().Attribute("action").Value)
        Assert.Null(crediteuren(1).Element("NAW_SELECTIES").Attribute("action"))
        Assert.Null(crediteuren(1).Descendants("CP_SELECTIES").Single().Attribute("action"))
    End Sub

    <Fact>
    Public Sub Regel_zonder_relatie_hangt_zijn_onderdelen_onder_de_vorige_relatie()
        ' The second row has no relation number, so its contact person and bank account join
        ' relation 5 and only one RELATIE is written.
        Dim scherm = Begin("NAWRelaties", {"Nr", "CpNr", "Iban"}, {5, 1, "NL01"}, {Nothing, 2, "NL02"})
        Koppel(scherm, "REL_NAW_NUMMER", "Nr")
        Koppel(scherm, "CP_NUMMER", "CpNr")
        Koppel(scherm, "BANK_REKENINGNUMMER", "Iban")

        Dim relatie = ExporteerRelaties(scherm, "1").Root.Element("RELATIES").Elements("RELATIE").Single()

        Assert.Equal({"1", "2"}, relatie.Element("NAW_CONTACTPERSONEN").Elements("NAW_CONTACTPERSOON").Select(Function(c) c.Element("CP_NUMMER").Value))
        Assert.Equal({"NL01", "NL02"}, relatie.Element("NAW_BANKREKENINGEN").Elements("NAW_BANKREKENING").Select(Function(b) b.Element("BANK_REKENINGNUMMER").Value))
    End Sub

    ' An extra free-field tab after an extra address: its container is added once, under that address
    ' (Relaties added the same row twice, Crediteuren left an empty container), and a Relaties GETAL
    ' box takes the column type from its own dataset.
    <Theory>
    <InlineData("NAWCrediteuren", "CRED_", "BEST_")>
    <InlineData("NAWRelaties", "REL_", "VERZ_")>
    Public Sub Extra_vrije_rubriek_bij_extra_adres_krijgt_een_container(type As String, hoofd As String, adres As String)
        ' Both types write the extra address as NAW_VERZENDADRES: it comes from BEST_ fields for
        ' creditors and VERZ_ fields for relations, each with its matching extra address tab
        ' below.
        Dim scherm = Begin(type, {"Nr", "AdrNr", "AdrNr2", "Vr"}, {5, 1, 2, "12,5"})
        Koppel(scherm, hoofd & "NAW_NUMMER", "Nr")
        Koppel(scherm, adres & "ADR_NUMMER", "AdrNr")
        scherm.VoegExtraTabToe(If(type = "NAWRelaties", "naw_verzendadrextra", "naw_besteladrextra"))
        Koppel(scherm, adres & "ADR_NUMMER1", "AdrNr2")
        scherm.VoegExtraTabToe("naw_verzvrextra")
        Koppel(scherm, "ADR_VRIJERUBRIEK1", "Vr")
        ' The GETAL box of the extra free-field tab turns the decimal comma into a point in the
        ' output.
        Vink(scherm, "ADR_CHCK_VRIJERUBRIEK_GETAL1")
        scherm.dsKING_CREDITEUREN = Nothing

        Dim adressen = If(type = "NAWRelaties", ExporteerRelaties(scherm, "1"), ExporteerXml(scherm)).Descendants("NAW_VERZENDADRES").ToList()

        ' The free field belongs to the second address only; the first address, from the base tab,
        ' must have no ADR_VRIJERUBRIEKEN element.
        Assert.Null(adressen(0).Element("ADR_VRIJERUBRIEKEN"))
        Assert.Equal("12.5", adressen(1).Elements("ADR_VRIJERUBRIEKEN").Single().Element("ADR_VRIJERUBRIEK").Element("ADR_VRIJERUBRIEK_WAARDE").Value)
    End Sub

    ' A row without creditor, address or contact person continues the previous creditor: a value on an
    ' extra address free-field tab or an extra function tab joins the previous address or contact person,
    ' as on the fixed tabs, instead of a container under an address or person that was never added.
    <Fact>
    Public Sub Regel_zonder_crediteur_hangt_extra_vrije_rubrieken_functie_selectie_en_bank_onder_de_vorige()
        ' The second row has values only on the extra tabs and none for creditor, address or
        ' contact, so every one of them must join the entries of the first row.
        Dim scherm = Begin("NAWCrediteuren", {"Nr", "AdrNr", "CpNr", "Vr", "Fn", "CpVr", "Sel", "Iban"}, {1, 1, 1, "a", 10, "c", "S1", "NL01"}, {Nothing, Nothing, Nothing, "b", 20, "d", "S2", "NL02"})
        Koppel(scherm, "CRED_NAW_NUMMER", "Nr")
        Koppel(scherm, "BEST_ADR_NUMMER", "AdrNr")
        Koppel(scherm, "CP_NUMMER", "CpNr")
        scherm.VoegExtraTabToe("naw_verzvrextra")
        Koppel(scherm, "ADR_VRIJERUBRIEK1", "Vr")
        scherm.VoegExtraTabToe("naw_cpfunctieextra")
        Koppel(scherm, "CP_FUNCTIENUMMER1", "Fn")
        scherm.VoegExtraTabToe("naw_cpvrextra")
        Koppel(scherm, "CP_VRIJERUBRIEK1", "CpVr")
        scherm.VoegExtraTabToe("naw_cpselectieextra")
        Koppel(scherm, "CP_SELECTIECODE1", "Sel")
        scherm.VoegExtraTabToe("naw_bankextra")
        Koppel(scherm, "BANK_REKENINGNUMMER1", "Iban")

        ' One CREDITEUR is expected, with a single container per kind that holds both rows' values
        ' in row order.
        Dim crediteur = ExporteerXml(scherm).Descendants("CREDITEUR").Single()

        Assert.Equal({"a", "b"}, crediteur.Descendants("ADR_VRIJERUBRIEKEN").Single().Descendants("ADR_VRIJERUBRIEK_WAARDE").Select(Function(w) w.Value))
        Assert.Equal({"10", "20"}, crediteur.Descendants("CP_FUNCTIES").Single().Descendants("CP_FUNCTIENUMMER").Select(Function(f) f.Value))
        Assert.Equal({"c", "d"}, crediteur.Descendants("CP_VRIJERUBRIEKEN").Single().Descendants("CP_VRIJERUBRIEK_WAARDE").Select(Function(w) w.Value))
        Assert.Equal({"S1", "S2"}, crediteur.Descendants("CP_SELECTIES").Single().Descendants("CP_SELECTIECODE").Select(Function(c) c.Value))
        Assert.Equal({"NL01", "NL02"}, crediteur.Descendants("NAW_BANKREKENINGEN").Single().Descendants("BANK_REKENINGNUMMER").Select(Function(b) b.Value))
    End Sub

    ' A row without creditor data continues the last creditor added, also when that creditor has no bank
    ' account yet: its bank account and establishment address go under it, and an extra-tab bank account
    ' in a later such row goes under the second creditor, not under the first one's container.
    <Fact>
    Public Sub Regel_zonder_crediteur_krijgt_zijn_container_onder_de_vorige_crediteur()
        ' The rows are: creditor 1; a row without number carrying a base-tab bank account and a
        ' street; creditor 2 with a selection code; and a row without number with a selection code
        ' and an extra-tab bank account.
        Dim scherm = Begin("NAWCrediteuren", {"Nr", "Iban", "Sel", "Iban2", "Straat"},
                           {1, Nothing, Nothing, Nothing, Nothing}, {Nothing, "NL01", Nothing, Nothing, "Dorp 1"}, {2, Nothing, "S2", Nothing, Nothing}, {Nothing, Nothing, "S4", "NL04", Nothing})
        Koppel(scherm, "CRED_NAW_NUMMER", "Nr")
        Koppel(scherm, "VEST_ADR_STRAAT", "Straat")
        Koppel(scherm, "BANK_REKENINGNUMMER", "Iban")
        Koppel(scherm, "NAW_SELECTIECODE", "Sel")
        scherm.VoegExtraTabToe("naw_bankextra")
        Koppel(scherm, "BANK_REKENINGNUMMER1", "Iban2")

        Dim crediteuren = ExporteerXml(scherm).Descendants("CREDITEUR").ToList()

        ' Creditor 1 gets the second row's bank account and street and no selections; creditor 2
        ' gets both selection codes in one container plus the extra-tab bank account.
        Assert.Equal({"NL01"}, crediteuren(0).Descendants("BANK_REKENINGNUMMER").Select(Function(b) b.Value))
        Assert.Null(crediteuren(0).Element("NAW_SELECTIES"))
        Assert.Equal({"S2", "S4"}, crediteuren(1).Elements("NAW_SELECTIES").Single().Descendants("NAW_SELECTIECODE").Select(Function(s) s.Value))
        Assert.Equal({"NL04"}, crediteuren(1).Elements("NAW_BANKREKENINGEN").Single().Descendants("BANK_REKENINGNUMMER").Select(Function(b) b.Value))
        Assert.Equal("Dorp 1", crediteuren(0).Element("NAW_VESTIGINGADRES").Element("ADR_STRAAT").Value)
    End Sub

    <Fact>
    Public Sub Geen_datum_in_de_vrije_rubriek_DATUM_geeft_de_foutmelding_en_Ja_gaat_door()
        ' The first row's date cell holds a word that is not a date, which raises the conversion
        ' error window.
        Dim scherm = Begin("NAWRelaties", {"Nr", "NAW_VRIJERUBRIEK_Datum"}, {5, "morgen"}, {6, "2024-03-04"})
        Koppel(scherm, "REL_NAW_NUMMER", "Nr")
        Koppel(scherm, "NAW_VRIJERUBRIEK", "NAW_VRIJERUBRIEK_Datum")
        Vink(scherm, "NAW_CHCK_VRIJERUBRIEK_DATUM")

        Using vensters = BeantwoordVensters(Sub(f)
                                                ' The question window gets the number 1 and OK; any
                                                ' other window, such as the error window, is
                                                ' answered Yes so the export continues.
                                                If TypeOf f Is UserQuestion Then CType(f, UserQuestion).Answer.Text = "1" : CType(f, UserQuestion).btnOK.PerformClick() Else f.DialogResult = DialogResult.Yes
                                            End Sub)
            ' ExporteerXml is called here instead of ExporteerRelaties, because that helper casts
            ' every window to UserQuestion and would fail on the error window.
            Dim relatie = ExporteerXml(scherm).Descendants("RELATIE").ToList()
            Assert.Contains("Fout bij converteren", vensters.Titels)
            Assert.Equal({"5", "6"}, relatie.Select(Function(r) r.Element("NAW_NUMMER").Value))
            ' Both relations are written, but the bad date leaves relation 5 without a free-field
            ' value.
            Assert.Equal({"2024-03-04"}, relatie.Descendants("NAW_VRIJERUBRIEK_WAARDE").Select(Function(w) w.Value))
        End Using
    End Sub

    <Fact>
    Public Sub Lange_zoekcode_van_een_relatie_wordt_op_10_tekens_afgekapt()
        ' The fourteen-character search code keeps only its first ten characters.
        Dim scherm = Begin("NAWRelaties", {"Nr", "Zoek"}, {5, "GEMEENTEZWOLLE"})
        Koppel(scherm, "REL_NAW_NUMMER", "Nr")
        Koppel(scherm, "REL_NAW_ZOEKCODE", "Zoek")

        Dim relatie = ExporteerRelaties(scherm, "1").Root.Element("RELATIES").Element("RELATIE")

        Assert.Equal("GEMEENTEZW", relatie.Element("NAW_ZOEKCODE").Value)
    End Sub

    ' Zo ook met alleen extra tabbladen: een extra functie zonder contact op de regel en een extra contact.
    <Fact>
    Public Sub Regel_zonder_relatie_met_alleen_extra_tabbladen_hangt_onder_de_vorige_relatie()
        ' Relation 5 has contact 1 with function 3. The second row holds only an extra-tab
        ' function, which joins contact 1. The third row holds only an extra-tab contact, which
        ' becomes relation 5's second contact.
        Dim scherm = Begin("NAWRelaties", {"Nr", "CpNr", "Functie", "CpNr2", "Functie2"},
                           {5, 1, 3, Nothing, Nothing}, {Nothing, Nothing, Nothing, Nothing, 4}, {Nothing, Nothing, Nothing, 2, Nothing})
        Koppel(scherm, "REL_NAW_NUMMER", "Nr")
        Koppel(scherm, "CP_NUMMER", "CpNr")
        Koppel(scherm, "CP_FUNCTIENUMMER", "Functie")
        scherm.VoegExtraTabToe("naw_cpextra")
        scherm.VoegExtraTabToe("naw_cpfunctieextra")
        Koppel(scherm, "CP_NUMMER1", "CpNr2")
        Koppel(scherm, "CP_FUNCTIENUMMER1", "Functie2")

        Dim relatie = ExporteerRelaties(scherm, "1").Root.Element("RELATIES").Elements("RELATIE").Single()

        Dim contacten = relatie.Element("NAW_CONTACTPERSONEN").Elements("NAW_CONTACTPERSOON").ToList()
        Assert.Equal({"1", "2"}, contacten.Select(Function(c) c.Element("CP_NUMMER").Value))
        Assert.Equal({"3", "4"}, contacten(0).Descendants("CP_FUNCTIENUMMER").Select(Function(f) f.Value))
    End Sub

    ' A row without relation data continues the last relation added, also when that relation has no bank
    ' account or selection code yet: the base-tab bank account and the extra-tab selection codes go under
    ' it, in one container each (the bank account went under an earlier relation, the selection code
    ' stopped the export with an InvalidConstraintException).
    <Fact>
    Public Sub Regel_zonder_relatie_na_een_relatie_zonder_container_hangt_onder_die_relatie()
        ' Relation 5 gets a bank account and relation 6 gets nothing on its own row. The two rows
        ' without a number then bring a bank account, two selection codes and a place, and all of
        ' these must go under relation 6.
        Dim scherm = Begin("NAWRelaties", {"Nr", "Iban", "Sel", "Plaats"}, {5, "NL01", Nothing, Nothing}, {6, Nothing, Nothing, Nothing}, {Nothing, "NL02", "S1", Nothing}, {Nothing, Nothing, "S2", "Ede"})
        Koppel(scherm, "REL_NAW_NUMMER", "Nr")
        Koppel(scherm, "CORR_ADR_WOONPLAATS", "Plaats")
        Koppel(scherm, "BANK_REKENINGNUMMER", "Iban")
        scherm.VoegExtraTabToe("naw_selectieextra")
        Koppel(scherm, "NAW_SELECTIECODE1", "Sel")

        Dim relatie = ExporteerRelaties(scherm, "1").Descendants("RELATIE").ToList()

        Assert.Equal({"NL01"}, relatie(0).Descendants("BANK_REKENINGNUMMER").Select(Function(b) b.Value))
        Assert.Empty(relatie(0).Elements("NAW_SELECTIES"))
        Assert.Equal({"NL02"}, relatie(1).Elements("NAW_BANKREKENINGEN").Single().Descendants("BANK_REKENINGNUMMER").Select(Function(b) b.Value))
        Assert.Equal({"S1", "S2"}, relatie(1).Elements("NAW_SELECTIES").Single().Descendants("NAW_SELECTIECODE").Select(Function(c) c.Value))
        Assert.Equal("Ede", relatie(1).Element("NAW_CORRESPONDENTIEADRES").Element("ADR_WOONPLAATS").Value)
    End Sub

    ''' <summary>
    ''' Answers every window shown during the export with the given number and OK. The cast throws
    ''' on any window other than UserQuestion, so this helper suits only exports that show no other
    ''' window.
    ''' </summary>
    Private Shared Function ExporteerRelaties(scherm As MainForm, nummer As String) As XDocument
        Using BeantwoordVensters(Sub(f)
                                     CType(f, UserQuestion).Answer.Text = nummer
                                     CType(f, UserQuestion).btnOK.PerformClick()
                                 End Sub)
            Return ExporteerXml(scherm)
        End Using
    End Function

End Class
