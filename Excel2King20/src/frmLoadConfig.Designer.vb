<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoadConfig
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
        Me.components = New System.ComponentModel.Container()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BESTANDSTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONFIGNAAMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATUMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONFIGURATIEIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONFIGURATIESIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONFIGURATIESRowDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RowErrorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RowStateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HasErrorsDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CONFIGURATIERowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.EXCEL_CONFIG = New Excel2King20.EXCEL_CONFIG()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONFIGURATIERowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.EXCEL_CONFIG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BESTANDSTYPEDataGridViewTextBoxColumn, Me.CONFIGNAAMDataGridViewTextBoxColumn, Me.DATUMDataGridViewTextBoxColumn, Me.CONFIGURATIEIdDataGridViewTextBoxColumn, Me.CONFIGURATIESIdDataGridViewTextBoxColumn, Me.CONFIGURATIESRowDataGridViewTextBoxColumn, Me.RowErrorDataGridViewTextBoxColumn, Me.RowStateDataGridViewTextBoxColumn, Me.HasErrorsDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.CONFIGURATIERowBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.ShowRowErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(574, 261)
        Me.DataGridView1.StandardTab = True
        Me.DataGridView1.TabIndex = 0
        '
        'BESTANDSTYPEDataGridViewTextBoxColumn
        '
        Me.BESTANDSTYPEDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BESTANDSTYPEDataGridViewTextBoxColumn.DataPropertyName = "BESTANDSTYPE"
        Me.BESTANDSTYPEDataGridViewTextBoxColumn.HeaderText = "Exportbestand"
        Me.BESTANDSTYPEDataGridViewTextBoxColumn.Name = "BESTANDSTYPEDataGridViewTextBoxColumn"
        Me.BESTANDSTYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CONFIGNAAMDataGridViewTextBoxColumn
        '
        Me.CONFIGNAAMDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CONFIGNAAMDataGridViewTextBoxColumn.DataPropertyName = "CONFIGNAAM"
        Me.CONFIGNAAMDataGridViewTextBoxColumn.HeaderText = "Naam configuratie"
        Me.CONFIGNAAMDataGridViewTextBoxColumn.Name = "CONFIGNAAMDataGridViewTextBoxColumn"
        Me.CONFIGNAAMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DATUMDataGridViewTextBoxColumn
        '
        Me.DATUMDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DATUMDataGridViewTextBoxColumn.DataPropertyName = "DATUM"
        Me.DATUMDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DATUMDataGridViewTextBoxColumn.Name = "DATUMDataGridViewTextBoxColumn"
        Me.DATUMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CONFIGURATIEIdDataGridViewTextBoxColumn
        '
        Me.CONFIGURATIEIdDataGridViewTextBoxColumn.DataPropertyName = "CONFIGURATIE_Id"
        Me.CONFIGURATIEIdDataGridViewTextBoxColumn.HeaderText = "CONFIGURATIE_Id"
        Me.CONFIGURATIEIdDataGridViewTextBoxColumn.Name = "CONFIGURATIEIdDataGridViewTextBoxColumn"
        Me.CONFIGURATIEIdDataGridViewTextBoxColumn.ReadOnly = True
        Me.CONFIGURATIEIdDataGridViewTextBoxColumn.Visible = False
        '
        'CONFIGURATIESIdDataGridViewTextBoxColumn
        '
        Me.CONFIGURATIESIdDataGridViewTextBoxColumn.DataPropertyName = "CONFIGURATIES_Id"
        Me.CONFIGURATIESIdDataGridViewTextBoxColumn.HeaderText = "CONFIGURATIES_Id"
        Me.CONFIGURATIESIdDataGridViewTextBoxColumn.Name = "CONFIGURATIESIdDataGridViewTextBoxColumn"
        Me.CONFIGURATIESIdDataGridViewTextBoxColumn.ReadOnly = True
        Me.CONFIGURATIESIdDataGridViewTextBoxColumn.Visible = False
        '
        'CONFIGURATIESRowDataGridViewTextBoxColumn
        '
        Me.CONFIGURATIESRowDataGridViewTextBoxColumn.HeaderText = "CONFIGURATIESRow"
        Me.CONFIGURATIESRowDataGridViewTextBoxColumn.Name = "CONFIGURATIESRowDataGridViewTextBoxColumn"
        Me.CONFIGURATIESRowDataGridViewTextBoxColumn.ReadOnly = True
        Me.CONFIGURATIESRowDataGridViewTextBoxColumn.Visible = False
        '
        'RowErrorDataGridViewTextBoxColumn
        '
        Me.RowErrorDataGridViewTextBoxColumn.HeaderText = "RowError"
        Me.RowErrorDataGridViewTextBoxColumn.Name = "RowErrorDataGridViewTextBoxColumn"
        Me.RowErrorDataGridViewTextBoxColumn.ReadOnly = True
        Me.RowErrorDataGridViewTextBoxColumn.Visible = False
        '
        'RowStateDataGridViewTextBoxColumn
        '
        Me.RowStateDataGridViewTextBoxColumn.HeaderText = "RowState"
        Me.RowStateDataGridViewTextBoxColumn.Name = "RowStateDataGridViewTextBoxColumn"
        Me.RowStateDataGridViewTextBoxColumn.ReadOnly = True
        Me.RowStateDataGridViewTextBoxColumn.Visible = False
        '
        'HasErrorsDataGridViewCheckBoxColumn
        '
        Me.HasErrorsDataGridViewCheckBoxColumn.HeaderText = "HasErrors"
        Me.HasErrorsDataGridViewCheckBoxColumn.Name = "HasErrorsDataGridViewCheckBoxColumn"
        Me.HasErrorsDataGridViewCheckBoxColumn.ReadOnly = True
        Me.HasErrorsDataGridViewCheckBoxColumn.Visible = False
        '
        'CONFIGURATIERowBindingSource
        '
        Me.CONFIGURATIERowBindingSource.DataSource = GetType(Excel2King20.EXCEL_CONFIG.CONFIGURATIERow)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(488, 328)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Laad configuratie"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"<geen filter>", "Artikelen", "Besteladviezen", "Grootboekrekeningen", "Journaalposten", "Kostendragers", "Kostenplaatsen", "Magazijnontvangsten", "NAWCrediteuren", "NAWDebiteuren", "NAWRelaties", "OpenstaandePOSBonnen", "Orders", "Partijen", "Prijsafspraken", "Projectmutaties", "Staffeltabellen", "Taken", "Tarieven", "Verzamellijsten", "Voorraadcorrecties"})
        Me.ComboBox1.Location = New System.Drawing.Point(119, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(175, 21)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Location = New System.Drawing.Point(0, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(574, 261)
        Me.Panel1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Filter configuratielijst"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(407, 328)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Annuleren"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'EXCEL_CONFIG
        '
        Me.EXCEL_CONFIG.DataSetName = "EXCEL_CONFIG"
        Me.EXCEL_CONFIG.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 328)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.TabStop = False
        Me.Button3.Text = "Verwijder"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'frmLoadConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 367)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Name = "frmLoadConfig"
        Me.Text = "Laad configuratie"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONFIGURATIERowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.EXCEL_CONFIG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents EXCEL_CONFIG As Excel2King20.EXCEL_CONFIG
    Friend WithEvents CONFIGURATIERowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BESTANDSTYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONFIGNAAMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATUMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONFIGURATIEIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONFIGURATIESIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONFIGURATIESRowDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RowErrorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RowStateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HasErrorsDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
