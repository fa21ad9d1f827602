Option Strict On

Public Class KingOpenstaandePosBonnen
    ''' <summary>------------------------------------------------------------------------------------------------------
    ''' Procedure : matchOPENSTAANDEBONNENFields
    ''' Created   : 16-8-2011
    ''' 
    ''' Description: Match te importeren velden uit Excel met de respectivevelden uit de Bonnen dataset.
    '''              Hierbij dienen we eerst de bonnen tabel, de bonregels tabel en de extra kop of regel tabellen
    '''              af te lopen
    ''' </summary>------------------------------------------------------------------------------------------------------
    Public Shared Sub matchOPENSTAANDEBONNENFields()
        Dim excelRowCounter As Integer
        Dim regelLeeg As Boolean
        Dim bonnenRow As KING_OPENSTAANDEPOSBONNEN.POSBONNENRow
        Dim bonRow As KING_OPENSTAANDEPOSBONNEN.POSBONRow
        Dim bonKopRow As KING_OPENSTAANDEPOSBONNEN.POSKOPRow
        Dim bonRegelsRow As KING_OPENSTAANDEPOSBONNEN.POSREGELSRow
        Dim bonRegelRow As KING_OPENSTAANDEPOSBONNEN.POSREGELRow
        Dim kopLeeg As Boolean

        ' Start out at row 1 of the spreadsheet so later (when negative values possible) invalid values can be reported to the user before KING starts.

        excelRowCounter = 1

        'Before the loop that steps through rows and columns, one dataset record is added to POSBONNEN Table.
        'That happens once (POSBONNEN does not change as excelsheet rows are looped).

        bonnenRow = MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSBONNEN.NewPOSBONNENRow

        ' Added once before the loop. All receipts take this row's id.
        MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSBONNEN.AddPOSBONNENRow(bonnenRow)

        ' Only the first table of the Excel dataset is imported.
        For Each excelRow As DataRow In MainForm.excelDataSet.Tables(0).Rows

            bonRow = MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSBON.NewPOSBONRow

            ' herhaal hier in elke loop om ervoor te zorgen dat er al bon records zijn

            bonKopRow = MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSKOP.NewPOSKOPRow

            bonRegelsRow = MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGELS.NewPOSREGELSRow

            bonRegelRow = MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGEL.NewPOSREGELRow

            ' Fix up references between parents and children.

            bonRow.POSBONNEN_Id = bonnenRow.POSBONNEN_Id

            'Done lots of times in the excelloop, but does not hurt:

            bonKopRow.POSBON_Id = bonRow.POSBON_Id
            bonRegelsRow.POSBON_Id = bonRow.POSBON_Id
            bonRegelRow.POSREGELS_Id = bonRegelsRow.POSREGELS_Id

            ' kopLeeg stays True while no header field is filled.
            kopLeeg = True
            ' Every control on the POS_kop tab is cast to LabelDropDown by this loop, so that tab
            ' must hold only these controls or an InvalidCastException is thrown.
            For Each conKop As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("POS_kop").Controls
                If conKop.ComboSelected <> "" Then
                    If Not (excelRow(conKop.ComboSelected) Is DBNull.Value) And excelRow(conKop.ComboSelected).ToString() <> "" Then
                        Try

                            ' The control name must equal a POSKOP column name. The column's type
                            ' and MaxLength are passed so the value can be converted and fitted.
                            bonKopRow.Item(conKop.Name) = MainForm.cleanUpData(excelRow(conKop.ComboSelected), conKop.Name, MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSKOP.Columns(conKop.Name).DataType.ToString(), MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSKOP.Columns(conKop.Name).MaxLength)

                            '1e veld in de rij is gevuld dus de rij toevoegen.
                            kopLeeg = False

                        Catch ex As InvalidCastException
                            ' A cast failure only shows a message and leaves this field unset. The
                            ' row is still processed.
                            System.Windows.Forms.MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", excelRowCounter, ex.Message))

                        Catch ex As ArgumentException
                            ' When the user declines to continue, the import stops here. Rows
                            ' already added stay in the dataset.
                            If Not MainForm.displayDutcherror(excelRowCounter, ex.Message.ToString()) Then
                                Exit Sub
                            End If

                        End Try
                    End If
                End If
            Next
            ' The receipt and its header are added only when at least one header field had data.
            ' Rows without it are treated as continuation lines.
            If Not kopLeeg Then
                MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSBON.AddPOSBONRow(bonRow)
                MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSKOP.AddPOSKOPRow(bonKopRow)
            End If

            regelLeeg = True
            ' check of er een regel field gevuld is:
            ' loop over alle velden
            Try
                ' Unlike the header tab, this tab is filtered by type, so other controls may sit
                ' on it.
                For Each f As Control In MainForm.comboboxTabControl.TabPages("POS_regel").Controls

                    ' Alleen met combobox entries omgaan
                    If f.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim c As LabelDropDown.LabelDropDown = CType(f, LabelDropDown.LabelDropDown)

                        If c.ComboSelected <> "" Then

                            ' Excel regel is niet leeg
                            If Not (excelRow(c.ComboSelected) Is DBNull.Value) And excelRow(c.ComboSelected).ToString() <> "" Then
                                Try
                                    bonRegelRow.Item(c.Name) = MainForm.cleanUpData(excelRow(c.ComboSelected), c.Name, MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGEL.Columns(c.Name).DataType.ToString(), MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGEL.Columns(c.Name).MaxLength)

                                    regelLeeg = False
                                Catch ex As InvalidCastException
                                    System.Windows.Forms.MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", excelRowCounter, ex.Message))
                                Catch ex As ArgumentException
                                    If Not MainForm.displayDutcherror(excelRowCounter, ex.Message.ToString()) Then
                                        Exit Sub
                                    End If
                                Catch ex As FormatException
                                    If Not MainForm.displayDutcherror(excelRowCounter, ex.Message.ToString()) Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next

            Catch ex As InvalidCastException
            Catch ex As FormatException
                If Not MainForm.displayDutcherror(excelRowCounter, ex.Message.ToString()) Then
                    Exit Sub
                End If
            End Try


            ' A new POSREGELS row is added only when this Excel row started a receipt and also
            ' filled a line field.
            If Not (kopLeeg) And Not (regelLeeg) Then
                bonRegelsRow.POSBON_Id = bonRow.POSBON_Id
                MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGELS.AddPOSREGELSRow(bonRegelsRow)
            End If

            ' voeg regel pas toe nadat je de POSREGELSRow hebt toegevoegd
            If regelLeeg = False Then
                ' haal de laatst aangemaakte bonregel id op
                Dim row As Integer = MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGELS.Rows.Count - 1
                ' When this Excel row filled no header, this line is attached to the most recent
                ' POSREGELS row, which belongs to an earlier receipt, so continuation rows add
                ' lines to it. Only with no POSREGELS row yet (-1) does it keep the id of the
                ' unadded row.
                If row <> -1 Then
                    bonRegelRow.POSREGELS_Id = CInt(MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGELS.Rows(row).Item("POSREGELS_Id"))
                End If

                MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGEL.AddPOSREGELRow(bonRegelRow)
            End If

            'Loop for extra tab pages
            For Each TAB As TabPage In MainForm.comboboxTabControl.TabPages
                If TAB.Name.Contains("pos_bonregelextra") Then
                    Dim extraRegelLeeg As Boolean = True

                    'nieuw record maken
                    bonRegelRow = MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGEL.NewPOSREGELRow

                    ' This is preset from this row's POSREGELS row. It is overwritten below once
                    ' any field is filled.
                    bonRegelRow.POSREGELS_Id = bonRegelsRow.POSREGELS_Id

                    Try
                        For Each c As Control In MainForm.comboboxTabControl.TabPages(TAB.Name).Controls
                            Try
                                If c.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim cbCombo As LabelDropDown.LabelDropDown = CType(c, LabelDropDown.LabelDropDown)
                                    If cbCombo.ComboSelected <> "" Then


                                        If Not (excelRow(cbCombo.ComboSelected) Is DBNull.Value) And excelRow(cbCombo.ComboSelected).ToString() <> "" Then
                                            Try
                                                ' An extra tab's control name minus the tab suffix
                                                ' must equal a POSREGEL column. For example, tab
                                                ' "pos_bonregelextra2" gives suffix "2", so control
                                                ' "POR_PRIJS2" maps to "POR_PRIJS". Every occurrence
                                                ' of the suffix is removed, so column names must not
                                                ' contain it.
                                                bonRegelRow.Item(cbCombo.Name.Replace(TAB.Name.Replace("pos_bonregelextra", ""), "")) = MainForm.cleanUpData(excelRow(cbCombo.ComboSelected), cbCombo.Name, MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGEL.Columns(cbCombo.Name.Replace(TAB.Name.Replace("pos_bonregelextra", ""), "")).DataType.ToString(), MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGEL.Columns(cbCombo.Name.Replace(TAB.Name.Replace("pos_bonregelextra", ""), "")).MaxLength)

                                                extraRegelLeeg = False

                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(excelRowCounter, ex.Message.ToString(), cbCombo.Name) Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End If

                                End If
                            Catch ex As Exception
                                If Not MainForm.displayDutcherror(excelRowCounter, ex.Message.ToString()) Then
                                    Exit Sub
                                End If
                            End Try
                        Next

                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If Not MainForm.displayDutcherror(excelRowCounter, ex.Message.ToString()) Then
                            Exit Sub
                        End If
                    End Try

                    ' When this row started a receipt and the main line tab filled nothing but an
                    ' extra tab did, the POSREGELS row is added here. Setting regelLeeg to False
                    ' stops later extra tabs from adding it a second time.
                    If Not (kopLeeg) And regelLeeg And extraRegelLeeg = False Then
                        bonRegelsRow.POSREGELS_Id = bonRegelsRow.POSREGELS_Id
                        MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGELS.AddPOSREGELSRow(bonRegelsRow)
                        regelLeeg = False
                    End If

                    If extraRegelLeeg = False Then
                        ' haal de laatst aangemaakte bonregel id op
                        Dim RIjnummer As Integer = MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGELS.Rows.Count - 1
                        If RIjnummer <> -1 Then
                            bonRegelRow.POSREGELS_Id = CInt(MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGELS.Rows(RIjnummer).Item("POSREGELS_Id"))
                        End If

                        MainForm.dsKING_OPENSTAANDEPOSBONNEN.POSREGEL.AddPOSREGELRow(bonRegelRow)
                    End If
                End If

            Next 'einde loop voor alle tabs

            ' ProgressBar1.Maximum must be at least the number of Excel rows, or setting Value
            ' throws.
            MainForm.ProgressBar1.Value = excelRowCounter
            MainForm.ProgressBar1.Refresh()

            excelRowCounter += 1
        Next

    End Sub
End Class
