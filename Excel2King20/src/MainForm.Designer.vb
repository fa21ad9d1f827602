<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuBestand = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExcelOpenen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConfiguratieOpslaan = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConfiguratieLaden = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAfsluiten = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExtraTab = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInstellingen = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbBestandstype = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbWerkblad = New System.Windows.Forms.ComboBox()
        Me.comboboxTabControl = New System.Windows.Forms.TabControl()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.btnConverteer = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBestand, Me.mnuExtraTab, Me.mnuInstellingen})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(944, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuBestand
        '
        Me.mnuBestand.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExcelOpenen, Me.mnuConfiguratieOpslaan, Me.mnuConfiguratieLaden, Me.mnuAfsluiten})
        Me.mnuBestand.Name = "mnuBestand"
        Me.mnuBestand.Size = New System.Drawing.Size(61, 20)
        Me.mnuBestand.Text = "Bestand"
        '
        'mnuExcelOpenen
        '
        Me.mnuExcelOpenen.Name = "mnuExcelOpenen"
        Me.mnuExcelOpenen.Size = New System.Drawing.Size(200, 22)
        Me.mnuExcelOpenen.Text = "Excel-bestand openen..."
        '
        'mnuConfiguratieOpslaan
        '
        Me.mnuConfiguratieOpslaan.Name = "mnuConfiguratieOpslaan"
        Me.mnuConfiguratieOpslaan.Size = New System.Drawing.Size(200, 22)
        Me.mnuConfiguratieOpslaan.Text = "Configuratie opslaan..."
        '
        'mnuConfiguratieLaden
        '
        Me.mnuConfiguratieLaden.Name = "mnuConfiguratieLaden"
        Me.mnuConfiguratieLaden.Size = New System.Drawing.Size(200, 22)
        Me.mnuConfiguratieLaden.Text = "Configuratie laden..."
        '
        'mnuAfsluiten
        '
        Me.mnuAfsluiten.Name = "mnuAfsluiten"
        Me.mnuAfsluiten.Size = New System.Drawing.Size(200, 22)
        Me.mnuAfsluiten.Text = "Afsluiten"
        '
        'mnuExtraTab
        '
        Me.mnuExtraTab.Name = "mnuExtraTab"
        Me.mnuExtraTab.Size = New System.Drawing.Size(70, 20)
        Me.mnuExtraTab.Text = "Extra tab"
        '
        'mnuInstellingen
        '
        Me.mnuInstellingen.Name = "mnuInstellingen"
        Me.mnuInstellingen.Size = New System.Drawing.Size(80, 20)
        Me.mnuInstellingen.Text = "Instellingen"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Bestandstype:"
        '
        'cmbBestandstype
        '
        Me.cmbBestandstype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBestandstype.FormattingEnabled = True
        Me.cmbBestandstype.Location = New System.Drawing.Point(96, 32)
        Me.cmbBestandstype.Name = "cmbBestandstype"
        Me.cmbBestandstype.Size = New System.Drawing.Size(220, 21)
        Me.cmbBestandstype.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(340, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Werkblad:"
        '
        'cmbWerkblad
        '
        Me.cmbWerkblad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWerkblad.FormattingEnabled = True
        Me.cmbWerkblad.Location = New System.Drawing.Point(406, 32)
        Me.cmbWerkblad.Name = "cmbWerkblad"
        Me.cmbWerkblad.Size = New System.Drawing.Size(220, 21)
        Me.cmbWerkblad.TabIndex = 4
        '
        'comboboxTabControl
        '
        Me.comboboxTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboboxTabControl.Location = New System.Drawing.Point(12, 62)
        Me.comboboxTabControl.Multiline = True
        Me.comboboxTabControl.Name = "comboboxTabControl"
        Me.comboboxTabControl.SelectedIndex = 0
        Me.comboboxTabControl.Size = New System.Drawing.Size(920, 540)
        Me.comboboxTabControl.TabIndex = 5
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 612)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(800, 23)
        Me.ProgressBar1.TabIndex = 6
        '
        'btnConverteer
        '
        Me.btnConverteer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConverteer.Location = New System.Drawing.Point(822, 612)
        Me.btnConverteer.Name = "btnConverteer"
        Me.btnConverteer.Size = New System.Drawing.Size(110, 23)
        Me.btnConverteer.TabIndex = 7
        Me.btnConverteer.Text = "Converteer"
        Me.btnConverteer.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Excel-bestanden (*.xls;*.xlsx)|*.xls;*.xlsx"
        '
        ' Speciale controls: op geen container; MainForm.PlaatsSpecialeControls zet ze op hun tabblad.
        ' Elk: New, Name, Location (en Size/Text/LabelText), hier en in de lijst van velden onderaan.
        '
        Me.ART_VRIJERUBRIEK = New LabelDropDown.LabelDropDown() With {.Name = "ART_VRIJERUBRIEK", .LabelText = "ART_VRIJERUBRIEK", .Location = New System.Drawing.Point(3, 3)}
        Me.ART_CHCK_VRIJERUBRIEK_GETAL = New System.Windows.Forms.CheckBox() With {.Name = "ART_CHCK_VRIJERUBRIEK_GETAL", .Text = "Getal", .AutoSize = True, .Location = New System.Drawing.Point(3, 33)}
        Me.ART_CHCK_VRIJERUBRIEK_DATUM = New System.Windows.Forms.CheckBox() With {.Name = "ART_CHCK_VRIJERUBRIEK_DATUM", .Text = "Datum", .AutoSize = True, .Location = New System.Drawing.Point(83, 33)}
        Me.ART_CHCK_VRIJERUBRIEK_TIJD = New System.Windows.Forms.CheckBox() With {.Name = "ART_CHCK_VRIJERUBRIEK_TIJD", .Text = "Tijd", .AutoSize = True, .Location = New System.Drawing.Point(163, 33)}
        Me.VERWIJDERARTWEBWINKEL = New LabelDropDown.LabelDropDown() With {.Name = "VERWIJDERARTWEBWINKEL", .LabelText = "VERWIJDERARTWEBWINKEL", .Location = New System.Drawing.Point(3, 3)}
        Me.VERWIJDERSELECTIECODE = New LabelDropDown.LabelDropDown() With {.Name = "VERWIJDERSELECTIECODE", .LabelText = "VERWIJDERSELECTIECODE", .Location = New System.Drawing.Point(3, 3)}
        Me.VERWIJDERCPSELECTIECODE = New LabelDropDown.LabelDropDown() With {.Name = "VERWIJDERCPSELECTIECODE", .LabelText = "VERWIJDERCPSELECTIECODE", .Location = New System.Drawing.Point(3, 3)}
        Me.VERWIJDERNAWWEBWINKEL = New LabelDropDown.LabelDropDown() With {.Name = "VERWIJDERNAWWEBWINKEL", .LabelText = "VERWIJDERNAWWEBWINKEL", .Location = New System.Drawing.Point(3, 3)}
        Me.NAW_VRIJERUBRIEK = New LabelDropDown.LabelDropDown() With {.Name = "NAW_VRIJERUBRIEK", .LabelText = "NAW_VRIJERUBRIEK", .Location = New System.Drawing.Point(3, 3)}
        Me.CP_VRIJERUBRIEK = New LabelDropDown.LabelDropDown() With {.Name = "CP_VRIJERUBRIEK", .LabelText = "CP_VRIJERUBRIEK", .Location = New System.Drawing.Point(3, 3)}
        Me.ADR_VRIJERUBRIEK = New LabelDropDown.LabelDropDown() With {.Name = "ADR_VRIJERUBRIEK", .LabelText = "ADR_VRIJERUBRIEK", .Location = New System.Drawing.Point(3, 3)}
        Me.NAW_CHCK_VRIJERUBRIEK_GETAL = New System.Windows.Forms.CheckBox() With {.Name = "NAW_CHCK_VRIJERUBRIEK_GETAL", .Text = "Getal", .AutoSize = True, .Location = New System.Drawing.Point(3, 33)}
        Me.NAW_CHCK_VRIJERUBRIEK_DATUM = New System.Windows.Forms.CheckBox() With {.Name = "NAW_CHCK_VRIJERUBRIEK_DATUM", .Text = "Datum", .AutoSize = True, .Location = New System.Drawing.Point(103, 33)}
        Me.NAW_CHCK_VRIJERUBRIEK_TIJD = New System.Windows.Forms.CheckBox() With {.Name = "NAW_CHCK_VRIJERUBRIEK_TIJD", .Text = "Tijd", .AutoSize = True, .Location = New System.Drawing.Point(203, 33)}
        Me.CP_CHCK_VRIJERUBRIEK_GETAL = New System.Windows.Forms.CheckBox() With {.Name = "CP_CHCK_VRIJERUBRIEK_GETAL", .Text = "Getal", .AutoSize = True, .Location = New System.Drawing.Point(3, 33)}
        Me.CP_CHCK_VRIJERUBRIEK_DATUM = New System.Windows.Forms.CheckBox() With {.Name = "CP_CHCK_VRIJERUBRIEK_DATUM", .Text = "Datum", .AutoSize = True, .Location = New System.Drawing.Point(103, 33)}
        Me.CP_CHCK_VRIJERUBRIEK_TIJD = New System.Windows.Forms.CheckBox() With {.Name = "CP_CHCK_VRIJERUBRIEK_TIJD", .Text = "Tijd", .AutoSize = True, .Location = New System.Drawing.Point(203, 33)}
        Me.ADR_CHCK_VRIJERUBRIEK_GETAL = New System.Windows.Forms.CheckBox() With {.Name = "ADR_CHCK_VRIJERUBRIEK_GETAL", .Text = "Getal", .AutoSize = True, .Location = New System.Drawing.Point(3, 33)}
        Me.ADR_CHCK_VRIJERUBRIEK_DATUM = New System.Windows.Forms.CheckBox() With {.Name = "ADR_CHCK_VRIJERUBRIEK_DATUM", .Text = "Datum", .AutoSize = True, .Location = New System.Drawing.Point(103, 33)}
        Me.ADR_CHCK_VRIJERUBRIEK_TIJD = New System.Windows.Forms.CheckBox() With {.Name = "ADR_CHCK_VRIJERUBRIEK_TIJD", .Text = "Tijd", .AutoSize = True, .Location = New System.Drawing.Point(203, 33)}
        Me.VERWIJDERORDER = New LabelDropDown.LabelDropDown()
        Me.VERWIJDERORDER.Name = "VERWIJDERORDER"
        Me.VERWIJDERORDER.LabelText = "VERWIJDERORDER"
        Me.VERWIJDERORDER.Location = New System.Drawing.Point(3, 3)
        Me.VERWIJDERORDERREGEL = New LabelDropDown.LabelDropDown()
        Me.VERWIJDERORDERREGEL.Name = "VERWIJDERORDERREGEL"
        Me.VERWIJDERORDERREGEL.LabelText = "VERWIJDERORDERREGEL"
        Me.VERWIJDERORDERREGEL.Location = New System.Drawing.Point(3, 3)
        Me.ORK_VRIJERUBRIEK = New LabelDropDown.LabelDropDown()
        Me.ORK_VRIJERUBRIEK.Name = "ORK_VRIJERUBRIEK"
        Me.ORK_VRIJERUBRIEK.LabelText = "ORK_VRIJERUBRIEK"
        Me.ORK_VRIJERUBRIEK.Location = New System.Drawing.Point(3, 3)
        Me.ORK_CHCK_VRIJERUBRIEK_GETAL = New System.Windows.Forms.CheckBox()
        Me.ORK_CHCK_VRIJERUBRIEK_GETAL.Name = "ORK_CHCK_VRIJERUBRIEK_GETAL"
        Me.ORK_CHCK_VRIJERUBRIEK_GETAL.Text = "Getal"
        Me.ORK_CHCK_VRIJERUBRIEK_GETAL.Location = New System.Drawing.Point(3, 34)
        Me.ORK_CHCK_VRIJERUBRIEK_DATUM = New System.Windows.Forms.CheckBox()
        Me.ORK_CHCK_VRIJERUBRIEK_DATUM.Name = "ORK_CHCK_VRIJERUBRIEK_DATUM"
        Me.ORK_CHCK_VRIJERUBRIEK_DATUM.Text = "Datum"
        Me.ORK_CHCK_VRIJERUBRIEK_DATUM.Location = New System.Drawing.Point(113, 34)
        Me.ORK_CHCK_VRIJERUBRIEK_TIJD = New System.Windows.Forms.CheckBox()
        Me.ORK_CHCK_VRIJERUBRIEK_TIJD.Name = "ORK_CHCK_VRIJERUBRIEK_TIJD"
        Me.ORK_CHCK_VRIJERUBRIEK_TIJD.Text = "Tijd"
        Me.ORK_CHCK_VRIJERUBRIEK_TIJD.Location = New System.Drawing.Point(223, 34)
        Me.VERWIJDERTARWEBWINKEL = New LabelDropDown.LabelDropDown()
        Me.VERWIJDERTARWEBWINKEL.Name = "VERWIJDERTARWEBWINKEL"
        Me.VERWIJDERTARWEBWINKEL.Location = New System.Drawing.Point(3, 3)
        Me.VERWIJDERTARWEBWINKEL.LabelText = "VERWIJDERTARWEBWINKEL"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 647)
        Me.Controls.Add(Me.btnConverteer)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.comboboxTabControl)
        Me.Controls.Add(Me.cmbWerkblad)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbBestandstype)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.Text = "Excel2King"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuBestand As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExcelOpenen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConfiguratieOpslaan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConfiguratieLaden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAfsluiten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExtraTab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInstellingen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbBestandstype As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbWerkblad As System.Windows.Forms.ComboBox
    Friend WithEvents comboboxTabControl As System.Windows.Forms.TabControl
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnConverteer As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    ' Speciale controls (zie PlaatsSpecialeControls in MainForm.vb):
    Friend ART_VRIJERUBRIEK As LabelDropDown.LabelDropDown
    Friend ART_CHCK_VRIJERUBRIEK_GETAL, ART_CHCK_VRIJERUBRIEK_DATUM, ART_CHCK_VRIJERUBRIEK_TIJD As System.Windows.Forms.CheckBox
    Friend VERWIJDERARTWEBWINKEL As LabelDropDown.LabelDropDown
    Friend WithEvents VERWIJDERSELECTIECODE As LabelDropDown.LabelDropDown
    Friend WithEvents VERWIJDERCPSELECTIECODE As LabelDropDown.LabelDropDown
    Friend WithEvents VERWIJDERNAWWEBWINKEL As LabelDropDown.LabelDropDown
    Friend WithEvents NAW_VRIJERUBRIEK As LabelDropDown.LabelDropDown
    Friend WithEvents CP_VRIJERUBRIEK As LabelDropDown.LabelDropDown
    Friend WithEvents ADR_VRIJERUBRIEK As LabelDropDown.LabelDropDown
    Friend WithEvents NAW_CHCK_VRIJERUBRIEK_GETAL As System.Windows.Forms.CheckBox
    Friend WithEvents NAW_CHCK_VRIJERUBRIEK_DATUM As System.Windows.Forms.CheckBox
    Friend WithEvents NAW_CHCK_VRIJERUBRIEK_TIJD As System.Windows.Forms.CheckBox
    Friend WithEvents CP_CHCK_VRIJERUBRIEK_GETAL As System.Windows.Forms.CheckBox
    Friend WithEvents CP_CHCK_VRIJERUBRIEK_DATUM As System.Windows.Forms.CheckBox
    Friend WithEvents CP_CHCK_VRIJERUBRIEK_TIJD As System.Windows.Forms.CheckBox
    Friend WithEvents ADR_CHCK_VRIJERUBRIEK_GETAL As System.Windows.Forms.CheckBox
    Friend WithEvents ADR_CHCK_VRIJERUBRIEK_DATUM As System.Windows.Forms.CheckBox
    Friend WithEvents ADR_CHCK_VRIJERUBRIEK_TIJD As System.Windows.Forms.CheckBox
    Friend WithEvents VERWIJDERORDER As LabelDropDown.LabelDropDown
    Friend WithEvents VERWIJDERORDERREGEL As LabelDropDown.LabelDropDown
    Friend WithEvents ORK_VRIJERUBRIEK As LabelDropDown.LabelDropDown
    Friend WithEvents ORK_CHCK_VRIJERUBRIEK_GETAL As System.Windows.Forms.CheckBox
    Friend WithEvents ORK_CHCK_VRIJERUBRIEK_DATUM As System.Windows.Forms.CheckBox
    Friend WithEvents ORK_CHCK_VRIJERUBRIEK_TIJD As System.Windows.Forms.CheckBox
    Friend WithEvents VERWIJDERTARWEBWINKEL As LabelDropDown.LabelDropDown

End Class
