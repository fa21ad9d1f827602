Imports System.IO
Imports System.IO.Compression

' MainForm is één scherm met gedeelde toestand: de tests lopen na elkaar.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Hulp voor de tests: een klein .xlsx-blad maken, het hoofdscherm zoals de gebruiker het gebruikt
''' (bestandstype kiezen, blad openen, velden koppelen, exporteren) en modale vensters beantwoorden.
''' </summary>
Public Module TestHulp

    ''' <summary>De standaardinstantie van MainForm die ook de King*.vb-bestanden lezen.</summary>
    Public ReadOnly Property Hoofdscherm As MainForm
        Get
            Return Excel2King20.My.MyProject.Forms.MainForm
        End Get
    End Property

    Public Function NieuweMap() As String
        Dim map = Path.Combine(Path.GetTempPath(), "e2k-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(map)
        Return map & Path.DirectorySeparatorChar
    End Function

    ''' <summary>
    ''' Kiest op een nieuw hoofdscherm het bestandstype, schrijft een blad (rijen(0) = kolomnamen, Nothing = lege cel) en opent het.
    ''' De export gaat naar een nieuwe map.
    ''' </summary>
    Public Function Begin(ByVal bestandstype As String, ByVal ParamArray rijen As Object()()) As MainForm
        ' Elke test begint met een nieuw hoofdscherm, zonder extra tabbladen of vinkjes van een vorige.
        Excel2King20.My.MyProject.Forms.MainForm = Nothing
        Dim scherm = Hoofdscherm
        scherm.cmbBestandstype.SelectedItem = bestandstype
        Dim map = NieuweMap()
        SchrijfXlsx(map & "blad.xlsx", rijen)
        scherm.OpenExcel(map & "blad.xlsx")
        scherm.SaveFileLocation = map
        Return scherm
    End Function

    Public Sub Koppel(ByVal scherm As MainForm, ByVal veld As String, ByVal kolom As String)
        CType(scherm.comboboxTabControl.Controls.Find(veld, True)(0), LabelDropDown.LabelDropDown).ComboSelected = kolom
    End Sub

    Public Sub Vink(ByVal scherm As MainForm, ByVal naam As String)
        CType(scherm.comboboxTabControl.Controls.Find(naam, True)(0), CheckBox).Checked = True
    End Sub

    Public Function ExporteerXml(ByVal scherm As MainForm) As XDocument
        Return XDocument.Load(scherm.Exporteer())
    End Function

    ''' <summary>
    ''' Beantwoordt elk modaal venster dat opent zolang het resultaat niet is vrijgegeven: de actie krijgt
    ''' het venster en moet het sluiten (bv. DialogResult zetten). De titels worden bewaard in Titels.
    ''' </summary>
    Public Function BeantwoordVensters(ByVal actie As Action(Of Form)) As VensterBeantwoorder
        Return New VensterBeantwoorder(actie)
    End Function

    Public Class VensterBeantwoorder
        Implements IDisposable
        Public ReadOnly Titels As New List(Of String)
        Private WithEvents klok As New Timer With {.Interval = 100}
        Private ReadOnly actie As Action(Of Form)

        Public Sub New(ByVal actie As Action(Of Form))
            Me.actie = actie
            klok.Start()
        End Sub

        Private Sub klok_Tick(sender As Object, e As EventArgs) Handles klok.Tick
            For Each venster As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If venster.Modal Then
                    Titels.Add(venster.Text)
                    actie(venster)
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            klok.Dispose()
        End Sub
    End Class

    ''' <summary>Schrijft een .xlsx met één werkblad; tekst als inline string, getallen als getal.</summary>
    Public Sub SchrijfXlsx(ByVal bestand As String, ByVal rijen As Object()())
        Dim blad As New Text.StringBuilder("<worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main""><sheetData>")
        For r As Integer = 0 To rijen.Length - 1
            blad.AppendFormat("<row r=""{0}"">", r + 1)
            For k As Integer = 0 To rijen(r).Length - 1
                Dim cel = rijen(r)(k)
                Dim ref = ChrW(AscW("A"c) + k) & (r + 1)
                If cel Is Nothing Then Continue For
                If TypeOf cel Is String Then
                    blad.AppendFormat("<c r=""{0}"" t=""inlineStr""><is><t>{1}</t></is></c>", ref, Security.SecurityElement.Escape(CStr(cel)))
                Else
                    blad.AppendFormat(Globalization.CultureInfo.InvariantCulture, "<c r=""{0}""><v>{1}</v></c>", ref, cel)
                End If
            Next
            blad.Append("</row>")
        Next
        blad.Append("</sheetData></worksheet>")
        Dim delen As New Dictionary(Of String, String) From {
            {"[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
            {"_rels/.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
            {"xl/workbook.xml", "<workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships""><sheets><sheet name=""Blad1"" sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
            {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
            {"xl/worksheets/sheet1.xml", blad.ToString()}}
        Using zip = ZipFile.Open(bestand, ZipArchiveMode.Create)
            For Each deel In delen
                Using schrijver As New StreamWriter(zip.CreateEntry(deel.Key).Open())
                    schrijver.Write(deel.Value)
                End Using
            Next
        End Using
    End Sub

End Module
