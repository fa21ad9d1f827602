''' <summary>
''' Turns each row of the first table of the loaded Excel data into a nested delivery structure in
''' MainForm's KING_DIRECTELEVERINGEN dataset. The structure has one root and, per row, a delivery
''' with a head, a lines group, lines, a details group and details. Each part is filled from a tab
''' page whose LabelDropDown controls map a dataset column (the control's Name) to an Excel column
''' (its ComboSelected), with values passed through MainForm.cleanUpData. A part is added only when
''' one of its mapped cells holds data, and a part without its own parent attaches to the newest
''' parent row, so later Excel rows can continue an earlier row's delivery. Extra line and detail
''' tab pages are then handled in tab order for the same Excel row.
''' </summary>
Public Class KingDirecteLeveringen
    ''' <summary>
    ''' Rows go straight into the shared dataset as the loop runs. When displayDutcherror returns
    ''' False the sub leaves at once, keeping everything already added for earlier rows and for
    ''' earlier parts of the current row.
    ''' </summary>
    Public Shared Sub matchDIRECTELEVERINGFields()


        Dim _drg As KING_DIRECTELEVERINGEN.DIRECTELEVERINGENRow ' Declare a DataRow variable.
        ' One root row is made per call and added before the loop, and every delivery created
        ' below carries its id.
        _drg = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGEN.NewDIRECTELEVERINGENRow

        MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGEN.AddDIRECTELEVERINGENRow(_drg)

        Dim intlijn As Integer = 0
        ' Each call lowers the bar's maximum by one. The loop sets values from 0 up to the row
        ' count minus one, one per Excel row.
        MainForm.ProgressBar1.Maximum = MainForm.ProgressBar1.Maximum - 1
        ' intlijn is the 0-based position of this Excel row and is the number shown in every error
        ' message.
        For Each _dataRow As System.Data.DataRow In MainForm.excelDataSet.Tables(0).Rows


            Dim _drgDirecteLevering As KING_DIRECTELEVERINGEN.DIRECTELEVERINGRow, _drgDirecteLeveringKop As KING_DIRECTELEVERINGEN.DIRECTELEVERINGKOPRow, _drgDirecteLeveringRegels As KING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELSRow, _drgDirecteLeveringRegel As KING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELRow, _drgDirecteLeveringRegelDetails As KING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAILSRow, _drgDirecteLeveringRegelDetail As KING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAILRow

            ' Fresh rows for all six levels are made for every Excel row, but each is added to its
            ' table further down only when its part turned out to hold data. Unused rows are
            ' simply dropped.
            _drgDirecteLevering = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERING.NewDIRECTELEVERINGRow
            _drgDirecteLeveringKop = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGKOP.NewDIRECTELEVERINGKOPRow
            _drgDirecteLeveringRegels = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELS.NewDIRECTELEVERINGREGELSRow
            _drgDirecteLeveringRegel = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.NewDIRECTELEVERINGREGELRow
            _drgDirecteLeveringRegelDetails = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAILS.NewDIRECTELEVERINGREGELDETAILSRow
            _drgDirecteLeveringRegelDetail = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAIL.NewDIRECTELEVERINGREGELDETAILRow


            ' The parent ids are read from rows not yet in their tables, chaining the six new rows
            ' together. The lines and details steps below may overwrite them so a row points at a
            ' parent from an earlier Excel row.
            _drgDirecteLevering.DIRECTELEVERINGEN_Id = _drg.DIRECTELEVERINGEN_Id
            _drgDirecteLeveringKop.DIRECTELEVERING_Id = _drgDirecteLevering.DIRECTELEVERING_Id
            _drgDirecteLeveringRegels.DIRECTELEVERING_Id = _drgDirecteLevering.DIRECTELEVERING_Id
            _drgDirecteLeveringRegel.DIRECTELEVERINGREGELS_Id = _drgDirecteLeveringRegels.DIRECTELEVERINGREGELS_Id
            _drgDirecteLeveringRegelDetails.DIRECTELEVERINGREGEL_Id = _drgDirecteLeveringRegel.DIRECTELEVERINGREGEL_Id
            _drgDirecteLeveringRegelDetail.DIRECTELEVERINGREGELDETAILS_Id = _drgDirecteLeveringRegelDetails.DIRECTELEVERINGREGELDETAILS_Id


            'KOP
            Dim kopLeeg As Boolean = True
            ' Each control here is read as a LabelDropDown whose Name is a DIRECTELEVERINGKOP
            ' column and whose ComboSelected names the Excel column to read. An empty selection
            ' means the field is not mapped.
            For Each _Cont As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages.Item("DRL_Kop").Controls
                If _Cont.ComboSelected <> "" Then
                    ' A cell counts only when it is neither DBNull nor an empty string. Blank
                    ' cells leave the column unset and do not mark the head as filled.
                    If _dataRow.Item(_Cont.ComboSelected) IsNot DBNull.Value And _dataRow.Item(_Cont.ComboSelected).ToString <> "" Then
                        Try
                            ' The target column's type name and MaxLength go to cleanUpData so it
                            ' can convert the Excel value to fit this column.
                            _drgDirecteLeveringKop.Item(_Cont.Name) = MainForm.cleanUpData(_dataRow.Item(_Cont.ComboSelected), _Cont.Name, MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGKOP.Columns(_Cont.Name).DataType.ToString, MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGKOP.Columns(_Cont.Name).MaxLength)
                            kopLeeg = False
                        Catch ex As InvalidCastException
                            ' A cast failure is only reported. The field stays unset and
                            ' processing goes on with the next control.
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", intlijn, ex.Message))
                        Catch ex As ArgumentException
                            ' An ArgumentException is passed to displayDutcherror, and a False
                            ' answer ends the whole import here.
                            If MainForm.displayDutcherror(intlijn, ex.Message.ToString) = False Then Exit Sub
                        End Try

                    End If
                End If
            Next

            ' Without head data no delivery is added for this Excel row, so its line and detail
            ' data can only join an earlier delivery.
            If Not kopLeeg Then


                MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERING.AddDIRECTELEVERINGRow(_drgDirecteLevering)
                MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGKOP.AddDIRECTELEVERINGKOPRow(_drgDirecteLeveringKop)
            End If

            'regels
            Dim regelsLeeg As Boolean = True
            ' A FormatException while reading this page goes to displayDutcherror, and a False
            ' answer stops the import. An InvalidCastException caught out here is ignored, and the
            ' rest of the page is skipped.
            Try
                For Each _Cont2 As Control In MainForm.comboboxTabControl.TabPages.Item("DRL_Regel").Controls
                    ' The page may hold other controls as well; only LabelDropDown controls are
                    ' mapped.
                    If _Cont2.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim _Cont As LabelDropDown.LabelDropDown = _Cont2
                        If _Cont.ComboSelected <> "" Then
                            If _dataRow.Item(_Cont.ComboSelected) IsNot DBNull.Value And _dataRow.Item(_Cont.ComboSelected).ToString <> "" Then
                                Try
                                    _drgDirecteLeveringRegel.Item(_Cont.Name) = MainForm.cleanUpData(_dataRow.Item(_Cont.ComboSelected), _Cont.Name, MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.Columns(_Cont.Name).DataType.ToString, MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.Columns(_Cont.Name).MaxLength)
                                    regelsLeeg = False

                                Catch ex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", intlijn, ex.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(intlijn, ex.Message.ToString) = False Then Exit Sub
                                End Try

                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException

            Catch ex As FormatException
                If MainForm.displayDutcherror(intlijn, ex.Message.ToString) = False Then Exit Sub
            End Try


            ' A new lines group is opened only when this Excel row has both head and line data.
            ' The group belongs to the delivery added just above.
            If Not kopLeeg And Not regelsLeeg Then

                _drgDirecteLeveringRegels.DIRECTELEVERING_Id = _drgDirecteLevering.DIRECTELEVERING_Id
                MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELS.AddDIRECTELEVERINGREGELSRow(_drgDirecteLeveringRegels)
            End If
            If Not regelsLeeg Then


                ' The line attaches to the newest lines group: this row's own if one was just
                ' added, otherwise the group of the last Excel row that opened one. Example: row 0
                ' has head and line data, so it opens group G1 with line L1. Row 1 has only line
                ' data, opens no group, and its line L2 also lands in G1.
                Dim laatsteIndex As Integer = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELS.Rows.Count - 1
                ' If the lines table is still empty, the line keeps the id of this row's own
                ' group, which was never added.
                If laatsteIndex <> -1 Then
                    _drgDirecteLeveringRegel.DIRECTELEVERINGREGELS_Id = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELS.Rows(laatsteIndex)("DIRECTELEVERINGREGELS_Id")
                End If
                MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.AddDIRECTELEVERINGREGELRow(_drgDirecteLeveringRegel)


            End If

            'regels details
            Dim regelsDetailLeeg As Boolean = True
            Try
                ' The detail page follows the same mapping rules as the lines page, filling a
                ' DIRECTELEVERINGREGELDETAIL row.
                For Each _Cont2 As Control In MainForm.comboboxTabControl.TabPages.Item("DRL_Regeldetail").Controls
                    If _Cont2.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim _Cont As LabelDropDown.LabelDropDown = _Cont2

                        If _Cont.ComboSelected <> "" Then
                            If _dataRow.Item(_Cont.ComboSelected) IsNot DBNull.Value And _dataRow.Item(_Cont.ComboSelected).ToString <> "" Then
                                Try

                                    _drgDirecteLeveringRegelDetail.Item(_Cont.Name) = MainForm.cleanUpData(_dataRow.Item(_Cont.ComboSelected), _Cont.Name, MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAIL.Columns(_Cont.Name).DataType.ToString, MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAIL.Columns(_Cont.Name).MaxLength)
                                    regelsDetailLeeg = False

                                Catch ex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", intlijn, ex.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(intlijn, ex.Message.ToString) = False Then Exit Sub
                                End Try

                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException

            Catch ex As FormatException
                If MainForm.displayDutcherror(intlijn, ex.Message.ToString) = False Then Exit Sub
            End Try


            ' A details group is opened only when this Excel row has both line and detail data. It
            ' hangs under the newest line, which is the one added just above.
            If Not regelsDetailLeeg And Not regelsLeeg Then


                Dim laatsteIndex As Integer = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.Rows.Count - 1
                If laatsteIndex <> -1 Then
                    _drgDirecteLeveringRegelDetails.DIRECTELEVERINGREGEL_Id = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.Rows(laatsteIndex)("DIRECTELEVERINGREGEL_Id")
                Else
                    _drgDirecteLeveringRegelDetails.DIRECTELEVERINGREGEL_Id = 0
                End If
                MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAILS.AddDIRECTELEVERINGREGELDETAILSRow(_drgDirecteLeveringRegelDetails)
            End If

            ' Detail data on a row without line data joins the newest details group, possibly one
            ' from an earlier Excel row. With no details group at all, the parent id becomes 0.
            If Not regelsDetailLeeg Then
                Dim laatsteIndex As Integer = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAILS.Rows.Count - 1
                If laatsteIndex <> -1 Then
                    _drgDirecteLeveringRegelDetail.DIRECTELEVERINGREGELDETAILS_Id = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAILS.Rows(laatsteIndex)("DIRECTELEVERINGREGELDETAILS_Id")
                Else
                    _drgDirecteLeveringRegelDetail.DIRECTELEVERINGREGELDETAILS_Id = 0
                End If

                MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAIL.AddDIRECTELEVERINGREGELDETAILRow(_drgDirecteLeveringRegelDetail)
            End If

            'regelExtraToegevoegd
            Dim regelExtraToegevoegd As Boolean = False
            ' Extra pages are handled in tab order. A "regeldetailextra" page attaches to the line
            ' made by the nearest "regelextra" page before it that had data for this row, so
            ' reordering tabs changes which line a detail belongs to.
            For Each _Page As TabPage In MainForm.comboboxTabControl.TabPages
                ' Page names are compared case-sensitively, so the fixed pages DRL_Kop, DRL_Regel
                ' and DRL_Regeldetail never match. What remains of the page name once this prefix
                ' is removed is the tag its control names carry.
                If _Page.Name.Contains("drl_leveringsregelextra") Then
                    Dim blnRegelLeeg As Boolean = True
                    ' Each extra lines page yields its own new line row, so one Excel row can
                    ' produce several lines.
                    _drgDirecteLeveringRegel = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.NewDIRECTELEVERINGREGELRow
                    _drgDirecteLeveringRegel.DIRECTELEVERINGREGELS_Id = _drgDirecteLeveringRegels.DIRECTELEVERINGREGELS_Id
                    Try
                        For Each _Cont2 As Control In MainForm.comboboxTabControl.TabPages.Item(_Page.Name).Controls
                            ' Any other exception for a single control, such as a stripped name
                            ' with no matching column, is swallowed, and only that control is
                            ' skipped.
                            Try
                                If _Cont2.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim _Cont As LabelDropDown.LabelDropDown = _Cont2
                                    If _Cont.ComboSelected <> "" Then
                                        If _dataRow.Item(_Cont.ComboSelected) IsNot DBNull.Value And _dataRow.Item(_Cont.ComboSelected).ToString <> "" Then
                                            Try
                                                ' The column name is the control name with the page
                                                ' tag removed wherever it occurs. Example: on page
                                                ' drl_leveringsregelextra2 the tag is 2, so a
                                                ' control named X2 fills column X. The tag must not
                                                ' appear elsewhere in a column name. cleanUpData
                                                ' still receives the full control name.
                                                _drgDirecteLeveringRegel.Item(_Cont.Name.Replace(_Page.Name.Replace("drl_leveringsregelextra", ""), "")) = MainForm.cleanUpData(_dataRow.Item(_Cont.ComboSelected), _Cont.Name, MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.Columns(_Cont.Name.Replace(_Page.Name.Replace("drl_leveringsregelextra", ""), "")).DataType.ToString, MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.Columns(_Cont.Name.Replace(_Page.Name.Replace("drl_leveringsregelextra", ""), "")).MaxLength)
                                                blnRegelLeeg = False
                                            Catch ex As InvalidCastException
                                                ' Cast errors here also pass the control name to
                                                ' displayDutcherror, and a False answer ends the
                                                ' import.
                                                If MainForm.displayDutcherror(intlijn, ex.Message.ToString, _Cont.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As InvalidCastException

                    Catch ex As FormatException
                        If MainForm.displayDutcherror(intlijn, ex.Message.ToString) = False Then Exit Sub
                    End Try

                    ' If the row has a head and the main lines tab had no data, the first extra
                    ' line with data adds the group. Clearing regelsLeeg stops later pages from
                    ' adding it again.
                    If Not kopLeeg And regelsLeeg And Not blnRegelLeeg Then
                        _drgDirecteLeveringRegels.DIRECTELEVERING_Id = _drgDirecteLevering.DIRECTELEVERING_Id
                        MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELS.AddDIRECTELEVERINGREGELSRow(_drgDirecteLeveringRegels)
                        regelsLeeg = False
                    End If

                    If Not blnRegelLeeg Then
                        ' As with the main lines page, the extra line attaches to the newest lines
                        ' group. That may be the group just added for this row or one from an
                        ' earlier row.
                        Dim laatsteIndex As Integer = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELS.Rows.Count - 1
                        If laatsteIndex <> -1 Then
                            _drgDirecteLeveringRegel.DIRECTELEVERINGREGELS_Id = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELS.Rows(laatsteIndex)("DIRECTELEVERINGREGELS_Id")
                        End If

                        MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.AddDIRECTELEVERINGREGELRow(_drgDirecteLeveringRegel)
                        ' The flag tells the next detail extra page to open a details group under
                        ' this line.
                        regelExtraToegevoegd = True
                    End If


                ElseIf _Page.Name.Contains("drl_leveringsregeldetailextra") Then


                    ' Only the first detail extra page after an added extra line opens a new
                    ' details group. Later detail pages, and pages with no extra line before them,
                    ' reuse the newest details group in the table.
                    If regelExtraToegevoegd Then
                        _drgDirecteLeveringRegelDetails = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAILS.NewDIRECTELEVERINGREGELDETAILSRow
                        ' The newest line is the extra line added above, not the main line; the
                        ' row variable may since hold the never-added line of a later empty page.
                        _drgDirecteLeveringRegelDetails.DIRECTELEVERINGREGEL_Id = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.Rows(MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGEL.Rows.Count - 1)("DIRECTELEVERINGREGEL_Id")
                        MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAILS.AddDIRECTELEVERINGREGELDETAILSRow(_drgDirecteLeveringRegelDetails)
                        ' Resetting the flag means a second detail page for the same extra line
                        ' adds its detail to this same group.
                        regelExtraToegevoegd = False
                    End If

                    Dim blnRegelDetailLeeg As Boolean = True
                    _drgDirecteLeveringRegelDetail = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAIL.NewDIRECTELEVERINGREGELDETAILRow
                    ' The parent starts as the current details row variable, which is either the
                    ' group just opened or this Excel row's own from the start of the loop. It is
                    ' replaced below by the newest details group once data is found.
                    _drgDirecteLeveringRegelDetail.DIRECTELEVERINGREGELDETAILS_Id = _drgDirecteLeveringRegelDetails.DIRECTELEVERINGREGELDETAILS_Id
                    Try
                        For Each _Cont2 As Control In MainForm.comboboxTabControl.TabPages.Item(_Page.Name).Controls
                            Try
                                If _Cont2.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim _Cont As LabelDropDown.LabelDropDown = _Cont2
                                    If _Cont.ComboSelected <> "" Then
                                        If _dataRow.Item(_Cont.ComboSelected) IsNot DBNull.Value And _dataRow.Item(_Cont.ComboSelected).ToString <> "" Then
                                            Try
                                                ' Column names are derived the same way as on extra
                                                ' line pages, removing this page's tag from the
                                                ' control name.
                                                _drgDirecteLeveringRegelDetail.Item(_Cont.Name.Replace(_Page.Name.Replace("drl_leveringsregeldetailextra", ""), "")) = MainForm.cleanUpData(_dataRow.Item(_Cont.ComboSelected), _Cont.Name, MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAIL.Columns(_Cont.Name.Replace(_Page.Name.Replace("drl_leveringsregeldetailextra", ""), "")).DataType.ToString, MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAIL.Columns(_Cont.Name.Replace(_Page.Name.Replace("drl_leveringsregeldetailextra", ""), "")).MaxLength)
                                                blnRegelDetailLeeg = False
                                            Catch ex As InvalidCastException
                                                If MainForm.displayDutcherror(intlijn, ex.Message.ToString, _Cont.Name) = False Then Exit Sub
                                            End Try
                                        End If
                                    End If
                                End If

                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As InvalidCastException

                    Catch ex As FormatException
                        If MainForm.displayDutcherror(intlijn, ex.Message.ToString) = False Then Exit Sub
                    End Try

                    ' Detail data on an extra page also opens the lines group when the row has a
                    ' head but no lines yet, even though no line is added at this point.
                    If Not kopLeeg And regelsLeeg And Not blnRegelDetailLeeg Then
                        _drgDirecteLeveringRegels.DIRECTELEVERING_Id = _drgDirecteLevering.DIRECTELEVERING_Id
                        MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELS.AddDIRECTELEVERINGREGELSRow(_drgDirecteLeveringRegels)
                        regelsLeeg = False
                    End If

                    ' The detail joins the newest details group. Unlike the main detail page, an
                    ' empty table leaves the parent id taken from the row variable instead of 0.
                    If Not blnRegelDetailLeeg Then
                        Dim laatsteIndex As Integer = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAILS.Rows.Count - 1

                        If laatsteIndex <> -1 Then
                            _drgDirecteLeveringRegelDetail.DIRECTELEVERINGREGELDETAILS_Id = MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAILS.Rows(laatsteIndex)("DIRECTELEVERINGREGELDETAILS_Id")

                        End If

                        MainForm.dsKING_DIRECTELEVERINGEN.DIRECTELEVERINGREGELDETAIL.AddDIRECTELEVERINGREGELDETAILRow(_drgDirecteLeveringRegelDetail)
                    End If
                End If

            Next
            ' Progress is updated once per Excel row, after all its pages are done. A row that
            ' stops the import early never gets here.
            MainForm.ProgressBar1.Value = intlijn
            MainForm.ProgressBar1.Refresh()
            intlijn += 1
        Next

    End Sub
End Class
