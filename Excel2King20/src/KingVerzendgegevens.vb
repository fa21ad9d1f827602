''' <summary>
''' Maps each row of the first Excel table into MainForm's shipping dataset as a chain of linked
''' rows: PAKBONNEN, PAKBON, ORDERS, ORDER, ORDERCOLLI and ORDERCOLLO. On each tab, a LabelDropDown
''' maps the Excel column named by ComboSelected to the dataset column named by the control's Name.
''' Non-empty cells go through MainForm.cleanUpData, which receives the target column's type name
''' and MaxLength. A child row is added only when its tab produced data, and its parent id is
''' usually read from the last row of the parent table, so the order in which rows are added decides
''' the links. When MainForm.displayDutcherror returns False the import stops, and rows added so far
''' stay in the dataset.
''' </summary>
Public Class KingVerzendgegevens
#Region " Verzendgegevens King Specific"
    Public Shared Sub matchVERZENDGEGEVENSFields()

        ' A single PAKBONNEN row is created and added before the loop, so every PAKBON row from
        ' every Excel row hangs under this one parent.
        Dim PAKBONNEN_PAKBONREF As KING_UITLEVERHISTORIE.PAKBONNENRow = MainForm.dsKING_VERZENDGEGEVENS.PAKBONNEN.NewPAKBONNENRow
        MainForm.dsKING_VERZENDGEGEVENS.PAKBONNEN.AddPAKBONNENRow(PAKBONNEN_PAKBONREF)

        Dim recordCounter As Integer = 1
        ' Only the first table of the Excel dataset is read. recordCounter is the 1-based number
        ' of the current Excel row and is used both in error messages and for the progress bar.
        For Each currentRow As DataRow In MainForm.excelDataSet.Tables(0).Rows

            ' Five fresh rows are made per Excel row but not yet added; each is added below only
            ' if its section gets data.
            Dim verzendPakbonUitlevGegevensrij As KING_UITLEVERHISTORIE.PAKBONRow = MainForm.dsKING_VERZENDGEGEVENS.PAKBON.NewPAKBONRow
            Dim verzendOrderVerzendgegevensrij As KING_UITLEVERHISTORIE.ORDERSRow = MainForm.dsKING_VERZENDGEGEVENS.ORDERS.NewORDERSRow
            Dim verzendOrderOrderInfoRij As KING_UITLEVERHISTORIE.ORDERRow = MainForm.dsKING_VERZENDGEGEVENS.ORDER.NewORDERRow
            Dim verzendOrdercolliOrderColliRij As KING_UITLEVERHISTORIE.ORDERCOLLIRow = MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLI.NewORDERCOLLIRow
            Dim verzendOrdercolloOrderColloRij As KING_UITLEVERHISTORIE.ORDERCOLLORow = MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLO.NewORDERCOLLORow


            ''Koppel ID's aan de volgende rij record
            verzendPakbonUitlevGegevensrij.PAKBONNEN_Id = PAKBONNEN_PAKBONREF.PAKBONNEN_Id
            ' These links copy whatever id each new row carries at creation. Several of them are
            ' overwritten later from the last row of the parent table.
            verzendOrderVerzendgegevensrij.PAKBON_Id = verzendPakbonUitlevGegevensrij.PAKBON_Id
            verzendOrderOrderInfoRij.ORDERS_Id = verzendOrderVerzendgegevensrij.ORDERS_Id
            verzendOrdercolliOrderColliRij.ORDER_Id = verzendOrderOrderInfoRij.ORDER_Id
            verzendOrdercolloOrderColloRij.ORDERCOLLI_Id = verzendOrdercolliOrderColliRij.ORDERCOLLI_Id
            Dim recordEmpty As Boolean = True

            '--------------PAKBON---------------
            Try
                For Each ctl As Control In MainForm.comboboxTabControl.TabPages("VERZ_Verzendgegevens").Controls
                    ' The exact type is compared, so a control of a type derived from
                    ' LabelDropDown would be skipped.
                    If ctl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(ctl, LabelDropDown.LabelDropDown)


                        ' AndAlso skips unmapped controls before the cell is read. Both DBNull and
                        ' an empty string count as "no value", so such cells leave recordEmpty
                        ' unchanged.
                        If LabelDropDown.ComboSelected <> "" AndAlso (Not (currentRow.Item(LabelDropDown.ComboSelected) Is DBNull.Value) _
                            And currentRow.Item(LabelDropDown.ComboSelected).ToString <> "") Then
                            Try
                                ' The control's Name must equal a PAKBON column name. cleanUpData
                                ' gets the raw cell plus that column's type name and MaxLength,
                                ' and its result is stored directly in the row.
                                verzendPakbonUitlevGegevensrij.Item(LabelDropDown.Name) = MainForm.cleanUpData(currentRow.Item(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_VERZENDGEGEVENS.PAKBON.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_VERZENDGEGEVENS.PAKBON.Columns(LabelDropDown.Name).MaxLength)
                                recordEmpty = False
                            Catch ex As InvalidCastException
                                ' A cast failure only shows a message; the field stays unset and
                                ' the loop moves on to the next control.
                                MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", recordCounter, ex.Message))
                            Catch ex As ArgumentException
                                ' A False answer from displayDutcherror aborts the whole import at
                                ' this Excel row, with no rollback of rows already added. Any
                                ' other answer skips just this field.
                                If MainForm.displayDutcherror(recordCounter, ex.Message.ToString) = False Then
                                    Exit Sub
                                End If
                            Catch ex As NullReferenceException
                            End Try
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(recordCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            ' A PAKBON row with no mapped value is dropped. The ORDERS row built for this Excel
            ' row still holds this row's PAKBON_Id, even though that row was never added.
            If recordEmpty = False Then
                MainForm.dsKING_VERZENDGEGEVENS.PAKBON.AddPAKBONRow(verzendPakbonUitlevGegevensrij)
            End If

            '-----------------ORDER-----------------
            Dim OrderTabEmpty As Boolean = True
            Try
                ' Same mapping as the PAKBON section, but it writes into the ORDER row.
                ' OrderTabEmpty records whether any order field was filled.
                For Each ctl As Control In MainForm.comboboxTabControl.TabPages("VERZ_Order").Controls


                    If ctl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(ctl, LabelDropDown.LabelDropDown)
                        If LabelDropDown.ComboSelected <> "" AndAlso (Not (currentRow.Item(LabelDropDown.ComboSelected) Is DBNull.Value) And currentRow.Item(LabelDropDown.ComboSelected).ToString <> "") Then
                            Try

                                verzendOrderOrderInfoRij.Item(LabelDropDown.Name) = MainForm.cleanUpData(currentRow.Item(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_VERZENDGEGEVENS.ORDER.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_VERZENDGEGEVENS.ORDER.Columns(LabelDropDown.Name).MaxLength)
                                OrderTabEmpty = False
                            Catch ex As InvalidCastException
                                MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", recordCounter, ex.Message))
                            Catch ex As ArgumentException
                                If MainForm.displayDutcherror(recordCounter, ex.Message.ToString) = False Then
                                    Exit Sub
                                End If
                            Catch ex As NullReferenceException
                            End Try
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                If MainForm.displayDutcherror(recordCounter, ex.Message.ToString) = False Then
                    Exit Sub
                End If
            End Try
            ' ORDERS is only added when both the slip and the order have data.
            If OrderTabEmpty = False And recordEmpty = False Then
                ' The ORDERS row takes the PAKBON row's id value as its own id before it is added.
                verzendOrderVerzendgegevensrij.ORDERS_Id = verzendOrderVerzendgegevensrij.PAKBON_Id
                MainForm.dsKING_VERZENDGEGEVENS.ORDERS.AddORDERSRow(verzendOrderVerzendgegevensrij)
            End If
            If OrderTabEmpty = False Then
                ' ROWCOUNT is the index of the last ORDERS row. With 3 rows it is 2, and the order
                ' links to the third row. When recordEmpty is True, no ORDERS row was added for
                ' this Excel row, so the order attaches to one left by an earlier Excel row. If
                ' the table is empty (-1), the id set at creation is kept.
                Dim ROWCOUNT As Integer = MainForm.dsKING_VERZENDGEGEVENS.ORDERS.Rows.Count - 1
                If ROWCOUNT <> -1 Then
                    verzendOrderOrderInfoRij.ORDERS_Id = MainForm.dsKING_VERZENDGEGEVENS.ORDERS.Rows(ROWCOUNT).Item("ORDERS_Id")
                End If
                MainForm.dsKING_VERZENDGEGEVENS.ORDER.AddORDERRow(verzendOrderOrderInfoRij)
            End If

            '---------------ORDERCOLLI--------------------------------------------------------
            Dim OrdercolliTabEmpty As Boolean
            OrdercolliTabEmpty = True
            Try
                ' Despite the flag name, this section fills the ORDERCOLLO row; the ORDERCOLLI row
                ' receives no mapped fields and only serves as the link between ORDER and
                ' ORDERCOLLO.
                For Each ctl As Control In MainForm.comboboxTabControl.TabPages("VERZ_Ordercollo").Controls
                    If ctl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        ' This inner Try swallows ArgumentNullException per control, which the
                        ' other two sections do not do.
                        Try
                            Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(ctl, LabelDropDown.LabelDropDown)
                            If LabelDropDown.ComboSelected <> "" AndAlso (Not (currentRow.Item(LabelDropDown.ComboSelected) Is DBNull.Value) And currentRow.Item(LabelDropDown.ComboSelected).ToString <> "") Then
                                Try

                                    verzendOrdercolloOrderColloRij.Item(LabelDropDown.Name) = MainForm.cleanUpData(currentRow.Item(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLO.Columns(LabelDropDown.Name).DataType.ToString, MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLO.Columns(LabelDropDown.Name).MaxLength)
                                    OrdercolliTabEmpty = False
                                Catch ex As InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", recordCounter, ex.Message))
                                Catch ex As ArgumentException
                                    If MainForm.displayDutcherror(recordCounter, ex.Message.ToString) = False Then
                                        Exit Sub
                                    End If
                                Catch ex As NullReferenceException
                                End Try
                            End If
                        Catch ex As ArgumentNullException
                        End Try
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                ' An empty Then branch with Exit Sub in Else behaves the same as the "= False"
                ' checks in the other sections.
                If MainForm.displayDutcherror(recordCounter, ex.Message.ToString) Then
                Else
                    Exit Sub
                End If
            End Try

            ' A colli row is created only when both collo and order data exist.
            If OrdercolliTabEmpty = False And OrderTabEmpty = False Then
                ' ORDER_Id is re-read here because the ORDER row got its id before being added.
                verzendOrdercolliOrderColliRij.ORDER_Id = verzendOrderOrderInfoRij.ORDER_Id
                MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLI.AddORDERCOLLIRow(verzendOrdercolliOrderColliRij)
            End If

            If OrdercolliTabEmpty = False Then
                ' Same last-row rule as for ORDER: the collo joins the newest ORDERCOLLI row,
                ' which may belong to an earlier Excel row when no colli was added for this one.
                Dim ROWCOUNT As Integer = MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLI.Rows.Count - 1
                If ROWCOUNT <> -1 Then
                    verzendOrdercolloOrderColloRij.ORDERCOLLI_Id = MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLI.Rows(ROWCOUNT).Item("ORDERCOLLI_Id")
                End If
                MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLO.AddORDERCOLLORow(verzendOrdercolloOrderColloRij)
            End If

            ' OrderExtraAdded is set when an extra order tab adds an ORDER row, and it is cleared
            ' once an extra collo tab has made an ORDERCOLLI row for that order.
            Dim OrderExtraAdded As Boolean = False
            ' Tabs are handled in TabPages order. A "verz_ordercolloextra" tab attaches to the
            ' order built by the nearest "verz_orderextra" tab before it that had data for this
            ' row, so changing tab order changes the parent links.
            For Each itemTabpag As TabPage In MainForm.comboboxTabControl.TabPages
                ' Contains is case-sensitive, so the main "VERZ_Order" and "VERZ_Ordercollo" tabs
                ' never match here. "verz_ordercolloextra" does not contain "verz_orderextra", so
                ' each extra tab falls into exactly one branch.
                If itemTabpag.Name.Contains("verz_orderextra") Then

                    Dim OrderrecordEmpty As Boolean
                    OrderrecordEmpty = True
                    ' Each extra order tab gets its own new ORDER row. The variable is reused, so
                    ' after this loop it no longer refers to the main tab's order.
                    verzendOrderOrderInfoRij = MainForm.dsKING_VERZENDGEGEVENS.ORDER.NewORDERRow
                    verzendOrderOrderInfoRij.ORDERS_Id = verzendOrderVerzendgegevensrij.ORDERS_Id

                    Try
                        ' Any exception per control is swallowed by the inner Try below, so a
                        ' missing column or a bad cell just skips that field.
                        For Each ctl As Control In MainForm.comboboxTabControl.TabPages(itemTabpag.Name).Controls
                            Try
                                If ctl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(ctl, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" Then
                                        If Not (currentRow.Item(LabelDropDown.ComboSelected) Is DBNull.Value) And currentRow.Item(LabelDropDown.ComboSelected).ToString <> "" Then
                                            Try

                                                ' The tab name minus "verz_orderextra" is the suffix
                                                ' stripped from the control name to find the ORDER
                                                ' column. For example, tab "verz_orderextra2" gives
                                                ' suffix "2", so control "ABC2" writes column "ABC".
                                                ' cleanUpData still receives the unstripped control
                                                ' name.
                                                verzendOrderOrderInfoRij.Item(LabelDropDown.Name.Replace(itemTabpag.Name.Replace("verz_orderextra", ""), "")) = MainForm.cleanUpData(currentRow.Item(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_VERZENDGEGEVENS.ORDER.Columns(LabelDropDown.Name.Replace(itemTabpag.Name.Replace("verz_orderextra", ""), "")).DataType.ToString, MainForm.dsKING_VERZENDGEGEVENS.ORDER.Columns(LabelDropDown.Name.Replace(itemTabpag.Name.Replace("verz_orderextra", ""), "")).MaxLength)
                                                OrderrecordEmpty = False
                                            Catch ex As InvalidCastException
                                                If MainForm.displayDutcherror(recordCounter, ex.Message.ToString, LabelDropDown.Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(recordCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    ' When the main order tab was empty, its ORDERS row was never added. The first
                    ' extra order tab with data adds it, provided the PAKBON row also had data.
                    ' Setting OrderTabEmpty to False stops later extra tabs from adding the same
                    ' row again.
                    If OrderTabEmpty = True And OrderrecordEmpty = False And recordEmpty = False Then
                        verzendOrderOrderInfoRij.ORDERS_Id = verzendOrderOrderInfoRij.ORDERS_Id
                        MainForm.dsKING_VERZENDGEGEVENS.ORDERS.AddORDERSRow(verzendOrderVerzendgegevensrij)
                        OrderTabEmpty = False
                    End If
                    ' Like the main order, an extra order links to the last ORDERS row, which may
                    ' belong to an earlier Excel row when none was added for this one.
                    If OrderrecordEmpty = False Then
                        Dim ROWCOUNT As Integer = MainForm.dsKING_VERZENDGEGEVENS.ORDERS.Rows.Count - 1
                        If ROWCOUNT <> -1 Then
                            verzendOrderOrderInfoRij.ORDERS_Id = MainForm.dsKING_VERZENDGEGEVENS.ORDERS.Rows(ROWCOUNT).Item("ORDERS_Id")
                        End If
                        MainForm.dsKING_VERZENDGEGEVENS.ORDER.AddORDERRow(verzendOrderOrderInfoRij)
                        OrderExtraAdded = True
                    End If
                ElseIf itemTabpag.Name.Contains("verz_ordercolloextra") Then
                    ' An extra collo tab that follows a newly added extra order starts a new
                    ' ORDERCOLLI under that order. Later collo tabs, before the next extra order,
                    ' share this colli.
                    If OrderExtraAdded = True Then
                        verzendOrdercolliOrderColliRij = MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLI.NewORDERCOLLIRow
                        ' Under the newest ORDER, the one added with the flag: the order row
                        ' variable may since hold the never-added row of a later empty tab.
                        verzendOrdercolliOrderColliRij.ORDER_Id = MainForm.dsKING_VERZENDGEGEVENS.ORDER.Rows(MainForm.dsKING_VERZENDGEGEVENS.ORDER.Rows.Count - 1).Item("ORDER_Id")
                        MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLI.AddORDERCOLLIRow(verzendOrdercolliOrderColliRij)
                        OrderExtraAdded = False
                        OrdercolliTabEmpty = False
                    End If

                    Dim OrdercolloRecordEmpty As Boolean
                    OrdercolloRecordEmpty = True
                    ' A new ORDERCOLLO row per extra collo tab. Its ORDERCOLLI_Id is set from the
                    ' current colli variable here and replaced from the last ORDERCOLLI row if the
                    ' row is added.
                    verzendOrdercolloOrderColloRij = MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLO.NewORDERCOLLORow
                    verzendOrdercolloOrderColloRij.ORDERCOLLI_Id = verzendOrdercolliOrderColliRij.ORDERCOLLI_Id

                    Try
                        For Each ctl As Control In MainForm.comboboxTabControl.TabPages(itemTabpag.Name).Controls
                            Try
                                If ctl.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown As LabelDropDown.LabelDropDown = CType(ctl, LabelDropDown.LabelDropDown)
                                    If LabelDropDown.ComboSelected <> "" Then
                                        If Not (currentRow.Item(LabelDropDown.ComboSelected) Is DBNull.Value) And currentRow.Item(LabelDropDown.ComboSelected).ToString <> "" Then
                                            Try

                                                ' Same suffix stripping as the extra order tabs,
                                                ' with "verz_ordercolloextra" as the prefix. For
                                                ' example, tab "verz_ordercolloextra1" maps control
                                                ' "ABC1" to ORDERCOLLO column "ABC".
                                                verzendOrdercolloOrderColloRij.Item(LabelDropDown.Name.Replace(itemTabpag.Name.Replace("verz_ordercolloextra", ""), "")) = MainForm.cleanUpData(currentRow.Item(LabelDropDown.ComboSelected), LabelDropDown.Name, MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLO.Columns(LabelDropDown.Name.Replace(itemTabpag.Name.Replace("verz_ordercolloextra", ""), "")).DataType.ToString, MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLO.Columns(LabelDropDown.Name.Replace(itemTabpag.Name.Replace("verz_ordercolloextra", ""), "")).MaxLength)
                                                OrdercolloRecordEmpty = False
                                            Catch ex As InvalidCastException
                                                If MainForm.displayDutcherror(recordCounter, ex.Message.ToString, LabelDropDown.Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If MainForm.displayDutcherror(recordCounter, ex.Message.ToString) = False Then
                            Exit Sub
                        End If
                    End Try

                    ' When the main collo tab had no data and this row added an order, the first
                    ' extra collo creates the colli itself, under the newest ORDER (that order).
                    ' Clearing the flag keeps this to once per Excel row.
                    If OrdercolliTabEmpty = True And OrdercolloRecordEmpty = False And OrderTabEmpty = False Then
                        verzendOrdercolliOrderColliRij.ORDER_Id = MainForm.dsKING_VERZENDGEGEVENS.ORDER.Rows(MainForm.dsKING_VERZENDGEGEVENS.ORDER.Rows.Count - 1).Item("ORDER_Id")
                        MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLI.AddORDERCOLLIRow(verzendOrdercolliOrderColliRij)
                        OrdercolliTabEmpty = False
                    End If


                    If OrdercolloRecordEmpty = False Then
                        Dim ROWCOUNT2 As Integer = MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLI.Rows.Count - 1
                        If ROWCOUNT2 <> -1 Then
                            verzendOrdercolloOrderColloRij.ORDERCOLLI_Id = MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLI.Rows(ROWCOUNT2).Item("ORDERCOLLI_Id")
                        End If
                        MainForm.dsKING_VERZENDGEGEVENS.ORDERCOLLO.AddORDERCOLLORow(verzendOrdercolloOrderColloRij)
                    End If



                End If
            Next

            ' Value equals the number of Excel rows processed so far, so the progress bar's
            ' Maximum must be at least the Excel row count, or setting Value throws.
            MainForm.ProgressBar1.Value = recordCounter
            MainForm.ProgressBar1.Refresh()

            ' The counter advances only after a row is fully processed, so error messages report
            ' the row that failed.
            recordCounter += 1
        Next

    End Sub
#End Region

End Class
