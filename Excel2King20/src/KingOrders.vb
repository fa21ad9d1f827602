''' <summary>
''' Converts every row of the first table in MainForm.excelDataSet into a tree of typed rows in
''' MainForm.dsKING_ORDERS, all under one ORDERS root created per call. For each spreadsheet row it
''' walks the tab pages of MainForm.comboboxTabControl, where each LabelDropDown pairs a target
''' column (its Name) with a spreadsheet column (its ComboSelected), and passes every non-empty cell
''' through MainForm.cleanUpData together with the target column's type name and MaxLength. A
''' section row (order header, free fields, colli, addresses, lines, line details) is added only
''' when at least one of its fields was mapped. When a wrapper is not added for a row, its free
''' field, collo, line or detail child is linked to the newest wrapper already in the table, so a
''' row without header fields continues the previous order. Errors go through
''' MainForm.displayDutcherror, and a False answer stops the whole import, leaving the rows added so
''' far in the dataset.
''' </summary>
Public Class KingOrders

    Public Shared Sub matchORDERSFields()
        ' One ORDERS row is added per call, before the loop, so every ORDER row created below
        ' hangs under the same root; calling this method again adds a second root to the same
        ' dataset.
        Dim ord As KING_ORDERS.ORDERSRow = MainForm.dsKING_ORDERS.ORDERS.NewORDERSRow
        MainForm.dsKING_ORDERS.ORDERS.AddORDERSRow(ord)

        ' 1-based spreadsheet row number, used in the error messages and as the progress bar
        ' value; it only advances at the end of a fully processed row.
        Dim currentrowNumber As Integer = 1

        ' Each spreadsheet row is read by column name: ROW(c.ComboSelected) looks up the column
        ' chosen in a drop-down, so every non-empty selection must name a column of this table.
        For Each ROW As DataRow In MainForm.excelDataSet.Tables(0).Rows
            ' Fresh rows for every table are created for each spreadsheet row, but none is added
            ' yet; whether a row is added depends on which of its fields get values below.
            Dim order As KING_ORDERS.ORDERRow = MainForm.dsKING_ORDERS.ORDER.NewORDERRow
            Dim collis As KING_ORDERS.ORDERCOLLIRow = MainForm.dsKING_ORDERS.ORDERCOLLI.NewORDERCOLLIRow
            Dim collos As KING_ORDERS.ORDERCOLLORow = MainForm.dsKING_ORDERS.ORDERCOLLO.NewORDERCOLLORow
            Dim orderregels As KING_ORDERS.ORDERREGELSRow = MainForm.dsKING_ORDERS.ORDERREGELS.NewORDERREGELSRow
            Dim orderregel As KING_ORDERS.ORDERREGELRow = MainForm.dsKING_ORDERS.ORDERREGEL.NewORDERREGELRow
            Dim orderregeldetails As KING_ORDERS.ORDERREGELDETAILSRow = MainForm.dsKING_ORDERS.ORDERREGELDETAILS.NewORDERREGELDETAILSRow
            Dim orderregeldetail As KING_ORDERS.ORDERREGELDETAILRow = MainForm.dsKING_ORDERS.ORDERREGELDETAIL.NewORDERREGELDETAILRow
            Dim orderkop As KING_ORDERS.ORDERKOPRow = MainForm.dsKING_ORDERS.ORDERKOP.NewORDERKOPRow
            Dim orderkopvrijerubrieken As KING_ORDERS.ORK_VRIJERUBRIEKENRow = MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEKEN.NewORK_VRIJERUBRIEKENRow
            Dim orderkopvrijerubriek As KING_ORDERS.ORK_VRIJERUBRIEKRow = MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.NewORK_VRIJERUBRIEKRow
            Dim ork_verzendadres As KING_ORDERS.ORK_VERZENDADRESRow = MainForm.dsKING_ORDERS.ORK_VERZENDADRES.NewORK_VERZENDADRESRow
            Dim ork_eindbestemmingadres As KING_ORDERS.ORK_EINDBESTEMMINGADRESRow = MainForm.dsKING_ORDERS.ORK_EINDBESTEMMINGADRES.NewORK_EINDBESTEMMINGADRESRow

            'create the Parent_Child relation
            order.ORDERS_Id = ord.ORDERS_Id
            ' Ids are copied from rows that are not yet in their tables, so each link relies on
            ' the id a row already holds when it is created. The wrapper rows (ORDERCOLLI,
            ' ORDERREGELS, ORDERREGELDETAILS, ORK_VRIJERUBRIEKEN) may later be skipped, in which
            ' case their children are relinked to the newest wrapper in the table.
            orderkop.ORDER_Id = order.ORDER_Id
            collis.ORDER_Id = order.ORDER_Id
            collos.ORDERCOLLI_Id = collis.ORDERCOLLI_Id

            orderregels.ORDER_Id = order.ORDER_Id
            orderregel.ORDERREGELS_Id = orderregels.ORDERREGELS_Id
            orderregeldetails.ORDERREGEL_Id = orderregel.ORDERREGEL_Id
            orderregeldetail.ORDERREGELDETAILS_Id = orderregeldetails.ORDERREGELDETAILS_Id

            ' Both address rows point at this row's ORDERKOP id, whether or not that ORDERKOP row
            ' is added below.
            ork_verzendadres.ORDERKOP_Id = orderkop.ORDERKOP_Id
            ork_eindbestemmingadres.ORDERKOP_Id = orderkop.ORDERKOP_Id
            'first map all the orderkop related info into the orderkop row
            Dim orderkopEmpty As Boolean = True
            ' The cast in the loop header requires every control on this page to be a
            ' LabelDropDown. Each one whose selection names a column with a non-empty cell writes
            ' the cleaned value into the ORDERKOP column named by the control, and one such field
            ' is enough to clear orderkopEmpty.
            For Each c As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("ORD_Orderkop1").Controls
                ' And, unlike AndAlso, evaluates both cell tests; DBNull.Value.ToString returns an
                ' empty string, so a null cell fails both tests either way.
                If c.ComboSelected <> "" AndAlso (ROW(c.ComboSelected) IsNot DBNull.Value _
                   And ROW(c.ComboSelected).ToString <> "") Then
                    ' An InvalidCastException only shows a message and moves on to the next field.
                    ' An ArgumentException goes to displayDutcherror, and a False answer ends the
                    ' whole import, not just this row.
                    Try
                        orderkop(c.Name) = MainForm.cleanUpData(ROW(c.ComboSelected), c.Name, MainForm.dsKING_ORDERS.ORDERKOP.Columns(c.Name).DataType.ToString, MainForm.dsKING_ORDERS.ORDERKOP.Columns(c.Name).MaxLength)
                        orderkopEmpty = False
                    Catch ex As InvalidCastException
                        MessageBox.Show("Fout op regel " & currentrowNumber & " voor kolom: '" & ex.Message & "'")
                    Catch ex As ArgumentException
                        If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try
                End If
            Next
            ' Second header page, mapped the same way into the same ORDERKOP row; a column mapped
            ' on more than one page keeps the value written last.
            For Each c As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("ORD_Orderkop2").Controls

                If c.ComboSelected <> "" AndAlso (ROW(c.ComboSelected) IsNot DBNull.Value _
                    And ROW(c.ComboSelected).ToString <> "") Then
                    Try
                        orderkop(c.Name) = MainForm.cleanUpData(ROW(c.ComboSelected), c.Name, MainForm.dsKING_ORDERS.ORDERKOP.Columns(c.Name).DataType.ToString, MainForm.dsKING_ORDERS.ORDERKOP.Columns(c.Name).MaxLength)
                        orderkopEmpty = False
                    Catch ex As InvalidCastException
                        MessageBox.Show("Fout op regel " & currentrowNumber & " voor kolom: '" & ex.Message & "'")
                    Catch ex As ArgumentException
                        If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try
                End If
            Next
            ' Third header page. VERWIJDERORDER sits among these controls but is skipped here and
            ' read separately below as a delete flag rather than as a header field.
            For Each c As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("ORD_Orderkop3").Controls
                If c.ComboSelected <> "" AndAlso c IsNot MainForm.VERWIJDERORDER AndAlso (ROW(c.ComboSelected) IsNot DBNull.Value _
                    And ROW(c.ComboSelected).ToString <> "") Then
                    Try
                        orderkop(c.Name) = MainForm.cleanUpData(ROW(c.ComboSelected), c.Name, MainForm.dsKING_ORDERS.ORDERKOP.Columns(c.Name).DataType.ToString, MainForm.dsKING_ORDERS.ORDERKOP.Columns(c.Name).MaxLength)
                        orderkopEmpty = False
                    Catch ex As InvalidCastException
                        MessageBox.Show("Fout op regel " & currentrowNumber & " voor kolom: '" & ex.Message & "'")
                    Catch ex As ArgumentException
                        If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try
                End If
            Next
            'we dont add an empty orderkop
            If orderkopEmpty = False Then
                ' The delete flag is only read for rows that carry header fields. A cell whose
                ' text is exactly "1" marks the ORDER with action "delete", and any other
                ' non-empty text, such as "0" or "yes", leaves action unset.
                If MainForm.VERWIJDERORDER.ComboSelected <> "" AndAlso (ROW(MainForm.VERWIJDERORDER.ComboSelected) IsNot DBNull.Value _
                    And ROW(MainForm.VERWIJDERORDER.ComboSelected).ToString <> "") Then
                    Try
                        If ROW(MainForm.VERWIJDERORDER.ComboSelected).ToString = "1" Then

                            order.action = "delete"
                        End If

                    Catch ex As InvalidCastException
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERORDER'", currentrowNumber, ex.Message))
                    Catch ex As ArgumentException
                        If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try
                End If

                ' ORDER and ORDERKOP are added together and only when a header field was mapped,
                ' so a row with no header fields creates no new order; its other sections attach
                ' to the previous order through the newest-wrapper lookups below.
                MainForm.dsKING_ORDERS.ORDER.AddORDERRow(order)
                MainForm.dsKING_ORDERS.ORDERKOP.AddORDERKOPRow(orderkop)
            End If

            'then map all orderkopvrijerubrieken into orderkop Vrije rubrieken
            Dim OrderkopVrijeRubriekenEmpty As Boolean = True
            Try
                ' Unlike the header pages, this page is walked as Control, so controls of other
                ' types on it are passed over by the type test instead of failing a cast.
                For Each c As Control In MainForm.comboboxTabControl.TabPages("ORD_KopVrijeRubrieken").Controls
                    If c.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim cb As LabelDropDown.LabelDropDown = c
                        ' The gate tests MainForm.ORK_VRIJERUBRIEK's selection and Enabled state,
                        ' but the cell read is the one chosen in cb. Every qualifying control
                        ' writes into the same ORK_VRIJERUBRIEK row, so when several qualify only
                        ' the last name/value pair is kept.
                        If MainForm.ORK_VRIJERUBRIEK.ComboSelected <> "" And MainForm.ORK_VRIJERUBRIEK.Enabled = True AndAlso (ROW(cb.ComboSelected) IsNot DBNull.Value _
                            And ROW(cb.ComboSelected).ToString <> "") Then
                            Try
                                ' The free field name is the chosen spreadsheet column name with
                                ' every "ORK_VRIJERUBRIEK_" removed: a column "ORK_VRIJERUBRIEK_X"
                                ' yields the name "X", and a column without that prefix keeps its
                                ' full name.
                                orderkopvrijerubriek.ORK_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(cb.ComboSelected, "ORK_VRIJERUBRIEK_", ""), cb.Name, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_NAAM").MaxLength)
                                ' The three check boxes choose the value format and are tested in
                                ' this order, so if more than one is checked, number wins over
                                ' date and date wins over time.
                                If MainForm.ORK_CHCK_VRIJERUBRIEK_GETAL.Checked Then
                                    ' Number values have every comma turned into a dot after
                                    ' cleaning, so "12,5" is stored as "12.5".
                                    orderkopvrijerubriek.ORK_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                ElseIf MainForm.ORK_CHCK_VRIJERUBRIEK_DATUM.Checked Then
                                    ' DateTime.Parse uses the current culture, so the same
                                    ' day/month text can parse differently under different
                                    ' regional settings. Text that does not parse throws a
                                    ' FormatException, which leaves the loop and is handled by the
                                    ' outer catch.
                                    Dim datum As Date = DateTime.Parse(CStr(MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                    ' Dates are stored as a four-digit year, month and day joined
                                    ' by hyphens, whatever the layout of the cell.
                                    orderkopvrijerubriek.ORK_VRIJERUBRIEK_WAARDE = datum.ToString("yyyy-MM-dd")
                                ElseIf MainForm.ORK_CHCK_VRIJERUBRIEK_TIJD.Checked Then
                                    Dim tijd As Date = DateTime.Parse(CStr(MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                    ' Only hours and minutes are kept, on a 24-hour clock: a cell
                                    ' parsed as 2:30 PM becomes "14:30".
                                    orderkopvrijerubriek.ORK_VRIJERUBRIEK_WAARDE = tijd.ToString("HH:mm")
                                Else
                                    ' With no format box checked, the cleaned value is stored as
                                    ' it comes back from cleanUpData.
                                    orderkopvrijerubriek.ORK_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").MaxLength)
                                End If
                                OrderkopVrijeRubriekenEmpty = False
                            Catch ex As InvalidCastException
                                ' Only InvalidCastException is caught per field here, and the
                                ' control name is passed along to displayDutcherror, unlike on the
                                ' header pages.
                                If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString, cb.Name) Then
                                    Exit Sub
                                End If
                            End Try
                        End If
                    End If
                Next
            Catch ex As InvalidCastException

            Catch ex As FormatException
                ' A FormatException from DateTime.Parse lands here after the loop has already
                ' stopped, so the remaining free-field controls on this page are not mapped for
                ' this row. A NullReferenceException ends the page the same way, but silently.
                If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                    Exit Sub
                End If
            Catch ex As NullReferenceException
                'ignore
            End Try
            ' The wrapper needs both a mapped free field and this row's header. Without a header
            ' it is not added, and the free field below goes under an earlier wrapper.
            If OrderkopVrijeRubriekenEmpty = False And orderkopEmpty = False Then
                orderkopvrijerubrieken.ORDERKOP_Id = orderkop.ORDERKOP_Id
                MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEKEN.AddORK_VRIJERUBRIEKENRow(orderkopvrijerubrieken)
            End If
            'after I add the orderkopvrijeRubrieken i still need the new key/pkid to put into the vrije rubriek record
            If OrderkopVrijeRubriekenEmpty = False Then
                ' Picks the newest ORK_VRIJERUBRIEKEN row in the table: the one just added when
                ' this row had header fields, otherwise the one from the nearest earlier row that
                ' added one. Example: row 1 has header fields and a free field, row 2 only a free
                ' field, so row 2's value is linked to row 1's wrapper. With no wrapper in the
                ' table (lastcount -1), the id is left as it is.
                Dim lastcount As Integer = MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEKEN.Rows.Count - 1
                If lastcount <> -1 Then
                    orderkopvrijerubriek.ORK_VRIJERUBRIEKEN_Id = MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEKEN.Rows(lastcount).Item("ORK_VRIJERUBRIEKEN_Id")
                End If
                ' The free field row is added even when this row's wrapper was skipped, under
                ' whichever wrapper the lookup above found.
                MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.AddORK_VRIJERUBRIEKRow(orderkopvrijerubriek)
            End If


            'then map the orderkoppen into ordercollo
            Dim OrderkopCollosEmpty As Boolean = True
            Try
                ' Colli fields go into the ORDERCOLLO row under the same names as their controls;
                ' no field is mapped into the ORDERCOLLI wrapper itself.
                For Each c As Control In MainForm.comboboxTabControl.TabPages("ORD_Ordercolli").Controls
                    If c.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim cb As LabelDropDown.LabelDropDown = c
                        If cb.ComboSelected <> "" AndAlso (ROW(cb.ComboSelected) IsNot DBNull.Value _
                            And ROW(cb.ComboSelected).ToString <> "") Then
                            ' Besides the two handled exceptions, a NullReferenceException for a
                            ' single field is swallowed, and mapping continues with the next
                            ' control.
                            Try
                                collos(cb.Name) = MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORDERCOLLO.Columns(cb.Name).DataType.ToString, MainForm.dsKING_ORDERS.ORDERCOLLO.Columns(cb.Name).MaxLength)
                                OrderkopCollosEmpty = False

                            Catch ex As InvalidCastException
                                MessageBox.Show("Fout op regel " & currentrowNumber & " voor kolom: '" & ex.Message & "'")
                            Catch ex As ArgumentException
                                If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                                    Exit Sub
                                End If
                            Catch ex As NullReferenceException

                            End Try
                        End If
                    End If

                Next
            Catch ex As InvalidCastException

            Catch ex As FormatException
                ' Same outer handling as on the free-field page: a FormatException skips the rest
                ' of this page for the row before displayDutcherror is asked.
                If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                    Exit Sub
                End If
            End Try
            ' Same wrapper rule: ORDERCOLLI is added only for a row that has header fields and at
            ' least one collo field. Its ORDER_Id is copied again here, although it was already
            ' set at creation.
            If orderkopEmpty = False And OrderkopCollosEmpty = False Then
                collis.ORDER_Id = order.ORDER_Id
                MainForm.dsKING_ORDERS.ORDERCOLLI.AddORDERCOLLIRow(collis)
            End If

            If OrderkopCollosEmpty = False Then
                ' Links the ORDERCOLLO to the newest ORDERCOLLI. For a row without header fields
                ' that is the previous order's, so several spreadsheet rows can add collo rows to
                ' one order's colli set.
                Dim lastcount As Integer = MainForm.dsKING_ORDERS.ORDERCOLLI.Rows.Count - 1
                If lastcount <> -1 Then
                    collos.ORDERCOLLI_Id = MainForm.dsKING_ORDERS.ORDERCOLLI.Rows(lastcount).Item("ORDERCOLLI_Id")
                End If
                MainForm.dsKING_ORDERS.ORDERCOLLO.AddORDERCOLLORow(collos)
            End If
            Dim orderkopVerzendadresEmpty As Boolean = True
            ' Address controls are named with an "ORK_VERZ_" prefix, which is removed to get the
            ' ORK_VERZENDADRES column: a control "ORK_VERZ_X" fills column "X". Only the control
            ' name is stripped; the spreadsheet column still comes from ComboSelected.
            For Each c As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("ORD_Verzendadres").Controls
                If c.ComboSelected <> "" Then
                    ' Nested Ifs here do the job of AndAlso: the cell is only looked up once a
                    ' column is selected.
                    If ROW(c.ComboSelected) IsNot DBNull.Value _
                       And ROW(c.ComboSelected).ToString <> "" Then
                        Try
                            Dim tempfieldname As String
                            tempfieldname = c.Name.Replace("ORK_VERZ_", "")
                            ' Here cleanUpData receives the stripped column name, whereas the
                            ' other pages pass the control name.
                            ork_verzendadres(tempfieldname) = MainForm.cleanUpData(ROW(c.ComboSelected), tempfieldname, MainForm.dsKING_ORDERS.ORK_VERZENDADRES.Columns(tempfieldname).DataType.ToString, MainForm.dsKING_ORDERS.ORK_VERZENDADRES.Columns(tempfieldname).MaxLength)

                            orderkopVerzendadresEmpty = False
                        Catch ex As InvalidCastException
                            MessageBox.Show("Fout op regel " & currentrowNumber & " voor kolom: '" & ex.Message & "'")
                        Catch ex As ArgumentException
                            If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If
            Next

            ' The shipping address is added whenever any of its fields was mapped, independent of
            ' orderkopEmpty, unlike the wrapper rows.
            If orderkopVerzendadresEmpty = False Then
                MainForm.dsKING_ORDERS.ORK_VERZENDADRES.AddORK_VERZENDADRESRow(ork_verzendadres)
            End If
            Dim orderkopEindbestemmingadresEmpty As Boolean = True
            ' Same scheme for the final-destination address, with the prefix "ORK_EIN_".
            For Each c As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("ORD_Eindbestemmingadres").Controls
                If c.ComboSelected <> "" Then
                    If ROW(c.ComboSelected) IsNot DBNull.Value _
                        And ROW(c.ComboSelected).ToString <> "" Then
                        Try
                            Dim tempfieldname As String
                            tempfieldname = c.Name.Replace("ORK_EIN_", "")
                            ork_eindbestemmingadres(tempfieldname) = MainForm.cleanUpData(ROW(c.ComboSelected), tempfieldname, MainForm.dsKING_ORDERS.ORK_EINDBESTEMMINGADRES.Columns(tempfieldname).DataType.ToString, MainForm.dsKING_ORDERS.ORK_EINDBESTEMMINGADRES.Columns(tempfieldname).MaxLength)

                            orderkopEindbestemmingadresEmpty = False
                        Catch ex As InvalidCastException
                            MessageBox.Show("Fout op regel " & currentrowNumber & " voor kolom: '" & ex.Message & "'")
                        Catch ex As ArgumentException
                            If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If
            Next

            ' Added on the same terms as the shipping address.
            If orderkopEindbestemmingadresEmpty = False Then
                MainForm.dsKING_ORDERS.ORK_EINDBESTEMMINGADRES.AddORK_EINDBESTEMMINGADRESRow(ork_eindbestemmingadres)
            End If
            Dim orderregelsEmpty As Boolean = True
            Try
                ' Line fields from this page and the next fill a single ORDERREGEL row, so these
                ' two pages give a spreadsheet row at most one order line.
                For Each c As Control In MainForm.comboboxTabControl.TabPages("ORD_Orderregels").Controls
                    If c.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim cb As LabelDropDown.LabelDropDown = c
                        If cb.ComboSelected <> "" AndAlso (ROW(cb.ComboSelected) IsNot DBNull.Value _
                            And ROW(cb.ComboSelected).ToString <> "") Then
                            Try
                                orderregel(cb.Name) = MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORDERREGEL.Columns(cb.Name).DataType.ToString, MainForm.dsKING_ORDERS.ORDERREGEL.Columns(cb.Name).MaxLength)
                                orderregelsEmpty = False

                            Catch ex As InvalidCastException
                                MessageBox.Show("Fout op regel " & currentrowNumber & " voor kolom: '" & ex.Message & "'")
                            Catch ex As ArgumentException
                                If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                                    Exit Sub
                                End If
                            End Try
                        End If
                    End If

                Next

            Catch ex As InvalidCastException

            Catch ex As FormatException
                If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                    Exit Sub
                End If
            End Try
            Try
                For Each c As Control In MainForm.comboboxTabControl.TabPages("ORD_Orderregels2").Controls
                    If c.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim cb As LabelDropDown.LabelDropDown = c
                        ' VERWIJDERORDERREGEL is left out of the field mapping and read further
                        ' down as the line's delete flag.
                        If (cb.ComboSelected <> "" And cb IsNot MainForm.VERWIJDERORDERREGEL) AndAlso (ROW(cb.ComboSelected) IsNot DBNull.Value _
                            And ROW(cb.ComboSelected).ToString <> "") Then
                            Try
                                orderregel(cb.Name) = MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORDERREGEL.Columns(cb.Name).DataType.ToString, MainForm.dsKING_ORDERS.ORDERREGEL.Columns(cb.Name).MaxLength)
                                orderregelsEmpty = False

                            Catch ex As InvalidCastException
                                MessageBox.Show("Fout op regel " & currentrowNumber & " voor kolom: '" & ex.Message & "'")
                            Catch ex As ArgumentException
                                If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                                    Exit Sub
                                End If
                            End Try
                        End If
                    End If

                Next

            Catch ex As InvalidCastException

            Catch ex As FormatException
                If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                    Exit Sub
                End If
            End Try
            ' ORDERREGELS is added once for a row with both header and line fields. A row with
            ' line fields only adds its line to the newest ORDERREGELS. Example: if only row 1 of
            ' rows 1 to 3 has header fields, the three rows give one ORDERREGELS holding three
            ' ORDERREGEL rows.
            If orderkopEmpty = False And orderregelsEmpty = False Then
                orderregels.ORDER_Id = order.ORDER_Id
                MainForm.dsKING_ORDERS.ORDERREGELS.AddORDERREGELSRow(orderregels)
            End If
            If orderregelsEmpty = False Then
                Dim lastcount As Integer = MainForm.dsKING_ORDERS.ORDERREGELS.Rows.Count - 1
                If lastcount <> -1 Then
                    orderregel.ORDERREGELS_Id = MainForm.dsKING_ORDERS.ORDERREGELS.Rows(lastcount).Item("ORDERREGELS_Id")
                End If
                'add the next bit if not empty:
                If MainForm.VERWIJDERORDERREGEL.ComboSelected <> "" AndAlso (ROW(MainForm.VERWIJDERORDERREGEL.ComboSelected) IsNot DBNull.Value _
                And ROW(MainForm.VERWIJDERORDERREGEL.ComboSelected).ToString <> "") Then
                    Try
                        If ROW(MainForm.VERWIJDERORDERREGEL.ComboSelected).ToString = "1" Then

                            orderregel.action = "delete"

                        End If

                    Catch ex As InvalidCastException
                        MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERORDERREGEL'", currentrowNumber, ex.Message))
                    Catch ex As ArgumentException
                        If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try


                End If

                ' The line is added whether or not the row has header fields; its wrapper id was
                ' resolved just above.
                MainForm.dsKING_ORDERS.ORDERREGEL.AddORDERREGELRow(orderregel)

            End If
            ' Detail fields fill one ORDERREGELDETAIL per spreadsheet row, in the same way as the
            ' line pages.
            Dim orderregeldetailsEmpty As Boolean = True
            Try
                For Each c As Control In MainForm.comboboxTabControl.TabPages("ORD_Orderregeldetails").Controls
                    If c.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim cb As LabelDropDown.LabelDropDown = c
                        If cb.ComboSelected <> "" AndAlso (ROW(cb.ComboSelected) IsNot DBNull.Value _
                            And ROW(cb.ComboSelected).ToString <> "") Then
                            Try
                                orderregeldetail(cb.Name) = MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORDERREGELDETAIL.Columns(cb.Name).DataType.ToString, MainForm.dsKING_ORDERS.ORDERREGELDETAIL.Columns(cb.Name).MaxLength)
                                orderregeldetailsEmpty = False

                            Catch ex As InvalidCastException
                                MessageBox.Show("Fout op regel " & currentrowNumber & " voor kolom: '" & ex.Message & "'")
                            Catch ex As ArgumentException
                                If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                                    Exit Sub
                                End If
                            End Try
                        End If
                    End If

                Next

            Catch ex As InvalidCastException

            Catch ex As FormatException
                If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                    Exit Sub
                End If
            End Try
            ' The details wrapper depends on the line, not on the header: any row that mapped both
            ' a line and a detail gets its own ORDERREGELDETAILS under that line.
            If orderregelsEmpty = False And orderregeldetailsEmpty = False Then
                orderregeldetails.ORDERREGEL_Id = orderregel.ORDERREGEL_Id
                MainForm.dsKING_ORDERS.ORDERREGELDETAILS.AddORDERREGELDETAILSRow(orderregeldetails)

            End If

            ' Details without a line in this row go under the newest ORDERREGELDETAILS, which
            ' belongs to the last line that had details.
            If orderregeldetailsEmpty = False Then
                Dim lastcount As Integer = MainForm.dsKING_ORDERS.ORDERREGELDETAILS.Rows.Count - 1
                If lastcount <> -1 Then
                    orderregeldetail.ORDERREGELDETAILS_Id = MainForm.dsKING_ORDERS.ORDERREGELDETAILS.Rows(lastcount).Item("ORDERREGELDETAILS_Id")
                End If
                MainForm.dsKING_ORDERS.ORDERREGELDETAIL.AddORDERREGELDETAILRow(orderregeldetail)
            End If

            'obsolate stuff: this way we wont overwrite the vrijerubriek value from the first rubriek)
            Dim overrideOrderRegelWithExtra As Boolean = False
            ' Declared outside the tab loop, so an order_orderregelsextra page and the
            ' order_orderregels2extra page after it share it; it is set back to True once their
            ' ORDERREGEL is added.
            Dim AllOrderregelsEmpty As Boolean = True
            'here are the leftover user controlStuff (no more used, the replacements have a convention to be detected)
            For Each t As TabPage In MainForm.comboboxTabControl.TabPages
                'here are the usercontrols:
                'first the order_vrijerubrieken_extra
                If t.Name.Contains("order_vrijerubriekenextra") Then
                    ' Extra free-field pages are recognised by name, so every page whose name
                    ' contains "order_vrijerubriekenextra" is handled, in collection order. Each
                    ' page gets a new ORK_VRIJERUBRIEK row preset with this row's wrapper id.
                    Dim AllOrderkopVrijeRubriekenEmpty As Boolean = True
                    orderkopvrijerubriek = MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.NewORK_VRIJERUBRIEKRow
                    orderkopvrijerubriek.ORK_VRIJERUBRIEKEN_Id = orderkopvrijerubrieken.ORK_VRIJERUBRIEKEN_Id
                    ' The format flags are set per page from its check boxes: the first checked
                    ' box whose name contains "GETAL", "DATUM" or "TIJD" sets its flag and ends
                    ' the scan. Checked boxes whose names contain none of these words are passed
                    ' over.
                    Dim _checkedGetalVrijeRubriek As Boolean = False
                    Dim _checkedDatumVrijeRubriek As Boolean = False
                    Dim _checkedTijdVrijeRubriek As Boolean = False

                    Try
                        ' The page is looked up again through t.Name, which returns the same page
                        ' t.
                        For Each c As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            If c.GetType Is GetType(CheckBox) Then

                                If DirectCast(c, CheckBox).Checked Then
                                    If c.Name.ToString.Contains("GETAL") Then
                                        _checkedGetalVrijeRubriek = True
                                        Exit For
                                    ElseIf c.Name.ToString.Contains("DATUM") Then
                                        _checkedDatumVrijeRubriek = True
                                        Exit For
                                    ElseIf c.Name.ToString.Contains("TIJD") Then
                                        _checkedTijdVrijeRubriek = True
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    Catch ex As InvalidCastException
                        'ignore (leaves _checkedVrijeRubriek to false so the compare will be alphanumeric):
                    End Try
                    Try

                        For Each c As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            If c.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                Dim cb As LabelDropDown.LabelDropDown = c
                                ' Only enabled drop-downs whose names contain "ORK_VRIJERUBRIEK"
                                ' are read. As on the main page they all write into one row, so
                                ' the last qualifying pair on the page is the one kept.
                                If cb.Name.Contains("ORK_VRIJERUBRIEK") AndAlso (cb.ComboSelected <> "" And cb.Enabled = True) AndAlso (ROW(cb.ComboSelected) IsNot DBNull.Value _
                                    And ROW(cb.ComboSelected).ToString <> "") Then
                                    Try
                                        ' Name and value follow the rules of the main free-field
                                        ' page, except that this page's own check boxes choose the
                                        ' format.
                                        orderkopvrijerubriek.ORK_VRIJERUBRIEK_NAAM = MainForm.cleanUpData(Replace(cb.ComboSelected, "ORK_VRIJERUBRIEK_", ""), cb.Name, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_NAAM").DataType.ToString, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_NAAM").MaxLength)
                                        If _checkedGetalVrijeRubriek Then
                                            orderkopvrijerubriek.ORK_VRIJERUBRIEK_WAARDE = Replace(CStr(MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").MaxLength)).ToString, ",", ".")
                                        ElseIf _checkedDatumVrijeRubriek Then
                                            Dim datum As Date = DateTime.Parse(CStr(MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                            orderkopvrijerubriek.ORK_VRIJERUBRIEK_WAARDE = datum.ToString("yyyy-MM-dd")
                                        ElseIf _checkedTijdVrijeRubriek Then
                                            Dim tijd As Date = DateTime.Parse(CStr(MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").MaxLength)).ToString)
                                            orderkopvrijerubriek.ORK_VRIJERUBRIEK_WAARDE = tijd.ToString("HH:mm")
                                        Else
                                            orderkopvrijerubriek.ORK_VRIJERUBRIEK_WAARDE = MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").DataType.ToString, MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.Columns("ORK_VRIJERUBRIEK_WAARDE").MaxLength)
                                        End If


                                        AllOrderkopVrijeRubriekenEmpty = False

                                    Catch ex As InvalidCastException
                                        If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString, cb.Name) Then
                                            Exit Sub
                                        End If
                                    End Try
                                End If
                            End If
                        Next
                    Catch ex As InvalidCastException

                    Catch ex As FormatException
                        If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try
                    ' Adds the wrapper only if neither the main page nor an earlier extra page did
                    ' so for this row, then clears the flag so later extra pages share it. As on
                    ' the main page, this needs kop fields in this row (orderkopEmpty).
                    If OrderkopVrijeRubriekenEmpty = True And AllOrderkopVrijeRubriekenEmpty = False And orderkopEmpty = False Then
                        orderkopvrijerubrieken.ORDERKOP_Id = orderkop.ORDERKOP_Id
                        MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEKEN.AddORK_VRIJERUBRIEKENRow(orderkopvrijerubrieken)
                        OrderkopVrijeRubriekenEmpty = False
                    End If
                    ' The free field on this page goes under the newest ORK_VRIJERUBRIEKEN: this
                    ' row's wrapper if it was added, otherwise one from an earlier row.
                    If AllOrderkopVrijeRubriekenEmpty = False Then
                        Dim lastcount As Integer = MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEKEN.Rows.Count - 1
                        If lastcount <> -1 Then
                            orderkopvrijerubriek.ORK_VRIJERUBRIEKEN_Id = MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEKEN.Rows(lastcount).Item("ORK_VRIJERUBRIEKEN_Id")

                        End If
                        MainForm.dsKING_ORDERS.ORK_VRIJERUBRIEK.AddORK_VRIJERUBRIEKRow(orderkopvrijerubriek)

                    End If
                ElseIf t.Name.Contains("order_ordercolliextra") Then

                    'then map the orderkoppen into ordercollo
                    Dim AllOrderkopCollosEmpty As Boolean = True
                    ' Each extra colli page starts a new ORDERCOLLO, so one spreadsheet row can
                    ' add several collo rows to the same colli set.
                    collos = MainForm.dsKING_ORDERS.ORDERCOLLO.NewORDERCOLLORow
                    collos.ORDERCOLLI_Id = collis.ORDERCOLLI_Id

                    Try
                        For Each c As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If c.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim cb As LabelDropDown.LabelDropDown = c
                                    If cb.ComboSelected <> "" AndAlso (ROW(cb.ComboSelected) IsNot DBNull.Value _
                                        And ROW(cb.ComboSelected).ToString <> "") Then
                                        Try
                                            ' Control names carry the page's suffix, which is the
                                            ' page name with "order_ordercolliextra" removed;
                                            ' stripping that suffix from the control name gives
                                            ' the ORDERCOLLO column. For example, page
                                            ' "order_ordercolliextra2" with control "X2" maps to
                                            ' column "X". Any other exception for a control is
                                            ' swallowed by the catch-all around it, and the next
                                            ' control is tried.
                                            collos(cb.Name.Replace(t.Name.Replace("order_ordercolliextra", ""), "")) = MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORDERCOLLO.Columns(cb.Name.Replace(t.Name.Replace("order_ordercolliextra", ""), "")).DataType.ToString, MainForm.dsKING_ORDERS.ORDERCOLLO.Columns(cb.Name.Replace(t.Name.Replace("order_ordercolliextra", ""), "")).MaxLength)
                                            AllOrderkopCollosEmpty = False

                                        Catch ex As InvalidCastException
                                            If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString, cb.Name) Then
                                                Exit Sub
                                            End If
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try

                        Next

                    Catch ex As InvalidCastException

                    Catch ex As FormatException
                        If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try

                    ' Same wrapper rule as the free-field pages: ORDERCOLLI is added once per
                    ' spreadsheet row with kop fields.
                    If OrderkopCollosEmpty = True And AllOrderkopCollosEmpty = False And orderkopEmpty = False Then

                        collis.ORDER_Id = order.ORDER_Id
                        MainForm.dsKING_ORDERS.ORDERCOLLI.AddORDERCOLLIRow(collis)

                        OrderkopCollosEmpty = False
                    End If
                    ' The collo goes under the newest ORDERCOLLI, found in the same way as on the
                    ' main colli page.
                    If AllOrderkopCollosEmpty = False Then
                        Dim lastcount As Integer = MainForm.dsKING_ORDERS.ORDERCOLLI.Rows.Count - 1
                        If lastcount <> -1 Then
                            collos.ORDERCOLLI_Id = MainForm.dsKING_ORDERS.ORDERCOLLI.Rows(lastcount).Item("ORDERCOLLI_Id")

                        End If
                        MainForm.dsKING_ORDERS.ORDERCOLLO.AddORDERCOLLORow(collos)

                    End If
                ElseIf t.Name.Contains("order_orderregelsextra") Then

                    ' A new ORDERREGEL is started for each "order_orderregelsextra" page. Nothing
                    ' from it reaches the dataset until an "order_orderregels2extra" page later in
                    ' the collection is processed, so the two pages work as a pair.
                    orderregel = MainForm.dsKING_ORDERS.ORDERREGEL.NewORDERREGELRow
                    orderregel.ORDERREGELS_Id = orderregels.ORDERREGELS_Id
                    Try
                        For Each c As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If c.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim cb As LabelDropDown.LabelDropDown = c
                                    If cb.ComboSelected <> "" AndAlso (ROW(cb.ComboSelected) IsNot DBNull.Value _
                                        And ROW(cb.ComboSelected).ToString <> "") Then
                                        Try
                                            ' Same suffix rule as the extra colli pages, with
                                            ' "order_orderregelsextra" as the page key.
                                            orderregel(cb.Name.Replace(t.Name.Replace("order_orderregelsextra", ""), "")) = MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORDERREGEL.Columns(cb.Name.Replace(t.Name.Replace("order_orderregelsextra", ""), "")).DataType.ToString, MainForm.dsKING_ORDERS.ORDERREGEL.Columns(cb.Name.Replace(t.Name.Replace("order_orderregelsextra", ""), "")).MaxLength)
                                            AllOrderregelsEmpty = False
                                        Catch ex As InvalidCastException
                                            If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString, cb.Name) Then
                                                Exit Sub
                                            End If
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try

                        Next

                    Catch ex As InvalidCastException

                    Catch ex As FormatException
                        If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try

                ElseIf t.Name.Contains("order_orderregels2extra") Then

                    ' Writes into whichever ORDERREGEL the variable holds, normally the one
                    ' started by the preceding order_orderregelsextra page. AllOrderregelsEmpty is
                    ' shared by both pages, so a field from either one is enough to add the line.
                    Try
                        For Each c As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If c.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim cb As LabelDropDown.LabelDropDown = c
                                    If cb.ComboSelected <> "" AndAlso (ROW(cb.ComboSelected) IsNot DBNull.Value _
                                        And ROW(cb.ComboSelected).ToString <> "") Then
                                        Try
                                            ' Same suffix rule, with "order_orderregels2extra" as
                                            ' the page key.
                                            orderregel(cb.Name.Replace(t.Name.Replace("order_orderregels2extra", ""), "")) = MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORDERREGEL.Columns(cb.Name.Replace(t.Name.Replace("order_orderregels2extra", ""), "")).DataType.ToString, MainForm.dsKING_ORDERS.ORDERREGEL.Columns(cb.Name.Replace(t.Name.Replace("order_orderregels2extra", ""), "")).MaxLength)
                                            AllOrderregelsEmpty = False
                                        Catch ex As InvalidCastException
                                            If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString, cb.Name) Then
                                                Exit Sub
                                            End If
                                        End Try
                                    End If
                                End If
                            Catch ex As Exception

                            End Try

                        Next

                    Catch ex As InvalidCastException

                    Catch ex As FormatException
                        If Not MainForm.displayDutcherror(currentrowNumber, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try
                    ' ORDERREGELS is added once per spreadsheet row with kop fields, by whichever
                    ' page maps line data first.
                    If orderregelsEmpty = True And AllOrderregelsEmpty = False And orderkopEmpty = False Then
                        orderregels.ORDER_Id = order.ORDER_Id
                        MainForm.dsKING_ORDERS.ORDERREGELS.AddORDERREGELSRow(orderregels)
                        orderregelsEmpty = False
                    End If

                    ' Adds the paired line under the newest ORDERREGELS. It then resets
                    ' AllOrderregelsEmpty for the next pair and raises
                    ' overrideOrderRegelWithExtra, so the next details page opens a new
                    ' ORDERREGELDETAILS for this line.
                    If AllOrderregelsEmpty = False Then
                        Dim lastcount As Integer = MainForm.dsKING_ORDERS.ORDERREGELS.Rows.Count - 1
                        If lastcount <> -1 Then
                            orderregel.ORDERREGELS_Id = MainForm.dsKING_ORDERS.ORDERREGELS.Rows(lastcount).Item("ORDERREGELS_Id")
                        End If
                        MainForm.dsKING_ORDERS.ORDERREGEL.AddORDERREGELRow(orderregel)
                        AllOrderregelsEmpty = True
                        overrideOrderRegelWithExtra = True
                    End If

                ElseIf t.Name.Contains("order_orderregeldetailsextra") Then

                    ' Each extra details page builds one new ORDERREGELDETAIL. Its wrapper id is
                    ' not preset and comes only from the lookup below.
                    Dim AllOrderregeldetailsEmpty As Boolean = True
                    orderregeldetail = MainForm.dsKING_ORDERS.ORDERREGELDETAIL.NewORDERREGELDETAILRow

                    Try
                        For Each c As Control In MainForm.comboboxTabControl.TabPages(t.Name).Controls
                            Try
                                If c.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim cb As LabelDropDown.LabelDropDown = c
                                    If cb.ComboSelected <> "" AndAlso (ROW(cb.ComboSelected) IsNot DBNull.Value _
                                        And ROW(cb.ComboSelected).ToString <> "") Then
                                        Try
                                            ' Same suffix rule, with
                                            ' "order_orderregeldetailsextra" as the page key.
                                            orderregeldetail(cb.Name.Replace(t.Name.Replace("order_orderregeldetailsextra", ""), "")) = MainForm.cleanUpData(ROW(cb.ComboSelected), cb.Name, MainForm.dsKING_ORDERS.ORDERREGELDETAIL.Columns(cb.Name.Replace(t.Name.Replace("order_orderregeldetailsextra", ""), "")).DataType.ToString, MainForm.dsKING_ORDERS.ORDERREGELDETAIL.Columns(cb.Name.Replace(t.Name.Replace("order_orderregeldetailsextra", ""), "")).MaxLength)
                                            AllOrderregeldetailsEmpty = False

                                        Catch exc3 As InvalidCastException
                                            If Not MainForm.displayDutcherror(currentrowNumber, exc3.Message.ToString, cb.Name) Then
                                                Exit Sub
                                            End If
                                        End Try
                                    End If
                                End If
                            Catch exc3 As Exception

                            End Try

                        Next

                    Catch exc3 As InvalidCastException

                    Catch exc3 As FormatException
                        If Not MainForm.displayDutcherror(currentrowNumber, exc3.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try
                    'here also the skipstatement 
                    If AllOrderregeldetailsEmpty = False Then
                        ' The first details page after an extra line opens a new ORDERREGELDETAILS
                        ' under that line and clears the flag; further details pages before the
                        ' next extra line join that same wrapper through the lookup below.
                        ' Example: pages extra line A, details 1, details 2 give one wrapper under
                        ' A holding two details.
                        If overrideOrderRegelWithExtra = True Then
                            orderregeldetails = MainForm.dsKING_ORDERS.ORDERREGELDETAILS.NewORDERREGELDETAILSRow
                            ' Under the newest ORDERREGEL, the one added with the flag: orderregel
                            ' may since hold the never-added row of a later pair left empty.
                            orderregeldetails.ORDERREGEL_Id = MainForm.dsKING_ORDERS.ORDERREGEL.Rows(MainForm.dsKING_ORDERS.ORDERREGEL.Rows.Count - 1).Item("ORDERREGEL_Id")
                            MainForm.dsKING_ORDERS.ORDERREGELDETAILS.AddORDERREGELDETAILSRow(orderregeldetails)
                            orderregeldetail.ORDERREGELDETAILS_Id = orderregeldetails.ORDERREGELDETAILS_Id
                            overrideOrderRegelWithExtra = False
                        End If
                        ' When the flag was set, the newest ORDERREGELDETAILS is the one just
                        ' opened. Otherwise it is the last one in the table, which may belong to
                        ' the main-page line or to an earlier row.
                        Dim lastcount As Integer = MainForm.dsKING_ORDERS.ORDERREGELDETAILS.Rows.Count - 1
                        If lastcount <> -1 Then

                            orderregeldetail.ORDERREGELDETAILS_Id = MainForm.dsKING_ORDERS.ORDERREGELDETAILS.Rows(lastcount).Item("ORDERREGELDETAILS_Id")
                        End If
                        MainForm.dsKING_ORDERS.ORDERREGELDETAIL.AddORDERREGELDETAILRow(orderregeldetail)
                    End If
                End If
            Next
            ' The bar shows completed spreadsheet rows, so its Maximum must be at least the row
            ' count, or the Value assignment throws ArgumentOutOfRangeException. Refresh repaints
            ' it at once rather than waiting for a later paint message.
            MainForm.ProgressBar1.Value() = currentrowNumber
            MainForm.ProgressBar1.Refresh()
            currentrowNumber += 1
        Next


    End Sub

End Class
