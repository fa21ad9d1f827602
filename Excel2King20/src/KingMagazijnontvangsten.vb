' Converts the rows of the first table of an imported Excel sheet into a nested receipt hierarchy
' in the dataset held by MainForm: one root record, then for each Excel row a receipt with its
' header, a line container, lines, a detail container and details. Which Excel column feeds which
' dataset column comes from the LabelDropDown controls on the tabs of MainForm.comboboxTabControl:
' a control's Name is the target column and its ComboSelected is the source column. Each value
' passes through MainForm.cleanUpData with the target column's type and MaxLength, and many errors
' go to MainForm.displayDutcherror, whose False result ends the import. An Excel row that leaves a
' level empty hangs its children under the last row already added to the parent table, so one
' receipt can span several Excel rows.
Imports VM.xPort.ExcelClient

''' <summary>
''' Holds a single shared method, so callers use it without creating an instance.
''' </summary>
Public Class KingMagazijnontvangsten

    ''' <summary>
    ''' Needs the Excel data loaded in MainForm.excelDataSet and the mapping tabs filled before it
    ''' runs. Nothing is cleared first, so each call adds one more root record with its own
    ''' receipts. Rows added before an Exit Sub stay in the dataset.
    ''' </summary>
    Public Shared Sub matchMAGAZIJNONTVANGSTENFields()

        'Adding main record
        Dim datarow As KING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTENRow
        ' One root row serves the whole import, and each receipt created below is linked to it
        ' through MAGAZIJNONTVANGSTEN_Id.
        datarow = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTEN.NewMAGAZIJNONTVANGSTENRow()
        MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTEN.AddMAGAZIJNONTVANGSTENRow(datarow)

        ' i is the 1-based Excel row number. It appears in error messages and is also used as the
        ' progress bar value.
        Dim i As Integer = 1
        ' Only the first table of the Excel dataset is read, one pass per sheet row.
        For Each excelrow As DataRow In MainForm.excelDataSet.Tables(0).Rows
            'Create new instance of datarows 
            Dim magazijnontvangstRow As KING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTRow = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGST.NewMAGAZIJNONTVANGSTRow()
            Dim magazijnontvangstkopRow As KING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTKOPRow = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTKOP.NewMAGAZIJNONTVANGSTKOPRow()
            Dim magazijnontvangstregelsRow As KING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELSRow = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELS.NewMAGAZIJNONTVANGSTREGELSRow()
            Dim magazijnontvangstregelRow As KING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELRow = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGEL.NewMAGAZIJNONTVANGSTREGELRow()

            Dim magazijnontvangstregelDetailsRow As KING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAILSRow = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAILS.NewMAGAZIJNONTVANGSTREGELDETAILSRow()
            Dim magazijnontvangstregelDetailRow As KING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAILRow = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAIL.NewMAGAZIJNONTVANGSTREGELDETAILRow()

            ' Foreign keys are copied from the parent rows as they are when created, before any of
            ' them is added. Later steps overwrite some of them with the id of the last row
            ' already in the parent table.
            magazijnontvangstRow.MAGAZIJNONTVANGSTEN_Id = datarow.MAGAZIJNONTVANGSTEN_Id
            magazijnontvangstkopRow.MAGAZIJNONTVANGST_Id = magazijnontvangstRow.MAGAZIJNONTVANGST_Id
            magazijnontvangstregelsRow.MAGAZIJNONTVANGST_Id = magazijnontvangstRow.MAGAZIJNONTVANGST_Id
            magazijnontvangstregelRow.MAGAZIJNONTVANGSTREGELS_Id = magazijnontvangstregelsRow.MAGAZIJNONTVANGSTREGELS_Id
            magazijnontvangstregelDetailsRow.MAGAZIJNONTVANGSTREGEL_Id = magazijnontvangstregelRow.MAGAZIJNONTVANGSTREGEL_Id
            magazijnontvangstregelDetailRow.MAGAZIJNONTVANGSTREGELDETAILS_Id = magazijnontvangstregelDetailsRow.MAGAZIJNONTVANGSTREGELDETAILS_Id

            ' Stays True unless at least one header field gets a value. It decides whether this
            ' Excel row starts a new receipt.
            Dim allfieldsempty As Boolean = True
            ' A field is mapped only when its drop-down names an Excel column and that cell is
            ' neither DBNull nor an empty string. Whitespace-only text still counts as a value.
            For Each Label As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("MGZ_kop").Controls
                If Label.ComboSelected <> "" Then
                    If Not excelrow(Label.ComboSelected) Is DBNull.Value And Not excelrow(Label.ComboSelected).ToString = "" Then
                        Try
                            ' The label's Name is the target column in MAGAZIJNONTVANGSTKOP. That
                            ' column's type name and MaxLength are passed so cleanUpData can shape
                            ' the cell for it.
                            magazijnontvangstkopRow(Label.Name) = MainForm.cleanUpData(excelrow(Label.ComboSelected), Label.Name, MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTKOP.Columns(Label.Name).DataType.ToString, MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTKOP.Columns(Label.Name).MaxLength)
                            ' Set only after a successful assignment, so a header whose values all
                            ' failed still counts as empty.
                            allfieldsempty = False
                        Catch ex As InvalidCastException
                            ' The row number and message are shown, the field stays unset, and the
                            ' import continues with the next control.
                            System.Windows.Forms.MessageBox.Show(
                                String.Format("Fout op regel {0} voor kolom: '{1}'", i, ex.Message))
                        Catch ex As ArgumentException
                            ' A False answer from displayDutcherror ends the whole import at once.
                            If Not MainForm.displayDutcherror(i, ex.Message.ToString) Then
                                Exit Sub
                            End If
                        End Try
                    End If
                End If
            Next


            ' Receipt and header are added together, and only when the header got data. With an
            ' empty header neither is added, and this row's lines can only join an earlier
            ' receipt's line container.
            If Not allfieldsempty Then
                MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGST.AddMAGAZIJNONTVANGSTRow(magazijnontvangstRow)
                MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTKOP.AddMAGAZIJNONTVANGSTKOPRow(magazijnontvangstkopRow)
            End If


            'Now add the first record for magazijnontvangstregels with empty fields
            Dim regelallfieldsempty As Boolean = True
            ' An InvalidCastException that reaches the outer handler is ignored and ends this
            ' tab's loop, so the remaining line fields stay unmapped. A FormatException is passed
            ' to displayDutcherror.
            Try
                ' Unlike the header loop, this one skips controls that are not LabelDropDown.
                For Each control As Windows.Forms.Control In My.Forms.MainForm.comboboxTabControl.TabPages("MGZ_regel").Controls
                    If control.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim Label As LabelDropDown.LabelDropDown = control
                        If Label.ComboSelected <> "" Then
                            If Not excelrow(Label.ComboSelected) Is DBNull.Value And Not excelrow(Label.ComboSelected).ToString = "" Then
                                Try
                                    magazijnontvangstregelRow(Label.Name) = MainForm.cleanUpData(excelrow(Label.ComboSelected), Label.Name, MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGEL.Columns(Label.Name).DataType.ToString, MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGEL.Columns(Label.Name).MaxLength)
                                    regelallfieldsempty = False
                                Catch ex As InvalidCastException
                                    System.Windows.Forms.MessageBox.Show(
                                        String.Format("Fout op regel {0} voor kolom: '{1}'", i, ex.Message))
                                Catch ex As ArgumentException
                                    If Not MainForm.displayDutcherror(i, ex.Message.ToString) Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next

            Catch ex As InvalidCastException
            Catch ex As FormatException
                If Not MainForm.displayDutcherror(i, ex.Message.ToString) Then
                    Exit Sub
                End If
            End Try

            ' A new line container is opened only when this Excel row both started a receipt and
            ' has line data.
            If Not allfieldsempty And Not regelallfieldsempty Then
                magazijnontvangstregelsRow.MAGAZIJNONTVANGST_Id = magazijnontvangstRow.MAGAZIJNONTVANGST_Id
                MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELS.AddMAGAZIJNONTVANGSTREGELSRow(magazijnontvangstregelsRow)
            End If

            If Not regelallfieldsempty Then
                ' Rows.Count - 1 picks the most recently added container. Example: Excel row 1
                ' fills header and line, which adds container A and a line under it. Excel row 2
                ' fills only line fields, adds no container, and its line is linked to A as well.
                ' With no container yet (row = -1), the id copied at creation is kept.
                Dim row As Integer = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELS.Rows.Count - 1
                If row <> -1 Then
                    magazijnontvangstregelRow.MAGAZIJNONTVANGSTREGELS_Id = CInt(MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELS.Rows(row)("Magazijnontvangstregels_id"))
                End If

                MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGEL.AddMAGAZIJNONTVANGSTREGELRow(magazijnontvangstregelRow)
            End If

            ' The specification tab is mapped the same way as the line tab, but into a detail row.
            Dim specificatieallfieldsempty As Boolean = True
            Try
                For Each control As Windows.Forms.Control In My.Forms.MainForm.comboboxTabControl.TabPages("MGZ_spec").Controls
                    If control.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim Label As LabelDropDown.LabelDropDown = control
                        If Label.ComboSelected <> "" Then
                            If Not excelrow(Label.ComboSelected) Is DBNull.Value And Not excelrow(Label.ComboSelected).ToString = "" Then
                                Try
                                    magazijnontvangstregelDetailRow(Label.Name) = MainForm.cleanUpData(
                                        excelrow(Label.ComboSelected),
                                        Label.Name,
                                        MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAIL.Columns(Label.Name).DataType.ToString,
                                        MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAIL.Columns(Label.Name).MaxLength)
                                    specificatieallfieldsempty = False
                                Catch ex As InvalidCastException
                                    System.Windows.Forms.MessageBox.Show(
                                        String.Format("Fout op regel {0} voor kolom: '{1}'", i, ex.Message))
                                Catch ex As ArgumentException
                                    If Not MainForm.displayDutcherror(i, ex.Message.ToString) Then
                                        Exit Sub
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As InvalidCastException
            Catch ex As FormatException
                If Not MainForm.displayDutcherror(i, ex.Message.ToString) Then
                    Exit Sub
                End If
            End Try

            ' A detail container is opened only when both the specification and the main line got
            ' data. It points to the last line row in the table.
            If Not specificatieallfieldsempty And Not regelallfieldsempty Then
                Dim row As Integer = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGEL.Rows.Count - 1
                If row <> -1 Then
                    magazijnontvangstregelDetailsRow.MAGAZIJNONTVANGSTREGEL_Id = CInt(MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGEL.Rows(row)("MAGAZIJNONTVANGSTREGEL_Id"))
                Else
                    magazijnontvangstregelDetailsRow.MAGAZIJNONTVANGSTREGEL_Id = 0
                End If

                MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAILS.AddMAGAZIJNONTVANGSTREGELDETAILSRow(magazijnontvangstregelDetailsRow)
            End If

            ' Specification data on a row without line data joins the last detail container, which
            ' may come from an earlier Excel row. When that table is empty the key is 0.
            If Not specificatieallfieldsempty Then
                Dim row As Integer = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAILS.Rows.Count - 1
                If row <> -1 Then
                    magazijnontvangstregelDetailRow.MAGAZIJNONTVANGSTREGELDETAILS_Id = CInt(MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAILS.Rows(row)("MAGAZIJNONTVANGSTREGELDETAILS_Id"))
                Else
                    magazijnontvangstregelDetailRow.MAGAZIJNONTVANGSTREGELDETAILS_Id = 0
                End If

                MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAIL.AddMAGAZIJNONTVANGSTREGELDETAILRow(magazijnontvangstregelDetailRow)
            End If

            ' Work with Moveable Tab Pages
            Dim regelextraadded As Boolean = False
            ' Tabs are visited in their current order, so an extra specification tab belongs to
            ' whichever extra line tab came before it. Contains is case-sensitive, and neither tab
            ' name pattern contains the other.
            For Each tabpage As Windows.Forms.TabPage In MainForm.comboboxTabControl.TabPages
                If tabpage.Name.Contains("mgz_ontvangstregelextra") Then
                    Dim regelExtraEmptyfields As Boolean = True
                    ' Each extra line tab gets a new line row in the same variable. After this the
                    ' main line row from above is no longer referenced.
                    magazijnontvangstregelRow = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGEL.NewMAGAZIJNONTVANGSTREGELRow

                    ' The root id serves only as a starting value. It is replaced below by the
                    ' last line container's id whenever that table has rows.
                    magazijnontvangstregelRow.MAGAZIJNONTVANGSTREGELS_Id = datarow.MAGAZIJNONTVANGSTEN_Id

                    Try
                        For Each control As Windows.Forms.Control In My.Forms.MainForm.comboboxTabControl.TabPages(tabpage.Name).Controls
                            ' Any error not caught inside this block is reported and, unless the
                            ' user stops the import, skips only this control.
                            Try
                                If control.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim Label As LabelDropDown.LabelDropDown = control
                                    If Label.ComboSelected <> "" Then
                                        If Not excelrow(Label.ComboSelected) Is DBNull.Value And Not excelrow(Label.ComboSelected).ToString = "" Then
                                            Try
                                                ' The target column is the label name with the tab's
                                                ' suffix removed. For tab 'mgz_ontvangstregelextra2'
                                                ' the suffix is '2', so label 'X2' maps to column
                                                ' 'X'. Replace removes every occurrence of the
                                                ' suffix in the name, and cleanUpData still receives
                                                ' the full label name.
                                                magazijnontvangstregelRow(Label.Name.Replace(tabpage.Name.Replace("mgz_ontvangstregelextra", ""), "")) = MainForm.cleanUpData(
                                                    excelrow(Label.ComboSelected),
                                                    Label.Name,
                                                    MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGEL.Columns(Label.Name.Replace(tabpage.Name.Replace("mgz_ontvangstregelextra", ""), "")).DataType.ToString,
                                                    MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGEL.Columns(Label.Name.Replace(tabpage.Name.Replace("mgz_ontvangstregelextra", ""), "")).MaxLength)
                                                regelExtraEmptyfields = False

                                            Catch ex As InvalidCastException
                                                ' Cast errors on extra tabs are reported together
                                                ' with the label name.
                                                If Not MainForm.displayDutcherror(i, ex.Message.ToString, Label.Name) Then
                                                    Exit Sub
                                                End If
                                            End Try

                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                                If Not MainForm.displayDutcherror(i, ex.Message.ToString) Then
                                    Exit Sub
                                End If
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If Not MainForm.displayDutcherror(i, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try

                    ' If the row added a receipt and its main line was empty, the first filled extra
                    ' line adds the line container. Clearing the flag means later tabs reuse that
                    ' container.
                    If Not allfieldsempty And regelallfieldsempty And Not regelExtraEmptyfields Then
                        magazijnontvangstregelsRow.MAGAZIJNONTVANGST_Id = magazijnontvangstRow.MAGAZIJNONTVANGST_Id
                        MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELS.AddMAGAZIJNONTVANGSTREGELSRow(magazijnontvangstregelsRow)
                        regelallfieldsempty = False
                    End If

                    ' A filled extra line joins the last line container. That is either the one
                    ' just added above or one from an earlier Excel row.
                    If Not regelExtraEmptyfields Then
                        Dim row As Integer = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELS.Rows.Count - 1
                        If row <> -1 Then
                            magazijnontvangstregelRow.MAGAZIJNONTVANGSTREGELS_Id = CInt(MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELS.Rows(row)("MAGAZIJNONTVANGSTREGELS_Id"))
                        End If

                        MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGEL.AddMAGAZIJNONTVANGSTREGELRow(magazijnontvangstregelRow)
                        ' Tells the following specification-extra tab to open a detail container
                        ' under this line.
                        regelextraadded = True
                    End If

                    ' Work with Moveable Tab Pages
                ElseIf tabpage.Name.Contains("mgz_ontvangstspecificatieregelextra") Then

                    ' The detail container is added before this tab's fields are read, so it
                    ' exists even when the tab maps nothing. Later specification tabs reuse it
                    ' until another extra line is added.
                    If regelextraadded Then
                        magazijnontvangstregelDetailsRow = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAILS.NewMAGAZIJNONTVANGSTREGELDETAILSRow
                        ' Links to the line added by the preceding extra line tab, which is still
                        ' held in magazijnontvangstregelRow.
                        magazijnontvangstregelDetailsRow.MAGAZIJNONTVANGSTREGEL_Id = magazijnontvangstregelRow.MAGAZIJNONTVANGSTREGEL_Id
                        MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAILS.AddMAGAZIJNONTVANGSTREGELDETAILSRow(magazijnontvangstregelDetailsRow)
                        regelextraadded = False
                    End If
                    Dim regelDetailXtraisEmpty As Boolean = True
                    magazijnontvangstregelDetailRow = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAIL.NewMAGAZIJNONTVANGSTREGELDETAILRow

                    ' Without a fresh container, this takes the id from the detail container
                    ' variable set earlier in this Excel row, which may never have been added. The
                    ' id is replaced below whenever the table has rows.
                    magazijnontvangstregelDetailRow.MAGAZIJNONTVANGSTREGELDETAILS_Id = magazijnontvangstregelDetailsRow.MAGAZIJNONTVANGSTREGELDETAILS_Id

                    Try
                        For Each control As Windows.Forms.Control In My.Forms.MainForm.comboboxTabControl.TabPages(tabpage.Name).Controls
                            Try
                                If control.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim Label As LabelDropDown.LabelDropDown = control
                                    If Label.ComboSelected <> "" Then
                                        If Not excelrow(Label.ComboSelected) Is DBNull.Value And Not excelrow(Label.ComboSelected).ToString = "" Then
                                            Try
                                                ' Same column-name rule as for extra lines, using
                                                ' the specification tab's suffix. For tab
                                                ' 'mgz_ontvangstspecificatieregelextra3', label 'Y3'
                                                ' maps to column 'Y'.
                                                magazijnontvangstregelDetailRow(Label.Name.Replace(tabpage.Name.Replace("mgz_ontvangstspecificatieregelextra", ""), "")) = MainForm.cleanUpData(
                                                excelrow(Label.ComboSelected),
                                                Label.Name,
                                                MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAIL.Columns(Label.Name.Replace(tabpage.Name.Replace("mgz_ontvangstspecificatieregelextra", ""), "")).DataType.ToString,
                                                MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAIL.Columns(Label.Name.Replace(tabpage.Name.Replace("mgz_ontvangstspecificatieregelextra", ""), "")).MaxLength)
                                                regelDetailXtraisEmpty = False
                                            Catch ex As InvalidCastException
                                                If Not MainForm.displayDutcherror(i, ex.Message.ToString, Label.Name) Then
                                                    Exit Sub
                                                End If
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                                If Not MainForm.displayDutcherror(i, ex.Message.ToString) Then
                                    Exit Sub
                                End If
                            End Try
                        Next
                    Catch ex As InvalidCastException
                    Catch ex As FormatException
                        If Not MainForm.displayDutcherror(i, ex.Message.ToString) Then
                            Exit Sub
                        End If
                    End Try

                    ' The same rule as for extra lines applies: the first filled extra tab of a
                    ' row with a receipt but without line data adds the line container.
                    If Not allfieldsempty And regelallfieldsempty And Not regelDetailXtraisEmpty Then
                        magazijnontvangstregelsRow.MAGAZIJNONTVANGST_Id = magazijnontvangstRow.MAGAZIJNONTVANGST_Id
                        MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELS.AddMAGAZIJNONTVANGSTREGELSRow(magazijnontvangstregelsRow)
                        regelallfieldsempty = False
                    End If
                    ' A filled extra specification joins the last detail container. That is
                    ' normally the one opened at the top of this branch, otherwise one from
                    ' earlier rows.
                    If Not regelDetailXtraisEmpty Then
                        Dim row As Integer = MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAILS.Rows.Count - 1
                        If row <> -1 Then
                            magazijnontvangstregelDetailRow.MAGAZIJNONTVANGSTREGELDETAILS_Id = CInt(MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAILS.Rows(row)("MAGAZIJNONTVANGSTREGELDETAILS_Id"))
                        End If
                        MainForm.dsKING_MAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTREGELDETAIL.AddMAGAZIJNONTVANGSTREGELDETAILRow(magazijnontvangstregelDetailRow)

                    End If
                End If
            Next


            ' ProgressBar throws when Value exceeds Maximum, so Maximum must be at least the
            ' number of Excel rows.
            My.Forms.MainForm.ProgressBar1.Value = i
            My.Forms.MainForm.ProgressBar1.Refresh()
            ' Incremented last, so the error messages and the progress bar use the same number for
            ' this row.
            i += 1

        Next

    End Sub


End Class
