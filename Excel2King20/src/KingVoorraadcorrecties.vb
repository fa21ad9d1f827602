''' <summary>
''' Converts every row of the first table in MainForm.excelDataSet into the nested King
''' stock-correction tables of MainForm.dsKING_VOORRAADCORRECTIES, following the Excel column that
''' the user picked in each LabelDropDown on the tab pages of MainForm.comboboxTabControl. Each call
''' adds one root VOORRAADCORRECTIES row. Each Excel row can then add a header, a REGELS container,
''' lines and serial numbers, but each part is added only when its tab produced at least one value.
''' An Excel row without a header hangs its lines and serials under the last container already in
''' the table, so one correction can span several Excel rows. Values pass through
''' MainForm.cleanUpData. A False result from MainForm.displayDutcherror ends the whole import, and
''' the rows added before that stay in the data set.
''' </summary>
Public Class KingVoorraadcorrecties

    ''' <summary>
    ''' Expects the tab pages VRD_Kop, VRD_Regel and VRD_serie to exist and the Excel data to be
    ''' loaded first. Each call adds another root row rather than reusing one, so a second call
    ''' without clearing the data set adds a second, separate set of rows.
    ''' </summary>
    Public Shared Sub matchVOORRAADCORRECTIESFields()
        'setup the king VOORRAADCORRECTIES table row
        Dim VOORRAADCORRECTIESrow As KING_VOORRAADCORRECTIES.VOORRAADCORRECTIESRow
        ' The root row is added at once so that its Id is available as the parent key for every
        ' header created in the loop.
        VOORRAADCORRECTIESrow = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIES.NewVOORRAADCORRECTIESRow
        MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIES.AddVOORRAADCORRECTIESRow(VOORRAADCORRECTIESrow)

        ' The 1-based number of the Excel row, used in error messages and as ProgressBar1.Value.
        ' The bar's Maximum must therefore be at least the Excel row count, because setting Value
        ' above Maximum throws ArgumentOutOfRangeException.
        Dim row As Integer = 1
        'iterate all the rows from the openFileDialog
        For Each excelrow As DataRow In MainForm.excelDataSet.Tables(0).Rows

            ' make the rows
            Dim VOORRAADCORRECTIErow As KING_VOORRAADCORRECTIES.VOORRAADCORRECTIERow = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE.NewVOORRAADCORRECTIERow
            ' These rows are only created here, not added. Each one enters its table further down
            ' only when its tab gave it a value, and a row that is never added is simply dropped
            ' when the next Excel row starts.
            Dim VOORRAADCORRECTIE_KOProw As KING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_KOPRow = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_KOP.NewVOORRAADCORRECTIE_KOPRow
            Dim VOORRAADCORRECTIE_REGELSrow As KING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_REGELSRow = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_REGELS.NewVOORRAADCORRECTIE_REGELSRow
            Dim VOORRAADCORRECTIEREGELrow As KING_VOORRAADCORRECTIES.VOORRAADCORRECTIEREGELRow = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIEREGEL.NewVOORRAADCORRECTIEREGELRow
            Dim VOORRAADCORRECTIESERIENUMMERSrow As KING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMERSRow = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMERS.NewVOORRAADCORRECTIESERIENUMMERSRow
            Dim VOORRAADCORRECTIESERIENUMMERrow As KING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMERRow = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMER.NewVOORRAADCORRECTIESERIENUMMERRow

            ' add the keys
            VOORRAADCORRECTIErow.VOORRAADCORRECTIES_Id = VOORRAADCORRECTIESrow.VOORRAADCORRECTIES_Id

            ' The keys copy each parent's Id as it stands now. Several of them are overwritten
            ' further down so that they point at the most recently added container instead.
            VOORRAADCORRECTIE_KOProw.VOORRAADCORRECTIE_Id = VOORRAADCORRECTIErow.VOORRAADCORRECTIE_Id
            VOORRAADCORRECTIE_REGELSrow.VOORRAADCORRECTIE_Id = VOORRAADCORRECTIErow.VOORRAADCORRECTIE_Id
            VOORRAADCORRECTIEREGELrow.VOORRAADCORRECTIE_REGELS_Id = VOORRAADCORRECTIE_REGELSrow.VOORRAADCORRECTIE_REGELS_Id

            VOORRAADCORRECTIESERIENUMMERSrow.VOORRAADCORRECTIEREGEL_Id = VOORRAADCORRECTIEREGELrow.VOORRAADCORRECTIEREGEL_Id
            VOORRAADCORRECTIESERIENUMMERrow.VOORRAADCORRECTIESERIENUMMERS_Id = VOORRAADCORRECTIESERIENUMMERSrow.VOORRAADCORRECTIESERIENUMMERS_Id

            ' genereer de VOORRAADCORRECTIE rijen
            Dim _tabKopLeeg As Boolean = True
            'VOORRAADCORRECTIE
            For Each lddc As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("VRD_Kop").Controls
                ' ComboSelected holds the Excel column name chosen for this field, and an empty
                ' value means the field is not mapped.
                If lddc.ComboSelected <> "" Then

                    ' With And rather than AndAlso, both tests are always evaluated. An empty or
                    ' DBNull cell leaves the column unset, so it keeps the DataTable default.
                    If Not excelrow(lddc.ComboSelected) Is DBNull.Value And excelrow(lddc.ComboSelected).ToString <> "" Then
                        Try
                            ' The control's Name must match a column of VOORRAADCORRECTIE_KOP,
                            ' because it selects both the target column and the type name and
                            ' MaxLength that are passed to cleanUpData.
                            VOORRAADCORRECTIE_KOProw.Item(lddc.Name) = MainForm.cleanUpData(excelrow(lddc.ComboSelected), lddc.Name, MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_KOP.Columns(lddc.Name).DataType.ToString, MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_KOP.Columns(lddc.Name).MaxLength)
                            _tabKopLeeg = False
                        Catch iex As InvalidCastException
                            ' A cast failure is only shown. The field stays empty, the empty flag
                            ' is not cleared, and the remaining fields are still processed.
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", row, iex.Message))
                        Catch dx As ArgumentException
                            ' An ArgumentException is sent to displayDutcherror, and a False
                            ' result aborts the whole import at once.
                            If Not MainForm.displayDutcherror(row, dx.Message.ToString) Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If

            Next

            ' A header row is added only when at least one header field has a value.
            If Not _tabKopLeeg Then
                ' The VOORRAADCORRECTIE row and its KOP row are always added together, and only
                ' for an Excel row that has at least one header value.
                MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE.AddVOORRAADCORRECTIERow(VOORRAADCORRECTIErow)
                MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_KOP.AddVOORRAADCORRECTIE_KOPRow(VOORRAADCORRECTIE_KOProw)

            End If

            'GESPLITSTE VRDCORRECTIENEGEL
            Dim _tabRegelLeeg As Boolean = True
            ' The outer handler swallows an InvalidCastException, which skips the rest of this
            ' tab's controls. A FormatException is reported and can end the import.
            Try
                For Each lddc As Control In MainForm.comboboxTabControl.TabPages("VRD_Regel").Controls
                    ' This compares the exact type, so labels and other controls on the page are
                    ' skipped without a cast.
                    If lddc.GetType() Is GetType(LabelDropDown.LabelDropDown) Then

                        Dim ldd As LabelDropDown.LabelDropDown = lddc
                        If ldd.ComboSelected <> "" Then
                            If Not excelrow(ldd.ComboSelected) Is DBNull.Value And excelrow(ldd.ComboSelected).ToString <> "" Then
                                Try
                                    ' The same mapping rule as the header, now writing to
                                    ' VOORRAADCORRECTIEREGEL columns named after the controls.
                                    VOORRAADCORRECTIEREGELrow.Item(ldd.Name) = MainForm.cleanUpData(excelrow(ldd.ComboSelected), ldd.Name, MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIEREGEL.Columns(ldd.Name).DataType.ToString, MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIEREGEL.Columns(ldd.Name).MaxLength)
                                    _tabRegelLeeg = False
                                Catch iex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", row, iex.Message))
                                Catch dx As ArgumentException
                                    If Not MainForm.displayDutcherror(row, dx.Message.ToString) Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If

                Next
            Catch icx As InvalidCastException

            Catch iex As System.FormatException
                If Not MainForm.displayDutcherror(row, iex.Message.ToString) Then
                    Exit Sub
                End If
            End Try

            ' Even checken als de kopPartRow niet helemaal leeg is , dan moet de regelPartRows ook worden toegevoegd
            If Not _tabKopLeeg And Not _tabRegelLeeg Then
                ' A container is created only when the same Excel row has both a header and a
                ' line, so a line without a header never gets a container of its own.
                VOORRAADCORRECTIE_REGELSrow.VOORRAADCORRECTIE_Id = VOORRAADCORRECTIErow.VOORRAADCORRECTIE_Id
                MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_REGELS.AddVOORRAADCORRECTIE_REGELSRow(VOORRAADCORRECTIE_REGELSrow)
            End If

            If Not _tabRegelLeeg Then
                ' For example, Excel row 1 with a header and a line adds container A. Excel row 2,
                ' with only a line, adds no container, so index points at A and row 2's line joins
                ' row 1's correction. When no container exists yet, the key set before the loop
                ' stays, pointing at a container that was never added.
                Dim index As Integer = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_REGELS.Rows.Count - 1
                If index <> -1 Then
                    VOORRAADCORRECTIEREGELrow.VOORRAADCORRECTIE_REGELS_Id = CType(MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_REGELS.Rows(index).Item("VOORRAADCORRECTIE_REGELS_Id"), Integer)
                End If
                MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIEREGEL.AddVOORRAADCORRECTIEREGELRow(VOORRAADCORRECTIEREGELrow)
            End If

            'SERIENUMMERS
            Dim _tabSerieLeeg As Boolean = True
            Try
                For Each lddc As Control In MainForm.comboboxTabControl.TabPages("VRD_serie").Controls
                    If lddc.GetType() Is GetType(LabelDropDown.LabelDropDown) Then

                        Dim ldd As LabelDropDown.LabelDropDown = lddc
                        If ldd.ComboSelected <> "" Then
                            If Not excelrow(ldd.ComboSelected) Is DBNull.Value And excelrow(ldd.ComboSelected).ToString <> "" Then
                                Try
                                    ' Serial numbers follow the same mapping rule, writing to
                                    ' VOORRAADCORRECTIESERIENUMMER columns.
                                    VOORRAADCORRECTIESERIENUMMERrow.Item(ldd.Name) = MainForm.cleanUpData(excelrow(ldd.ComboSelected), ldd.Name, MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMER.Columns(ldd.Name).DataType.ToString, MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMER.Columns(ldd.Name).MaxLength)
                                    _tabSerieLeeg = False
                                Catch iex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", row, iex.Message))
                                Catch dx As ArgumentException
                                    If Not MainForm.displayDutcherror(row, dx.Message.ToString) Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If

                Next
            Catch icx As InvalidCastException

            Catch iex As System.FormatException
                If Not MainForm.displayDutcherror(row, iex.Message.ToString) Then
                    Exit Sub
                End If
            End Try

            ' Even checken als de regelPartRow niet helemaal leeg is , dan moet de serieRows ook worden toegevoegd
            If Not _tabSerieLeeg And Not _tabRegelLeeg Then
                ' The SERIENUMMERS container belongs to this Excel row's main line, so it is
                ' created only when both that line and a serial value exist.
                VOORRAADCORRECTIESERIENUMMERSrow.VOORRAADCORRECTIEREGEL_Id = VOORRAADCORRECTIEREGELrow.VOORRAADCORRECTIEREGEL_Id
                MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMERS.AddVOORRAADCORRECTIESERIENUMMERSRow(VOORRAADCORRECTIESERIENUMMERSrow)

            End If

            If Not _tabSerieLeeg Then
                ' As with lines, the serial attaches to the last SERIENUMMERS container, which may
                ' belong to an earlier Excel row's line.
                Dim index As Integer = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMERS.Rows.Count - 1
                If index <> -1 Then
                    VOORRAADCORRECTIESERIENUMMERrow.VOORRAADCORRECTIESERIENUMMERS_Id = CType(MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMERS.Rows(index).Item("VOORRAADCORRECTIESERIENUMMERS_Id"), Integer)
                End If
                MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMER.AddVOORRAADCORRECTIESERIENUMMERRow(VOORRAADCORRECTIESERIENUMMERrow)
            End If

            ' Set after an extra line is added. It tells the next extra serial tab that it needs a
            ' new container linked to that line.
            Dim moet_schaduw_sernum As Boolean = False
            ' Tab pages are visited in collection order, so the order of the extra tabs decides
            ' which extra line each extra serial tab hangs under.
            For Each tb As TabPage In MainForm.comboboxTabControl.TabPages

                If tb.Name.Contains("vrdcorrectieregelextra") Then


                    ' Each extra tab gets a fresh REGEL row. The variable is reused, so from here
                    ' on it refers to the extra line, which the serial branch relies on.
                    Dim _tabExtraRegelLeeg As Boolean = True
                    'GESPLITSTE VRDCORRECTIENEGEL
                    VOORRAADCORRECTIEREGELrow = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIEREGEL.NewVOORRAADCORRECTIEREGELRow

                    'Keys
                    VOORRAADCORRECTIEREGELrow.VOORRAADCORRECTIE_REGELS_Id = VOORRAADCORRECTIE_REGELSrow.VOORRAADCORRECTIE_REGELS_Id


                    Try
                        For Each lddc As Control In MainForm.comboboxTabControl.TabPages(tb.Name).Controls
                            ' This catch-all ignores any other exception for a single control and
                            ' moves on to the next one. That includes a stripped name that matches
                            ' no column and an ArgumentException thrown by cleanUpData.
                            Try
                                If lddc.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim ldd As LabelDropDown.LabelDropDown = lddc
                                    If ldd.ComboSelected <> "" Then
                                        If Not excelrow(ldd.ComboSelected) Is DBNull.Value And excelrow(ldd.ComboSelected).ToString <> "" Then
                                            Try
                                                'Om de orgineel kolomnaam maak we naam van de control de naam van de kolom. 
                                                ' hier moeten we dus de "NN">> in de Comtrol en checken op de NN  in de kolomnaam.
                                                'vb. Controlnaam = burgerlijkestaat_nn_2 >> De kolomnaam= burgerlijkestaat_nn
                                                VOORRAADCORRECTIEREGELrow.Item(ldd.Name.Replace(tb.Name.Replace("vrdcorrectieregelextra", ""), "")) = MainForm.cleanUpData(excelrow(ldd.ComboSelected), ldd.Name, MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIEREGEL.Columns(ldd.Name.Replace(tb.Name.Replace("vrdcorrectieregelextra", ""), "")).DataType.ToString, MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIEREGEL.Columns(ldd.Name.Replace(tb.Name.Replace("vrdcorrectieregelextra", ""), "")).MaxLength)
                                                _tabExtraRegelLeeg = False
                                            Catch iex As InvalidCastException
                                                ' Here the control name is also passed, so the
                                                ' message can identify which extra field failed.
                                                If Not MainForm.displayDutcherror(row, iex.Message.ToString, ldd.Name) Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End If
                                End If

                            Catch ex As Exception

                            End Try
                        Next
                    Catch icx As InvalidCastException

                    Catch iex As System.FormatException
                        If Not MainForm.displayDutcherror(row, iex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try

                    ' Even checken als de kopPartRow niet helemaal leeg is , dan moet de regelPartRows ook worden toegevoegd
                    If Not _tabKopLeeg And _tabRegelLeeg And Not _tabExtraRegelLeeg Then
                        VOORRAADCORRECTIE_REGELSrow.VOORRAADCORRECTIE_Id = VOORRAADCORRECTIErow.VOORRAADCORRECTIE_Id
                        MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_REGELS.AddVOORRAADCORRECTIE_REGELSRow(VOORRAADCORRECTIE_REGELSrow)
                        _tabRegelLeeg = False
                    End If

                    If Not _tabExtraRegelLeeg Then
                        ' Like the main line, the extra line attaches to the last container in the
                        ' table.
                        Dim index As Integer = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_REGELS.Rows.Count - 1
                        If index <> -1 Then
                            VOORRAADCORRECTIEREGELrow.VOORRAADCORRECTIE_REGELS_Id = CType(MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIE_REGELS.Rows(index).Item("VOORRAADCORRECTIE_REGELS_Id"), Integer)
                        End If

                        MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIEREGEL.AddVOORRAADCORRECTIEREGELRow(VOORRAADCORRECTIEREGELrow)
                        moet_schaduw_sernum = True
                    End If


                ElseIf tb.Name.Contains("vrdserienummerextra") Then


                    'Even checken als deze Extra lijn gevuld is, dan aanmaken. 
                    If moet_schaduw_sernum Then
                        'SERIENUMMERS
                        VOORRAADCORRECTIESERIENUMMERSrow = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMERS.NewVOORRAADCORRECTIESERIENUMMERSRow
                        ' VOORRAADCORRECTIEREGELrow now holds the extra line just added, so the
                        ' new container links to it. It is added even if this serial tab turns out
                        ' to have no values.
                        VOORRAADCORRECTIESERIENUMMERSrow.VOORRAADCORRECTIEREGEL_Id = VOORRAADCORRECTIEREGELrow.VOORRAADCORRECTIEREGEL_Id
                        MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMERS.AddVOORRAADCORRECTIESERIENUMMERSRow(VOORRAADCORRECTIESERIENUMMERSrow)

                        ' The flags are cleared so that later serial tabs for the same extra line
                        ' reuse this container and it is not added again below.
                        moet_schaduw_sernum = False
                        _tabSerieLeeg = False
                    End If


                    ' A fresh serial row per serial tab, keyed to whichever container the
                    ' SERIENUMMERS variable currently holds.
                    Dim _tabSernumExtraLeeg As Boolean = True
                    'SERIENUMMERS
                    VOORRAADCORRECTIESERIENUMMERrow = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMER.NewVOORRAADCORRECTIESERIENUMMERRow

                    'Keys
                    VOORRAADCORRECTIESERIENUMMERrow.VOORRAADCORRECTIESERIENUMMERS_Id = VOORRAADCORRECTIESERIENUMMERSrow.VOORRAADCORRECTIESERIENUMMERS_Id

                    Try
                        For Each lddc As Control In MainForm.comboboxTabControl.TabPages(tb.Name).Controls
                            Try
                                If lddc.GetType() Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim ldd As LabelDropDown.LabelDropDown = lddc
                                    If ldd.ComboSelected <> "" Then
                                        If Not excelrow(ldd.ComboSelected) Is DBNull.Value And excelrow(ldd.ComboSelected).ToString <> "" Then
                                            Try
                                                'Om de orgineel kolomnaam maak we naam van de control de naam van de kolom. 
                                                ' hier moeten we dus de "NN">> in de Comtrol en checken op de NN  in de kolomnaam.
                                                'vb. Controlnaam = burgerlijkestaat_nn_2 >> De kolomnaam= burgerlijkestaat_nn
                                                VOORRAADCORRECTIESERIENUMMERrow.Item(ldd.Name.Replace(tb.Name.Replace("vrdserienummerextra", ""), "")) = MainForm.cleanUpData(excelrow(ldd.ComboSelected), ldd.Name, MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMER.Columns(ldd.Name.Replace(tb.Name.Replace("vrdserienummerextra", ""), "")).DataType.ToString, MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMER.Columns(ldd.Name.Replace(tb.Name.Replace("vrdserienummerextra", ""), "")).MaxLength)
                                                _tabSernumExtraLeeg = False
                                            Catch iex As InvalidCastException
                                                If Not MainForm.displayDutcherror(row, iex.Message.ToString, ldd.Name) Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End If
                                End If

                            Catch ex As Exception

                            End Try
                        Next
                    Catch icx As InvalidCastException

                    Catch iex As System.FormatException
                        If Not MainForm.displayDutcherror(row, iex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try

                    ' Even checken als de regelPartRow niet helemaal leeg is , dan moet de serieRows ook worden toegevoegd
                    If Not _tabRegelLeeg And _tabSerieLeeg And Not _tabSernumExtraLeeg Then
                        VOORRAADCORRECTIESERIENUMMERSrow.VOORRAADCORRECTIEREGEL_Id = VOORRAADCORRECTIEREGELrow.VOORRAADCORRECTIEREGEL_Id
                        MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMERS.AddVOORRAADCORRECTIESERIENUMMERSRow(VOORRAADCORRECTIESERIENUMMERSrow)
                        ' Clearing _tabSerieLeeg stops later extra serial tabs in this Excel row
                        ' from adding this container again.
                        _tabSerieLeeg = False
                    End If

                    If Not _tabSernumExtraLeeg Then
                        ' The serial attaches to the last SERIENUMMERS container, which is
                        ' normally the one added just before it for this Excel row.
                        Dim index As Integer = MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMERS.Rows.Count - 1
                        If index <> -1 Then
                            VOORRAADCORRECTIESERIENUMMERrow.VOORRAADCORRECTIESERIENUMMERS_Id = CType(MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMERS.Rows(index).Item("VOORRAADCORRECTIESERIENUMMERS_Id"), Integer)
                        End If

                        MainForm.dsKING_VOORRAADCORRECTIES.VOORRAADCORRECTIESERIENUMMER.AddVOORRAADCORRECTIESERIENUMMERRow(VOORRAADCORRECTIESERIENUMMERrow)
                    End If

                End If
            Next

            ' voor de progress indicator
            MainForm.ProgressBar1.Value = row
            ' The Value set above must stay within the bar's Minimum and Maximum. The Refresh call
            ' repaints the bar after each Excel row.
            MainForm.ProgressBar1.Refresh()
            ' The counter advances for every Excel row, including rows that added nothing, so
            ' error numbers keep matching the sheet order.
            row += 1
        Next


    End Sub

End Class
