''' <summary>
''' Lets the user load, delete or filter saved configurations kept in configuraties.xml under
''' MainForm.SaveConfigLocation. On load the file is read into a new MainForm.dsEXCEL_CONFIG, and
''' its second table is shown in the grid through CONFIGURATIERowBindingSource, which the combo box
''' filters by BESTANDSTYPE. Loading passes the current row's fourth cell to MainForm.LoadConfig and
''' closes the form when that returns True. Deleting removes the row from the shared dataset and
''' then rewrites the whole file from it.
''' </summary>
Public Class frmLoadConfig

    'laad datatable vanuit datafile
    Private Sub frmLoadConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A fresh dataset replaces whatever MainForm held, so a missing file gives an empty grid
        ' rather than old rows.
        MainForm.dsEXCEL_CONFIG = New Excel2King20.EXCEL_CONFIG
        Dim ConfigFile As System.IO.FileStream = Nothing
        Try
            ' FileMode.Open throws when the file does not exist, which leaves ConfigFile as
            ' Nothing.
            ConfigFile = New System.IO.FileStream(MainForm.SaveConfigLocation + "\configuraties.xml", IO.FileMode.Open)
        Catch ex As Exception
            'ConfigFile is maakt niks uit in deze context
        End Try

        ' When ConfigFile is Nothing, both ReadXml and the Close below throw and are ignored, so
        ' the form opens on an empty table.
        Try
            MainForm.dsEXCEL_CONFIG.ReadXml(ConfigFile)
        Catch ex As Exception
            'bestaat niet
        Finally
            Try
                ConfigFile.Close()
            Catch ex As Exception
                'doe niks
            End Try
        End Try

        ' Row lookup in the delete handler uses this same table, Tables(1).
        CONFIGURATIERowBindingSource.DataSource = MainForm.dsEXCEL_CONFIG.Tables(1)

        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        DataGridView1.AutoSize = True
    End Sub

    'Geef datagrid focus bij activatie van het form
    Private Sub giveDatagridFocus() Handles MyBase.Shown
        DataGridView1.Focus()
    End Sub

    'laad een configuratie veld bij celdubbletap
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            ' With no row selected CurrentRow is Nothing, which raises the NullReferenceException
            ' handled below.
            If MainForm.LoadConfig(CInt(DataGridView1.CurrentRow.Cells(3).Value)) = True Then
                Me.Close()
            Else
                MessageBox.Show("Er is een fout opgetreden met het laden van de configuratie", "Fout met configuratie", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As NullReferenceException
            MessageBox.Show("Geen configuratie geselecteerd, kies een configuratie uit de lijst door een regel aan te klikken.", "Geen configuratie", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the double-click handler, and the Enter key also leads here, so the two
    ''' handlers should change together.
    ''' </summary>
    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If MainForm.LoadConfig(CInt(DataGridView1.CurrentRow.Cells(3).Value)) = True Then
                Me.Close()
            Else
                MessageBox.Show("Er is een fout opgetreden met het laden van de configuratie", "Fout met configuratie", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As NullReferenceException
            MessageBox.Show("Geen configuratie geselecteerd, kies een configuratie uit de lijst door een regel aan te klikken.", "Geen configuratie", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'filter de configuratie rows per gekozen pakket
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim typeInString = ComboBox1.SelectedItem.ToString

        ' This combo entry shows all rows.
        If typeInString = "<geen filter>" Then
            CONFIGURATIERowBindingSource.RemoveFilter()
        Else
            ' For example, choosing X gives the filter BESTANDSTYPE = 'X'.
            CONFIGURATIERowBindingSource.Filter = "BESTANDSTYPE = '" & typeInString & "'"
        End If
    End Sub

    'sluiten
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' PreviewKeyDown runs before the grid handles Enter itself, so CurrentRow is still the row the
    ''' user was on.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(sender As Object, e As PreviewKeyDownEventArgs) Handles DataGridView1.PreviewKeyDown
        If e.KeyCode = Keys.Enter Then
            LoadButton_Click(sender, e)
        End If

    End Sub

    'verwijder configuratie
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'verwijder de row uit de dataset
        Try
            ' Cells(3) is the hidden CONFIGURATIE_Id column, the key of the row in Tables(1).
            MainForm.dsEXCEL_CONFIG.Tables(1).Rows.Find(CInt(DataGridView1.CurrentRow.Cells(3).Value)).Delete()
            ' When no row is selected or Find returns Nothing, the error is ignored and the file
            ' below is still written out unchanged.
            MainForm.dsEXCEL_CONFIG.AcceptChanges()
        Catch ex As Exception
            'doe niks
        End Try

        'schrijf de dataset (zonder row) weg naar de configuratielijst
        Dim writer As Xml.XmlWriter = Xml.XmlWriter.Create(MainForm.SaveConfigLocation + "\configuraties.xml", MainForm.xmlFileSettings)

        ' XmlWriter.Create has already replaced the existing file, so the dataset must be written
        ' in full here.
        Try
            writer.WriteComment("Configuraties voor Excel2King, dit bestand niet verwijderen of verplaatsen!")
            MainForm.dsEXCEL_CONFIG.WriteXml(writer)
        Catch ex As Exception
            MessageBox.Show("Configuratie niet opgeslagen - " + ex.Message.ToString)
        Finally
            ' Closing flushes the writer and releases the file, so the next load can open it.
            writer.Close()
        End Try
    End Sub
End Class
