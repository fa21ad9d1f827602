''' <summary>
''' Builds King scale-table data from the rows of the first Excel table: one root STAFFELTABELLEN
''' row, then for each Excel row a table with its header, a rule set and rule rows, all in
''' MainForm's typed dataset. The mapping comes from LabelDropDown controls on MainForm's tab pages:
''' a control's Name is the target column and its ComboSelected is the Excel column to read. Each
''' cell value passes through MainForm.cleanUpData, and conversion errors go to
''' MainForm.displayDutcherror. If that returns False, the whole import stops and rows already added
''' stay in the dataset. The header tab is read first, then the rule tab, then every extra rule tab,
''' because later steps attach to the table and rule set chosen earlier.
''' </summary>
Public Class KingStaffeltabellen
    Public Shared Sub matchSTAFFELTABELLENFields()


        Dim newSTAFFELTABELLENRow As KING_STAFFELTABELLEN.STAFFELTABELLENRow
        ' One root row is created and added before the loop, so the table row of every Excel row
        ' takes its STAFFELTABELLEN_Id.
        newSTAFFELTABELLENRow = MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELLEN.NewSTAFFELTABELLENRow()

        MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELLEN.AddSTAFFELTABELLENRow(newSTAFFELTABELLENRow)
        ' COUNT is the 1-based Excel row number shown in error messages and used as the progress
        ' bar value.
        Dim COUNT As Integer = 1

        For Each dRow As DataRow In MainForm.excelDataSet.Tables(0).Rows
            'Delclare som needed variables
            Dim newSTAFFELTABELRow As KING_STAFFELTABELLEN.STAFFELTABELRow
            Dim newSTAFFELTABELKOPRow As KING_STAFFELTABELLEN.STAFFELTABELKOPRow
            Dim newSTAFFELTABELREGELSRow As KING_STAFFELTABELLEN.STAFFELTABELREGELSRow
            Dim newSTAFFELTABELREGELRow As KING_STAFFELTABELLEN.STAFFELTABELREGELRow
            ' All four rows are created for every Excel row but stay detached until added; rows
            ' that are never added are simply dropped.
            newSTAFFELTABELRow = MainForm.dsKING_STAFFELTABELLEN.STAFFELTABEL.NewSTAFFELTABELRow()
            newSTAFFELTABELKOPRow = MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELKOP.NewSTAFFELTABELKOPRow()
            newSTAFFELTABELREGELSRow = MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGELS.NewSTAFFELTABELREGELSRow()
            newSTAFFELTABELREGELRow = MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGEL.NewSTAFFELTABELREGELRow()
            'Vertel waar die relatie bijhoort
            newSTAFFELTABELRow.STAFFELTABELLEN_Id = newSTAFFELTABELLENRow.STAFFELTABELLEN_Id
            newSTAFFELTABELKOPRow.STAFFELTABEL_Id = newSTAFFELTABELRow.STAFFELTABEL_Id
            newSTAFFELTABELREGELSRow.STAFFELTABEL_Id = newSTAFFELTABELRow.STAFFELTABEL_Id
            ' This link is provisional; before the rule row is added it is pointed at the last
            ' rule set in the table, if there is one.
            newSTAFFELTABELREGELRow.STAFFELTABELREGELS_Id = newSTAFFELTABELREGELSRow.STAFFELTABELREGELS_Id


            ' kopLeeg stays True until a header value converts; without one, neither the table row
            ' nor its header row is added, and the Excel row continues the last table added (its
            ' rules go under that table). Before any table was added, it keeps its own table,
            ' which is never added.
            Dim kopLeeg As Boolean = True
            ' Every control on the header tab is treated as a LabelDropDown; a control with an
            ' empty selection is not mapped and is skipped.
            For Each Control As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages.Item("STAF_Tabelkop").Controls
                If Control.ComboSelected <> "" Then
                    ' A cell counts only if it is not DBNull and its text is non-empty; otherwise
                    ' the header column keeps its default.
                    If dRow.Item(Control.ComboSelected) IsNot DBNull.Value And dRow.Item(Control.ComboSelected).ToString <> "" Then
                        Try
                            ' cleanUpData receives the raw cell, the column name, the target
                            ' column's type name and its MaxLength.
                            newSTAFFELTABELKOPRow.Item(Control.Name) = MainForm.cleanUpData(dRow.Item(Control.ComboSelected), Control.Name, MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELKOP.Columns(Control.Name).DataType.ToString, MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELKOP.Columns(Control.Name).MaxLength)
                            kopLeeg = False

                        Catch ex As System.InvalidCastException
                            ' A cast error is only shown; the import goes on, this column stays
                            ' unset and kopLeeg is not cleared by it.
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", COUNT, ex.Message))

                        Catch ex As ArgumentException
                            ' A False answer from displayDutcherror ends the whole import at this
                            ' Excel row.
                            If MainForm.displayDutcherror(COUNT, ex.Message.ToString) = False Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If

            Next
            If kopLeeg = False Then
                MainForm.dsKING_STAFFELTABELLEN.STAFFELTABEL.AddSTAFFELTABELRow(newSTAFFELTABELRow)
                MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELKOP.AddSTAFFELTABELKOPRow(newSTAFFELTABELKOPRow)
            ElseIf MainForm.dsKING_STAFFELTABELLEN.STAFFELTABEL.Rows.Count > 0 Then
                ' The last row by position is taken as the most recently added table, so a
                ' header-less Excel row adds to it.
                newSTAFFELTABELRow = MainForm.dsKING_STAFFELTABELLEN.STAFFELTABEL.Rows(MainForm.dsKING_STAFFELTABELLEN.STAFFELTABEL.Rows.Count - 1)
            End If

            Dim regelLeeg As Boolean = True

            ' Unlike the header tab, this tab may hold other controls; the exact-type check below
            ' skips them.
            For Each Control As Control In MainForm.comboboxTabControl.TabPages.Item("STAF_Tabelregel").Controls
                If Control.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                    Dim LabelTest As LabelDropDown.LabelDropDown = CType(Control, LabelDropDown.LabelDropDown)
                    If LabelTest.ComboSelected <> "" Then
                        If dRow.Item(LabelTest.ComboSelected) IsNot DBNull.Value And dRow.Item(LabelTest.ComboSelected).ToString <> "" Then
                            Try
                                newSTAFFELTABELREGELRow.Item(LabelTest.Name) = MainForm.cleanUpData(dRow.Item(LabelTest.ComboSelected), LabelTest.Name, MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGEL.Columns(LabelTest.Name).DataType.ToString, MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGEL.Columns(LabelTest.Name).MaxLength)
                                regelLeeg = False
                            Catch ex As System.InvalidCastException
                                MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", COUNT, ex.Message))
                            Catch ex As ArgumentException
                                If MainForm.displayDutcherror(COUNT, ex.Message.ToString) = False Then
                                    Exit Sub
                                End If
                            End Try
                        End If
                    End If
                End If

            Next
            ' A rule set is added once per table, by the first Excel row whose rule tab gave a
            ' value for it.
            If regelLeeg = False And newSTAFFELTABELRow.RowState <> DataRowState.Detached AndAlso newSTAFFELTABELRow.GetChildRows("STAFFELTABEL_STAFFELTABELREGELS").Length = 0 Then
                ' The link is set again because newSTAFFELTABELRow may now be the continued table
                ' and not the one the link was first copied from.
                newSTAFFELTABELREGELSRow.STAFFELTABEL_Id = newSTAFFELTABELRow.STAFFELTABEL_Id
                MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGELS.AddSTAFFELTABELREGELSRow(newSTAFFELTABELREGELSRow)

            End If
            If regelLeeg = False Then

                ' A rule row is added whenever the rule tab gave a value, even without a header.
                ' It then points at the last rule set in the table: the set of this row's table
                ' or of the table it continues.
                Dim BASTABELREGELSLastIndex As Integer = MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGELS.Rows.Count - 1

                ' -1 means no rule set exists yet; the rule row then keeps its provisional link.
                If Not BASTABELREGELSLastIndex = -1 Then
                    newSTAFFELTABELREGELRow.STAFFELTABELREGELS_Id = MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGELS.Rows.Item(BASTABELREGELSLastIndex).Item("STAFFELTABELREGELS_Id")
                End If
                MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGEL.AddSTAFFELTABELREGELRow(newSTAFFELTABELREGELRow)

            End If


            ' Every tab whose name contains "staffeltabelregelextra" gives this Excel row one more
            ' rule row, besides the one from the main rule tab.
            For Each TabPage As TabPage In MainForm.comboboxTabControl.TabPages
                If TabPage.Name.Contains("staffeltabelregelextra") Then
                    Dim extraRegelLeeg As Boolean = True

                    ' A fresh rule row is made for each extra tab; the rule row from the main tab
                    ' was already added, so reusing the variable loses nothing.
                    newSTAFFELTABELREGELRow = MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGEL.NewSTAFFELTABELREGELRow
                    newSTAFFELTABELREGELRow.STAFFELTABELREGELS_Id = newSTAFFELTABELREGELSRow.STAFFELTABELREGELS_Id


                    Try
                        For Each Control1 As Control In MainForm.comboboxTabControl.TabPages.Item(TabPage.Name).Controls
                            ' Any other error on one control is reported here; that column
                            ' stays unset and the next control is tried unless the import stops.
                            Try
                                If Control1.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim LabelDropDown1 As LabelDropDown.LabelDropDown = CType(Control1, LabelDropDown.LabelDropDown)



                                    If LabelDropDown1.ComboSelected <> "" Then
                                        If dRow.Item(LabelDropDown1.ComboSelected) IsNot DBNull.Value And dRow.Item(LabelDropDown1.ComboSelected).ToString <> "" Then
                                            Try
                                                ' The target column is the control name with the
                                                ' tab's suffix removed: for tab
                                                ' "staffeltabelregelextra2" the suffix is "2", so
                                                ' control "Bedrag2" fills column "Bedrag".
                                                ' cleanUpData still receives the full control name.
                                                newSTAFFELTABELREGELRow.Item(LabelDropDown1.Name.Replace(TabPage.Name.Replace("staffeltabelregelextra", ""), "")) = MainForm.cleanUpData(dRow.Item(LabelDropDown1.ComboSelected), LabelDropDown1.Name, MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGEL.Columns(LabelDropDown1.Name.Replace(TabPage.Name.Replace("staffeltabelregelextra", ""), "")).DataType.ToString, MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGEL.Columns(LabelDropDown1.Name.Replace(TabPage.Name.Replace("staffeltabelregelextra", ""), "")).MaxLength)
                                                extraRegelLeeg = False
                                            Catch exInvalidCast As System.InvalidCastException
                                                ' Here a cast error goes through displayDutcherror
                                                ' with the control name, so the user can stop the
                                                ' import.
                                                If MainForm.displayDutcherror(COUNT, exInvalidCast.Message.ToString, LabelDropDown1.Name) = False Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End If

                                End If
                            Catch ex As Exception
                                ' This catches every other exception thrown for one control. That
                                ' includes a missing target column, whose lookup on the Columns
                                ' collection then yields Nothing.
                                If MainForm.displayDutcherror(COUNT, ex.Message.ToString, Control1.Name) = False Then
                                    Exit Sub
                                End If
                            End Try
                        Next

                    Catch exInvalidCast As System.InvalidCastException

                    Catch exFormat As FormatException

                        If MainForm.displayDutcherror(COUNT, exFormat.Message.ToString) = False Then
                            Exit Sub
                        End If

                    End Try


                    ' When the rule tab gave nothing and this row's table (or the one it continues) has
                    ' no rule set yet, the rule set is added here so the extra rule row still has a
                    ' parent; clearing regelLeeg keeps later extra tabs from adding it again.
                    If regelLeeg = True And extraRegelLeeg = False And newSTAFFELTABELRow.RowState <> DataRowState.Detached AndAlso newSTAFFELTABELRow.GetChildRows("STAFFELTABEL_STAFFELTABELREGELS").Length = 0 Then
                        ' As on the main rule tab, the rule set is pointed at the table this Excel
                        ' row ended up using.
                        newSTAFFELTABELREGELSRow.STAFFELTABEL_Id = newSTAFFELTABELRow.STAFFELTABEL_Id

                        MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGELS.AddSTAFFELTABELREGELSRow(newSTAFFELTABELREGELSRow)
                        regelLeeg = False
                    End If


                    ' The extra rule row is added only if one of its columns got a value; an empty
                    ' tab adds nothing.
                    If extraRegelLeeg = False Then
                        Dim RowIndex As Integer
                        RowIndex = MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGELS.Rows.Count - 1


                        ' With no rule set anywhere, the row keeps the link set when it was
                        ' created.
                        If RowIndex <> -1 Then

                            newSTAFFELTABELREGELRow.STAFFELTABELREGELS_Id = MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGELS.Rows(RowIndex).Item("STAFFELTABELREGELS_Id")

                        End If
                        MainForm.dsKING_STAFFELTABELLEN.STAFFELTABELREGEL.AddSTAFFELTABELREGELRow(newSTAFFELTABELREGELRow)

                    End If
                End If

            Next

                ' The value must stay within the bar's Minimum to Maximum range, or setting it
                ' throws. Refresh repaints the bar while this loop keeps the UI thread busy.
                MainForm.ProgressBar1.Value = COUNT
                MainForm.ProgressBar1.Refresh()


                ' COUNT advances only after all tabs of the Excel row are done, so every message
                ' for the row shows the same number.
                COUNT += 1
        Next

    End Sub
End Class
