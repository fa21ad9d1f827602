' Converts each row of the first table in MainForm.excelDataSet into rows of the typed
' KING_TARIEVEN dataset on MainForm, all under one TARIEVEN root. Per Excel row it fills a tariff,
' then language descriptions, project data and webshop entries, and then the extra language and
' webshop tabs. For each tab page, every LabelDropDown control names an Excel column through
' ComboSelected. Each value is passed through MainForm.cleanUpData and stored in the dataset
' column named after the control. Child rows take their parent Id from the most recently added
' parent row, so an Excel row without tariff data adds its details to the tariff of an earlier
' row.
Imports LabelDropDown

Public Class KingTarieven

    ''' <summary>
    ''' Reads MainForm's Excel data, tab pages and dataset and writes only to
    ''' MainForm.dsKING_TARIEVEN and ProgressBar1. A conversion error that
    ''' MainForm.displayDutcherror answers with False ends the sub at once, and every row added
    ''' before that point stays in the dataset.
    ''' </summary>
    Public Shared Sub matchTARIEVENFields()

        'Create a new KING_TARIEVEN row
        Dim newTARIEVEN As KING_TARIEVEN.TARIEVENRow
        ' One root is added per call, so a second call adds a second TARIEVEN row with its own
        ' tariffs and does not extend the first.
        newTARIEVEN = MainForm.dsKING_TARIEVEN.TARIEVEN.NewTARIEVENRow
        MainForm.dsKING_TARIEVEN.TARIEVEN.AddTARIEVENRow(newTARIEVEN)

        ' One-based number of the Excel data row being processed. Error messages and the progress
        ' bar use it, so the third data row is reported as row 3.
        Dim ExcelRow As Integer = 1


        ' Each pass builds a fresh set of detached rows. Only the rows whose tab had usable data
        ' are added, and a row that is never added is simply dropped at the end of the pass.
        For Each drExcelrow As DataRow In MainForm.excelDataSet.Tables(0).Rows

            Dim newTARIEF As KING_TARIEVEN.TARIEFRow
            newTARIEF = MainForm.dsKING_TARIEVEN.TARIEF.NewTARIEFRow
            Dim newTAR_TAALOMSCHRIJVINGEN As KING_TARIEVEN.TAR_TAALOMSCHRIJVINGENRow
            newTAR_TAALOMSCHRIJVINGEN = MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVINGEN.NewTAR_TAALOMSCHRIJVINGENRow
            Dim newTAR_TAALOMSCHRIJVING As KING_TARIEVEN.TAR_TAALOMSCHRIJVINGRow
            newTAR_TAALOMSCHRIJVING = MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVING.NewTAR_TAALOMSCHRIJVINGRow
            Dim newTAR_PROJECT_GEGEVENS As KING_TARIEVEN.TAR_PROJECT_GEGEVENSRow
            newTAR_PROJECT_GEGEVENS = MainForm.dsKING_TARIEVEN.TAR_PROJECT_GEGEVENS.NewTAR_PROJECT_GEGEVENSRow
            Dim newTAR_WEBWINKELS As KING_TARIEVEN.TAR_WEBWINKELSRow
            newTAR_WEBWINKELS = MainForm.dsKING_TARIEVEN.TAR_WEBWINKELS.NewTAR_WEBWINKELSRow
            Dim newTAR_WEBWINKEL As KING_TARIEVEN.TAR_WEBWINKELRow
            newTAR_WEBWINKEL = MainForm.dsKING_TARIEVEN.TAR_WEBWINKEL.NewTAR_WEBWINKELRow

            'ID overerving
            newTARIEF.TARIEVEN_Id = newTARIEVEN.TARIEVEN_Id
            ' The Ids are read from the new rows before they are added. The blocks below may
            ' overwrite these links when this Excel row continues an earlier tariff.
            newTAR_TAALOMSCHRIJVINGEN.TARIEF_Id = newTARIEF.TARIEF_Id
            newTAR_TAALOMSCHRIJVING.TAR_TAALOMSCHRIJVINGEN_Id = newTAR_TAALOMSCHRIJVINGEN.TAR_TAALOMSCHRIJVINGEN_Id
            newTAR_WEBWINKELS.TARIEF_Id = newTARIEF.TARIEF_Id
            newTAR_WEBWINKEL.TAR_WEBWINKELS_Id = newTAR_WEBWINKELS.TAR_WEBWINKELS_id
            newTAR_PROJECT_GEGEVENS.TARIEF_Id = newTARIEF.TARIEF_Id


            ' These flags stay True while no cell on the matching tab has been converted. Each one
            ' decides whether its row is added.
            Dim EmptyRow As Boolean
            Dim EmptyTaal As Boolean
            Dim EmptyProject As Boolean
            Dim EmptyWebwinkel As Boolean


            'TAR_Tarieven tab
            EmptyRow = True
            ' The loop variable is typed LabelDropDown, so each control on this tab is cast as it
            ' is enumerated. The other tabs first check the type of each control before using it.
            For Each itemcontrol As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("TAR_Tarieven").Controls

                ' An empty ComboSelected means no Excel column was chosen for this field, and the
                ' field is left unset.
                If itemcontrol.ComboSelected <> "" Then
                    ' A DBNull cell and an empty cell both count as no data, so a row with only
                    ' blank mapped cells leaves EmptyRow True.
                    If drExcelrow(itemcontrol.ComboSelected) IsNot DBNull.Value And drExcelrow(itemcontrol.ComboSelected).ToString <> "" Then

                        Try

                            ' The control's Name must equal a TARIEF column name. cleanUpData
                            ' receives the raw cell, the field name, the column's type name as a
                            ' string and its MaxLength, and its result is stored in that column.
                            newTARIEF(itemcontrol.Name) = MainForm.cleanUpData(drExcelrow(itemcontrol.ComboSelected), itemcontrol.Name, MainForm.dsKING_TARIEVEN.TARIEF.Columns(itemcontrol.Name).DataType.ToString, MainForm.dsKING_TARIEVEN.TARIEF.Columns(itemcontrol.Name).MaxLength())
                            EmptyRow = False

                        Catch ex As System.InvalidCastException
                            ' A cast failure only shows a message. The field stays unset and the
                            ' loop continues with the next control.
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", ExcelRow, ex.Message))
                        Catch ex As System.ArgumentException
                            ' An ArgumentException is passed to displayDutcherror. If that returns
                            ' False, the whole import stops here.
                            If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString) Then Exit Sub
                        End Try
                    End If

                End If

            Next

            ' A tariff with no usable cells is not added. Its Id may still have been copied into
            ' the child rows above. Such a row continues the last tariff added: the blocks below
            ' hang its data under that tariff. Before any tariff was added, the row keeps its own
            ' tariff, which is never added.
            If Not EmptyRow Then
                MainForm.dsKING_TARIEVEN.TARIEF.AddTARIEFRow(newTARIEF)
            ElseIf MainForm.dsKING_TARIEVEN.TARIEF.Rows.Count > 0 Then
                newTARIEF = MainForm.dsKING_TARIEVEN.TARIEF.Rows(MainForm.dsKING_TARIEVEN.TARIEF.Rows.Count - 1)
            End If

            '--- TAR_Taal tab -----
            EmptyTaal = True
            ' The outer Try ends this tab's loop silently on an InvalidCastException that reaches
            ' it, and it passes a FormatException to displayDutcherror.
            Try
                For Each itemcontrol As Control In MainForm.comboboxTabControl.TabPages("TAR_Taal").Controls
                    ' Controls that are not LabelDropDown, such as plain labels, are skipped.
                    If itemcontrol.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim commando As LabelDropDown.LabelDropDown = CType(itemcontrol, LabelDropDown.LabelDropDown)

                        If commando.ComboSelected <> "" Then
                            If drExcelrow(commando.ComboSelected) IsNot DBNull.Value And drExcelrow(commando.ComboSelected).ToString <> "" Then

                                Try

                                    newTAR_TAALOMSCHRIJVING(commando.Name) = MainForm.cleanUpData(drExcelrow(commando.ComboSelected), commando.Name, MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVING.Columns(commando.Name).DataType.ToString, MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVING.Columns(commando.Name).MaxLength())

                                    EmptyTaal = False
                                Catch ex As System.InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", ExcelRow, ex.Message))
                                Catch ex As System.ArgumentException
                                    If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString) Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As System.InvalidCastException
            Catch ex As System.FormatException
                If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString) Then Exit Sub
            End Try

            ' The group is added once per tariff, by the first Excel row with a description for it.
            If Not EmptyTaal And newTARIEF.RowState <> DataRowState.Detached AndAlso newTARIEF.GetChildRows("TARIEF_TAR_TAALOMSCHRIJVINGEN").Length = 0 Then
                ' Link ID tussen tabel King_tarieven en kingtarievenomschrijving
                newTAR_TAALOMSCHRIJVINGEN.TARIEF_Id = newTARIEF.TARIEF_Id
                ' The RowState test blocks a group for a tariff that was never added. That happens
                ' when no Excel row so far had tariff data, and in that case the descriptions hang
                ' under the Id copied at the top of the loop.
                MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVINGEN.AddTAR_TAALOMSCHRIJVINGENRow(newTAR_TAALOMSCHRIJVINGEN)
            End If


            If Not EmptyTaal Then
                Dim maxIndex As Integer = MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVINGEN.Rows.Count - 1
                If maxIndex <> -1 Then
                    ' The parent Id is taken from the last row in TAR_TAALOMSCHRIJVINGEN, not from
                    ' this Excel row's own parent. That is the group of the tariff this row
                    ' belongs to (its own or the one it continues), added above or for an earlier
                    ' Excel row. If the table is still empty, the Id copied at the top of the loop
                    ' is kept.
                    newTAR_TAALOMSCHRIJVING.TAR_TAALOMSCHRIJVINGEN_Id = MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVINGEN.Rows(maxIndex).Item("TAR_TAALOMSCHRIJVINGEN_Id")
                End If
                ' Each Excel row with data on this tab adds one description row, so several Excel
                ' rows can add descriptions to the same tariff's group.
                MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVING.AddTAR_TAALOMSCHRIJVINGRow(newTAR_TAALOMSCHRIJVING)
            End If

            '--- TAR_Project tab -----
            EmptyProject = True
            Try
                For Each itemcontrol As Control In MainForm.comboboxTabControl.TabPages("TAR_Project").Controls
                    If itemcontrol.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim commando As LabelDropDown.LabelDropDown = CType(itemcontrol, LabelDropDown.LabelDropDown)

                        If commando.ComboSelected <> "" Then
                            If drExcelrow(commando.ComboSelected) IsNot DBNull.Value And drExcelrow(commando.ComboSelected).ToString <> "" Then

                                Try

                                    newTAR_PROJECT_GEGEVENS(commando.Name) = MainForm.cleanUpData(drExcelrow(commando.ComboSelected), commando.Name, MainForm.dsKING_TARIEVEN.TAR_PROJECT_GEGEVENS.Columns(commando.Name).DataType.ToString, MainForm.dsKING_TARIEVEN.TAR_PROJECT_GEGEVENS.Columns(commando.Name).MaxLength())

                                    EmptyProject = False
                                Catch ex As System.InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", ExcelRow, ex.Message))
                                Catch ex As System.ArgumentException
                                    If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString) Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As System.InvalidCastException
            Catch ex As System.FormatException
                If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString) Then Exit Sub
            End Try

            ' Project data is added whenever it is present, under this row's tariff or the one it
            ' continues.
            If Not EmptyProject Then
                Dim maxIndex As Integer = MainForm.dsKING_TARIEVEN.TAR_PROJECT_GEGEVENS.Rows.Count - 1
                ' newTARIEF may be the last tariff added rather than this row's own, as set above.
                ' Project rows are not limited to one per tariff.
                newTAR_PROJECT_GEGEVENS.TARIEF_Id = newTARIEF.TARIEF_Id
                MainForm.dsKING_TARIEVEN.TAR_PROJECT_GEGEVENS.AddTAR_PROJECT_GEGEVENSRow(newTAR_PROJECT_GEGEVENS)
            End If

            '--- TAR_Webwinkel tab -----
            EmptyWebwinkel = True
            Try
                For Each itemcontrol As Control In MainForm.comboboxTabControl.TabPages("TAR_Webwinkel").Controls
                    If itemcontrol.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                        Dim commando As LabelDropDown.LabelDropDown = CType(itemcontrol, LabelDropDown.LabelDropDown)

                        ' The deletion flag control is left out of the field loop because it is
                        ' not a TAR_WEBWINKEL column. It is read only when the TAR_WEBWINKELS
                        ' group is created.
                        If commando.ComboSelected <> "" And commando IsNot MainForm.VERWIJDERTARWEBWINKEL Then
                            If drExcelrow(commando.ComboSelected) IsNot DBNull.Value And drExcelrow(commando.ComboSelected).ToString <> "" Then

                                Try

                                    ' Inpassen van data in King tarieven Webwinkel tabel
                                    newTAR_WEBWINKEL(commando.Name) = MainForm.cleanUpData(drExcelrow(commando.ComboSelected), commando.Name, MainForm.dsKING_TARIEVEN.TAR_WEBWINKEL.Columns(commando.Name).DataType.ToString, MainForm.dsKING_TARIEVEN.TAR_WEBWINKEL.Columns(commando.Name).MaxLength())
                                    EmptyWebwinkel = False

                                Catch ex As System.InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", ExcelRow, ex.Message))
                                Catch ex As System.ArgumentException
                                    If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString) Then Exit Sub
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As System.InvalidCastException
            Catch ex As System.FormatException
                If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString) Then Exit Sub
            End Try

            ' The group is added once per tariff, by the first Excel row with a webshop for it.
            If Not EmptyWebwinkel And newTARIEF.RowState <> DataRowState.Detached AndAlso newTARIEF.GetChildRows("TARIEF_TAR_WEBWINKELS").Length = 0 Then
                ' Link ID tussen tabel King_tarieven en King_tarieven_Webwinkel
                newTAR_WEBWINKELS.TARIEF_Id = newTARIEF.TARIEF_Id
                ' The deletion flag is read only for the Excel row that creates the group. A flag
                ' on a later row of the same tariff has no effect.
                If MainForm.VERWIJDERTARWEBWINKEL.ComboSelected <> "" Then
                    If drExcelrow(MainForm.VERWIJDERTARWEBWINKEL.ComboSelected) IsNot DBNull.Value And drExcelrow(MainForm.VERWIJDERTARWEBWINKEL.ComboSelected).ToString <> "" Then
                        Try
                            ' Only the exact text "1" marks the group for deletion. Any other
                            ' non-empty value leaves action unset.
                            If drExcelrow(MainForm.VERWIJDERTARWEBWINKEL.ComboSelected).ToString = "1" Then
                                newTAR_WEBWINKELS.action = "delete"
                            End If
                        Catch ex As System.InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERTARWEBWINKEL'", ExcelRow, ex.Message))
                        Catch ex As System.ArgumentException
                            If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString) Then Exit Sub
                        End Try
                    End If
                End If

                ' This adds at most one TAR_WEBWINKELS row per tariff, because the GetChildRows
                ' check sees the group once it exists.
                MainForm.dsKING_TARIEVEN.TAR_WEBWINKELS.AddTAR_WEBWINKELSRow(newTAR_WEBWINKELS)
            End If

            If Not EmptyWebwinkel Then
                ' Link ID tussen tabel King_tarieven en King_tarieven_Webwinkel
                'Get max ID from King_tarieven_webwinkel
                Dim maxIndex As Integer = MainForm.dsKING_TARIEVEN.TAR_WEBWINKELS.Rows.Count - 1
                If maxIndex <> -1 Then
                    ' Same rule as for the language descriptions: the entry hangs under the last
                    ' TAR_WEBWINKELS row, the group of the tariff this row belongs to.
                    newTAR_WEBWINKEL.TAR_WEBWINKELS_Id = MainForm.dsKING_TARIEVEN.TAR_WEBWINKELS.Rows(maxIndex).Item("TAR_WEBWINKELS_Id")
                End If
                ' Like the descriptions, each Excel row with webshop data adds its own
                ' TAR_WEBWINKEL row under the current group.
                MainForm.dsKING_TARIEVEN.TAR_WEBWINKEL.AddTAR_WEBWINKELRow(newTAR_WEBWINKEL)
            End If


            '--- TAR_extra taalomschrijving tab -----

            'Tabs searching
            For Each itemTab As TabPage In MainForm.comboboxTabControl.TabPages
                ' The tab pages are matched by substring. Any tab whose name contains one of these
                ' markers is treated as an extra tab, in the order the tab control lists them.
                If itemTab.Name.Contains("tarieventaalextra") Then
                    Dim EmptyTaalExtra As Boolean
                    EmptyTaalExtra = True
                    ' Each extra tab gets a fresh description row, so one Excel row can add a
                    ' description for every extra tab that has data.
                    newTAR_TAALOMSCHRIJVING = MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVING.NewTAR_TAALOMSCHRIJVINGRow

                    ' This default parent is this Excel row's own group Id. It is replaced below
                    ' whenever TAR_TAALOMSCHRIJVINGEN already has rows.
                    newTAR_TAALOMSCHRIJVING.TAR_TAALOMSCHRIJVINGEN_Id = newTAR_TAALOMSCHRIJVINGEN.TAR_TAALOMSCHRIJVINGEN_Id

                    Try
                        ' The inner Try catches any exception for a single control and moves on to
                        ' the next one. The only exception reported per control is the
                        ' InvalidCastException from the conversion.
                        For Each itemcontrol As Control In MainForm.comboboxTabControl.TabPages(itemTab.Name).Controls
                            Try
                                If itemcontrol.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim commando As LabelDropDown.LabelDropDown = CType(itemcontrol, LabelDropDown.LabelDropDown)

                                    If commando.ComboSelected <> "" Then
                                        If drExcelrow(commando.ComboSelected) IsNot DBNull.Value And drExcelrow(commando.ComboSelected).ToString <> "" Then

                                            Try
                                                ' The column name is the control name with every
                                                ' occurrence of the tab's remainder removed, where
                                                ' the remainder is the tab name minus the marker.
                                                ' For example, tab "tarieventaalextra2" leaves "2",
                                                ' and control "Omschrijving2" maps to column
                                                ' "Omschrijving". cleanUpData still receives the
                                                ' full control name.
                                                newTAR_TAALOMSCHRIJVING(commando.Name.Replace(itemTab.Name.Replace("tarieventaalextra", ""), "")) = MainForm.cleanUpData(drExcelrow(commando.ComboSelected), commando.Name, MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVING.Columns(commando.Name.Replace(itemTab.Name.Replace("tarieventaalextra", ""), "")).DataType.ToString, MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVING.Columns(commando.Name.Replace(itemTab.Name.Replace("tarieventaalextra", ""), "")).MaxLength())

                                                EmptyTaalExtra = False
                                            Catch ex As System.InvalidCastException
                                                ' Here the control name is passed to
                                                ' displayDutcherror as well, and a False reply stops
                                                ' the whole import.
                                                If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString, commando.Name) Then Exit Sub
                                            End Try

                                        End If
                                    End If
                                End If

                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As System.InvalidCastException
                    Catch ex As System.FormatException
                        If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString) Then Exit Sub
                    End Try


                    ' If the main language tab had no data, the first extra tab with data adds the
                    ' parent group, when the tariff has none yet (as on the main tab).
                    If EmptyTaal And Not EmptyTaalExtra And newTARIEF.RowState <> DataRowState.Detached AndAlso newTARIEF.GetChildRows("TARIEF_TAR_TAALOMSCHRIJVINGEN").Length = 0 Then
                        ' Link ID tussen tabel King_tarieven en kingtarievenomschrijving
                        newTAR_TAALOMSCHRIJVINGEN.TARIEF_Id = newTARIEF.TARIEF_Id
                        ' EmptyTaal is cleared so that later extra tabs on the same Excel row do
                        ' not try to add the group again.
                        MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVINGEN.AddTAR_TAALOMSCHRIJVINGENRow(newTAR_TAALOMSCHRIJVINGEN)
                        EmptyTaal = False
                    End If

                    If Not EmptyTaalExtra Then
                        Dim maxIndex As Integer = MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVINGEN.Rows.Count - 1
                        If maxIndex <> -1 Then
                            ' The same last-group rule as on the main language tab applies, so the
                            ' extra description joins the group of the tariff this row belongs to.
                            newTAR_TAALOMSCHRIJVING.TAR_TAALOMSCHRIJVINGEN_Id = MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVINGEN.Rows(maxIndex).Item("TAR_TAALOMSCHRIJVINGEN_Id")
                        End If
                        MainForm.dsKING_TARIEVEN.TAR_TAALOMSCHRIJVING.AddTAR_TAALOMSCHRIJVINGRow(newTAR_TAALOMSCHRIJVING)

                    End If
                ElseIf itemTab.Name.Contains("tarievenwebwinkelextra") Then
                    Dim EmptyWebwinkelExtra As Boolean
                    EmptyWebwinkelExtra = True
                    ' A fresh webshop row is made for each extra tab. Its default parent is this
                    ' Excel row's own TAR_WEBWINKELS Id until it is replaced below.
                    newTAR_WEBWINKEL = MainForm.dsKING_TARIEVEN.TAR_WEBWINKEL.NewTAR_WEBWINKELRow
                    newTAR_WEBWINKEL.TAR_WEBWINKELS_Id = newTAR_WEBWINKELS.TAR_WEBWINKELS_Id
                    Try
                        For Each itemcontrol As Control In MainForm.comboboxTabControl.TabPages(itemTab.Name).Controls
                            Try
                                If itemcontrol.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                                    Dim commando As LabelDropDown.LabelDropDown = CType(itemcontrol, LabelDropDown.LabelDropDown)

                                    If commando.ComboSelected <> "" Then
                                        If drExcelrow(commando.ComboSelected) IsNot DBNull.Value And drExcelrow(commando.ComboSelected).ToString <> "" Then

                                            Try
                                                ' The same name mapping applies as for the extra
                                                ' language tabs: the tab's remainder after the
                                                ' marker is stripped from the control name to find
                                                ' the TAR_WEBWINKEL column.
                                                newTAR_WEBWINKEL(commando.Name.Replace(itemTab.Name.Replace("tarievenwebwinkelextra", ""), "")) = MainForm.cleanUpData(drExcelrow(commando.ComboSelected), commando.Name, MainForm.dsKING_TARIEVEN.TAR_WEBWINKEL.Columns(commando.Name.Replace(itemTab.Name.Replace("tarievenwebwinkelextra", ""), "")).DataType.ToString, MainForm.dsKING_TARIEVEN.TAR_WEBWINKEL.Columns(commando.Name.Replace(itemTab.Name.Replace("tarievenwebwinkelextra", ""), "")).MaxLength())

                                                EmptyWebwinkelExtra = False
                                            Catch ex As System.InvalidCastException
                                                If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString, commando.Name) Then Exit Sub
                                            End Try

                                        End If
                                    End If
                                End If

                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As System.InvalidCastException
                    Catch ex As System.FormatException
                        If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString) Then Exit Sub
                    End Try

                    ' If the main webshop tab had no data, the first extra webshop tab with data
                    ' adds the parent and applies the deletion flag, when the tariff has none yet
                    ' (as on the main tab).
                    If EmptyWebwinkel And Not EmptyWebwinkelExtra And newTARIEF.RowState <> DataRowState.Detached AndAlso newTARIEF.GetChildRows("TARIEF_TAR_WEBWINKELS").Length = 0 Then
                        ' Link ID tussen tabel King_tarieven en King_tarieven_webwinkel
                        newTAR_WEBWINKELS.TARIEF_Id = newTARIEF.TARIEF_Id
                        If MainForm.VERWIJDERTARWEBWINKEL.ComboSelected <> "" Then
                            If drExcelrow(MainForm.VERWIJDERTARWEBWINKEL.ComboSelected) IsNot DBNull.Value And drExcelrow(MainForm.VERWIJDERTARWEBWINKEL.ComboSelected).ToString <> "" Then
                                Try
                                    If drExcelrow(MainForm.VERWIJDERTARWEBWINKEL.ComboSelected).ToString = "1" Then
                                        newTAR_WEBWINKELS.action = "delete"
                                    End If
                                Catch ex As System.InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: 'VERWIJDERTARWEBWINKEL'", ExcelRow, ex.Message))
                                Catch ex As System.ArgumentException
                                    If Not MainForm.displayDutcherror(ExcelRow, ex.Message.ToString) Then Exit Sub
                                End Try
                            End If
                        End If
                        ' The group gets the same one-per-tariff check and the same "1" deletion
                        ' test as on the main webshop tab.
                        MainForm.dsKING_TARIEVEN.TAR_WEBWINKELS.AddTAR_WEBWINKELSRow(newTAR_WEBWINKELS)
                        ' EmptyWebwinkel is cleared so that a later extra webshop tab does not try
                        ' to create the group a second time.
                        EmptyWebwinkel = False
                    End If

                    If Not EmptyWebwinkelExtra Then
                        ' Link ID tussen tabel King_tarieven en King_tarieven_Webwinkel
                        'Get max ID from King_tarieven_webwinkel
                        Dim maxIndex As Integer = MainForm.dsKING_TARIEVEN.TAR_WEBWINKELS.Rows.Count - 1
                        If maxIndex <> -1 Then
                            newTAR_WEBWINKEL.TAR_WEBWINKELS_Id = MainForm.dsKING_TARIEVEN.TAR_WEBWINKELS.Rows(maxIndex).Item("TAR_WEBWINKELS_Id")
                        End If
                        ' Each extra webshop tab with data adds one entry under the last
                        ' TAR_WEBWINKELS row.
                        MainForm.dsKING_TARIEVEN.TAR_WEBWINKEL.AddTAR_WEBWINKELRow(newTAR_WEBWINKEL)
                    End If

                End If
                'UPDATE PROGRESSBAR
            Next

            ' The progress bar's Maximum must be at least the number of Excel rows, because
            ' setting Value above Maximum throws. After the first row, Value is 1.
            MainForm.ProgressBar1.Value = ExcelRow
            MainForm.ProgressBar1.Refresh()

            ' The counter is advanced only after all tabs are processed, so every message for a
            ' row carries that row's number.
            ExcelRow = ExcelRow + 1
        Next

    End Sub

End Class
