Imports System.IO

''' <summary>
''' Tests the main form by building it over a small sheet, mapping form fields to sheet columns, and
''' then checking either the export or the form's own state. The tests cover the cost-centre XML
''' export, the value conversion in cleanUpData, how headers and empty cells are read into the
''' dataset and the dropdowns, cancelling on a conversion error, and the backslash export folder.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub Kostenplaatsen_export_schrijft_de_gekoppelde_cellen()
        ' The first number is numeric and the second is text; both must be written as plain text,
        ' and the unmapped third column must write nothing.
        Dim scherm = Begin("Kostenplaatsen", {"Nummer", "Naam", "Overig"}, {100, "Kantoor", "x"}, {"200", "Magazijn", Nothing})
        Koppel(scherm, "KP_NUMMER", "Nummer")
        Koppel(scherm, "KP_OMSCHRIJVING", "Naam")

        Dim plaatsen = ExporteerXml(scherm).Root.Element("KOSTENPLAATSEN").Elements("KOSTENPLAATS").ToList()

        Assert.Equal(2, plaatsen.Count)
        Assert.Equal("100", plaatsen(0).Element("KP_NUMMER").Value)
        Assert.Equal("Kantoor", plaatsen(0).Element("KP_OMSCHRIJVING").Value)
        Assert.Equal("Magazijn", plaatsen(1).Element("KP_OMSCHRIJVING").Value)
        Assert.Null(plaatsen(0).Element("KP_ZOEKCODE"))
    End Sub

    <Fact>
    Public Sub CleanUpData_zet_om_kort_in_en_weigert_foute_invoer()
        Dim scherm = Hoofdscherm
        ' Leading space is trimmed before cutting to length 10, so " Magazijn Noord" becomes
        ' "Magazijn N"; a length of -1 leaves the text uncut.
        Assert.Equal("Magazijn N", scherm.cleanUpData(" Magazijn Noord", "KP_ZOEKCODE", "System.String", 10))
        Assert.Equal("Magazijn Noord", scherm.cleanUpData("Magazijn Noord", "X", "System.String", -1))
        Assert.Equal("12", scherm.cleanUpData(12.0, "X", "System.String", -1))
        Assert.Equal(12.5D, scherm.cleanUpData(12.5, "X", "System.Decimal", -1))
        Assert.Equal(7, scherm.cleanUpData("7", "X", "System.Int32", -1))
        ' Bad input must raise an exception, never a default value: non-numeric text, a number too
        ' large for Int32, an empty cell where fixed-length text is asked for, and an unknown type
        ' name.
        Assert.Throws(Of InvalidCastException)(Function() scherm.cleanUpData("abc", "X", "System.Decimal", -1))
        Assert.Throws(Of InvalidCastException)(Function() scherm.cleanUpData(1.0E+20, "X", "System.Int32", -1))
        Assert.Throws(Of InvalidCastException)(Function() scherm.cleanUpData(DBNull.Value, "X", "System.String", 5))
        Assert.Throws(Of ArgumentException)(Function() scherm.cleanUpData("1", "X", "Geen.Type", -1))
    End Sub

    <Fact>
    Public Sub OpenExcel_leest_kopregel_en_lege_cellen()
        ' An empty header and a repeated header are both renamed to Kolom plus their 1-based
        ' position.
        Dim scherm = Begin("Kostenplaatsen", {"Nummer", Nothing, "Nummer"}, {1, Nothing, "b"})
        Dim tabel = scherm.excelDataSet.Tables(0)

        Assert.Equal({"Nummer", "Kolom2", "Kolom3"}, tabel.Columns.Cast(Of DataColumn).Select(Function(k) k.ColumnName))
        Assert.Equal(1, tabel.Rows.Count)
        Assert.Equal(DBNull.Value, tabel.Rows(0)(1))
        Assert.Equal("b", tabel.Rows(0)(2))
        Dim veld = CType(scherm.comboboxTabControl.Controls.Find("KP_NUMMER", True)(0), LabelDropDown.LabelDropDown)
        ' The list starts with an empty entry, and a fresh field is set to it, so the field begins
        ' unmapped.
        Assert.Equal({"", "Nummer", "Kolom2", "Kolom3"}, CType(veld.DataSource, List(Of excelHeader)).Select(Function(h) h.ColumnName))
        Assert.Equal("", veld.ComboSelected)
    End Sub

    <Fact>
    Public Sub Nee_bij_een_fout_annuleert_de_conversie_zonder_bestand()
        Dim scherm = Begin("Orders", {"Ordernr", "ORK_VRIJERUBRIEK_LEVERING"}, {1001, "2024-03-05"}, {1002, "morgen"})
        Koppel(scherm, "ORK_ORDERNUMMER", "Ordernr")
        Koppel(scherm, "ORK_VRIJERUBRIEK", "ORK_VRIJERUBRIEK_LEVERING")
        Vink(scherm, "ORK_CHCK_VRIJERUBRIEK_DATUM")

        ' The second row's text cannot become a date; after one error dialog answered No,
        ' Exporteer returns Nothing.
        Using beantwoorder = BeantwoordVensters(Sub(venster) venster.DialogResult = DialogResult.No)
            Assert.Null(scherm.Exporteer())
            Assert.Equal({"Fout bij converteren"}, beantwoorder.Titels)
        End Using
        Assert.False(File.Exists(scherm.SaveFileLocation & "Orders.xml"))
    End Sub

    <Fact>
    Public Sub Exportmap_backslash_is_de_map_van_het_programma()
        Dim scherm = Begin("Kostenplaatsen", {"Nummer"}, {1})
        Koppel(scherm, "KP_NUMMER", "Nummer")
        ' A lone backslash must resolve to the application's startup folder; Finally deletes the
        ' file so no file is left behind.
        scherm.SaveFileLocation = "\"
        Dim bestand = Path.Combine(Application.StartupPath, "Kostenplaatsen.xml")
        Try
            scherm.Exporteer()
            Assert.True(File.Exists(bestand))
        Finally
            File.Delete(bestand)
        End Try
    End Sub

End Class
