Imports System.IO

''' <summary>Configuraties opslaan, laden en verwijderen, en de licentiecontrole voor het converteren.</summary>
Public Class ConfiguratieTests

    ''' <summary>
    ''' Builds an Artikelen form with the extra EAN tab, three links and the DATUM box checked, then
    ''' saves that state once per name, so the saved configurations differ only in their name.
    ''' </summary>
    Private Function MaakConfiguraties(ByVal ParamArray namen As String()) As MainForm
        Dim scherm = Begin("Artikelen", {"Nummer", "EAN2", "ART_VRIJERUBRIEK_Datum"}, {"A1", "871", "2024-01-01"})
        ' Stored without a trailing separator, because the path to configuraties.xml is built by
        ' appending the separator to it.
        scherm.SaveConfigLocation = NieuweMap().TrimEnd(Path.DirectorySeparatorChar)
        scherm.VoegExtraTabToe("art_eanextra")
        Koppel(scherm, "ART_NUMMER", "Nummer")
        Koppel(scherm, "ART_EANCODE_EANCODE1", "EAN2")
        Koppel(scherm, "ART_VRIJERUBRIEK", "ART_VRIJERUBRIEK_Datum")
        Vink(scherm, "ART_CHCK_VRIJERUBRIEK_DATUM")
        For Each naam In namen
            scherm.SaveConfig(naam)
        Next
        Return scherm
    End Function

    ' Opent frmLoadConfig zoals het menu, kiest de regel met deze naam en drukt op de knop.
    Private Sub KiesInLijst(ByVal naam As String, ByVal knop As Func(Of frmLoadConfig, Button))
        Dim laden As New frmLoadConfig
        laden.Show()
        ' Column 1 of the grid holds the configuration name; the current cell is placed in column
        ' 0 of that row so the button acts on it.
        laden.DataGridView1.CurrentCell = laden.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = naam).Cells(0)
        knop(laden).PerformClick()
        laden.Dispose()
    End Sub

    <Fact>
    Public Sub Opslaan_en_na_herstart_laden_zet_tabbladen_en_koppelingen_terug()
        Dim scherm = MaakConfiguraties("Mijn koppeling")
        Dim configMap = scherm.SaveConfigLocation, blad = scherm.SaveFileLocation & "blad.xlsx"
        scherm.Dispose()
        ' Clearing the default form instance makes the next MainForm start fresh, as after a
        ' restart, with only the configuration folder set again by hand.
        Excel2King20.My.MyProject.Forms.MainForm = Nothing

        scherm = Hoofdscherm
        scherm.SaveConfigLocation = configMap
        scherm.cmbBestandstype.SelectedItem = "Artikelen"
        scherm.OpenExcel(blad)
        ' The state before loading differs on purpose: an extra tab already exists and the base
        ' EAN field is linked. The asserts therefore show that loading rebuilds the tabs, giving
        ' one art_eanextra1 and no art_eanextra2, and clears links the configuration lacks.
        scherm.VoegExtraTabToe("art_eanextra")
        Koppel(scherm, "ART_EANCODE_EANCODE", "EAN2")
        KiesInLijst("Mijn koppeling", Function(laden) laden.Button1)

        Assert.Equal("Artikelen", scherm.cmbBestandstype.SelectedItem)
        Assert.True(scherm.comboboxTabControl.TabPages.ContainsKey("art_eanextra1"))
        Assert.False(scherm.comboboxTabControl.TabPages.ContainsKey("art_eanextra2"))
        Dim veld = Function(naam As String) CType(scherm.comboboxTabControl.Controls.Find(naam, True)(0), LabelDropDown.LabelDropDown).ComboSelected
        Assert.Equal("Nummer", veld("ART_NUMMER"))
        Assert.Equal("EAN2", veld("ART_EANCODE_EANCODE1"))
        Assert.Equal("ART_VRIJERUBRIEK_Datum", veld("ART_VRIJERUBRIEK"))
        Assert.Equal("", veld("ART_EANCODE_EANCODE"))
        Assert.True(scherm.ART_CHCK_VRIJERUBRIEK_DATUM.Checked)
        Assert.False(scherm.ART_CHCK_VRIJERUBRIEK_GETAL.Checked)
    End Sub

    <Fact>
    Public Sub Laden_geeft_False_bij_onbekend_id_of_ontbrekende_kolom()
        Dim scherm = MaakConfiguraties("Eerste")
        Assert.False(scherm.LoadConfig(99))

        ' The new workbook has only the Nummer column, so the saved link to EAN2 cannot be
        ' restored and LoadConfig(0) returns False. The asserts then expect Nummer still linked
        ' and the extra-tab EAN field empty.
        SchrijfXlsx(scherm.SaveFileLocation & "ander.xlsx", {New Object() {"Nummer"}, New Object() {"B"}})
        scherm.OpenExcel(scherm.SaveFileLocation & "ander.xlsx")
        Assert.False(scherm.LoadConfig(0))
        Assert.Equal("Nummer", CType(scherm.comboboxTabControl.Controls.Find("ART_NUMMER", True)(0), LabelDropDown.LabelDropDown).ComboSelected)
        Assert.Equal("", CType(scherm.comboboxTabControl.Controls.Find("ART_EANCODE_EANCODE1", True)(0), LabelDropDown.LabelDropDown).ComboSelected)
    End Sub

    <Fact>
    Public Sub Verwijderen_schrijft_het_bestand_zonder_de_gekozen_regels()
        Dim scherm = MaakConfiguraties("A", "B", "C")
        Dim laden As New frmLoadConfig
        laden.Show()
        For Each naam In {"B", "C"}
            ' Each name is looked up again before its Button3 click; after both deletions, the
            ' file keeps only A.
            laden.DataGridView1.CurrentCell = laden.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = naam).Cells(0)
            laden.Button3.PerformClick()
        Next
        laden.Dispose()

        Dim namen = XDocument.Load(scherm.SaveConfigLocation & Path.DirectorySeparatorChar & "configuraties.xml").Descendants("CONFIGNAAM").Select(Function(n) n.Value)
        Assert.Equal({"A"}, namen)
    End Sub

    <Fact>
    Public Sub Converteren_weigert_zonder_geldige_licentie()
        Dim scherm = Begin("Kostenplaatsen", {"Nummer"}, {1})
        Koppel(scherm, "KP_NUMMER", "Nummer")
        Excel2King20.My.Settings.txtVKClientName = "Klant"
        scherm.Show()
        For Each code In {"", "ABCD-1234", "ABCD-DEMO-1234"}
            Excel2King20.My.Settings.txtKeyToValidate = code
            ' Each window shown in the Using block is closed and its title collected, and exactly
            ' one licence error window must appear for each key.
            Using beantwoorder = BeantwoordVensters(Sub(venster) venster.Close())
                scherm.btnConverteer.PerformClick()
                Assert.Equal({"Fout met licentie"}, beantwoorder.Titels)
            End Using
        Next
        scherm.Hide()
        ' None of the three attempts may leave an export file behind.
        Assert.False(File.Exists(scherm.SaveFileLocation & "Kostenplaatsen.xml"))
    End Sub

    <Fact>
    Public Sub Instellingen_bewaren_de_exportmap_en_de_export_gaat_erheen()
        Dim scherm = Begin("Kostenplaatsen", {"Nummer"}, {1})
        Koppel(scherm, "KP_NUMMER", "Nummer")
        Dim map = NieuweMap().TrimEnd(Path.DirectorySeparatorChar) & "\"
        Try
            Using dialoog As New Configuratie, beantwoorder = BeantwoordVensters(Sub(venster) venster.Close())
                dialoog.Show()
                dialoog.txtSaveLocation.Text = map
                ' Saving the settings also shows the licence error window. The asserts after it
                ' still expect the export folder to be stored, both in the form and in the
                ' settings a new dialog reads.
                dialoog.btnSaveConfig.PerformClick()
                Assert.Equal({"Fout met licentie"}, beantwoorder.Titels)
            End Using
            Assert.Equal(map, scherm.SaveFileLocation)
            Using opnieuw As New Configuratie
                opnieuw.Show()
                Assert.Equal(map, opnieuw.txtSaveLocation.Text)
            End Using
            scherm.Exporteer()
            Assert.True(File.Exists(Path.Combine(map.TrimEnd("\"c), "Kostenplaatsen.xml")))
        Finally
            ' exportlocatie is a saved user setting, so it is emptied and saved again even when an
            ' assert fails; otherwise later runs would export to this temporary folder.
            Excel2King20.My.Settings.exportlocatie = ""
            Excel2King20.My.Settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub Laden_zonder_vinkje_laat_een_eerder_aangevinkt_vakje_leeg()
        Dim scherm = Begin("Artikelen", {"Nummer"}, {"A1"})
        scherm.SaveConfigLocation = NieuweMap().TrimEnd(Path.DirectorySeparatorChar)
        Koppel(scherm, "ART_NUMMER", "Nummer")
        scherm.SaveConfig("Zonder vinkje")
        ' The box is checked only after saving, so a successful load must uncheck it rather than
        ' leave it as it was.
        Vink(scherm, "ART_CHCK_VRIJERUBRIEK_GETAL")

        Assert.True(scherm.LoadConfig(0))
        Assert.False(scherm.ART_CHCK_VRIJERUBRIEK_GETAL.Checked)
    End Sub

End Class
