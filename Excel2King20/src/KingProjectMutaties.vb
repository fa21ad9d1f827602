Imports System.Data
Imports System.Data.SqlClient
Imports VM.xPort.ExcelClient

Public Class KingProjectMutaties

  Public Shared Sub matchPROJECTMUTATIESFields()
    Dim drprojectmutaties As KING_PROJECTMUTATIES.PROJECTMUTATIESRow
    Dim drprojectmutatie As KING_PROJECTMUTATIES.PROJECTMUTATIERow
    Dim drprojectmutatiekop As KING_PROJECTMUTATIES.PROJECTMUTATIEKOPRow
    Dim drprojectmutatieregels As KING_PROJECTMUTATIES.PROJECTMUTATIEREGELSRow
    Dim drprojectmutatieregel As KING_PROJECTMUTATIES.PROJECTMUTATIEREGELRow
    Dim drprojectmutatieseriennr As KING_PROJECTMUTATIES.PMR_SERIENUMMERSRow
    Dim drprojectmutatieserie As KING_PROJECTMUTATIES.PMR_SERIENUMMERRow
    'easy parent table with just a couple of rows to add when this is called
    drprojectmutaties = MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIES.NewPROJECTMUTATIESRow
    ' One PROJECTMUTATIES row per call; every spreadsheet row hangs under it.
    MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIES.AddPROJECTMUTATIESRow(drprojectmutaties)
    Dim rowNo As Integer = 0
    ' The loop sets Value to the zero-based rowNo, which reaches the row count minus one. A Value
    ' above Maximum throws ArgumentOutOfRangeException.
    MainForm.ProgressBar1.Maximum -= 1
    ' True only while the first spreadsheet row is processed. It gates the single PROJECTMUTATIE
    ' below; the single PROJECTMUTATIEREGELS row is added by the first row that has a line.
    Dim bIsFirstRow As Boolean = True
    For Each dr As DataRow In MainForm.excelDataSet.Tables(0).Rows

      ' Later rows keep the PROJECTMUTATIE of the first row, so their kop and regels rows hang under it.
      If bIsFirstRow Then drprojectmutatie = MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIE.NewPROJECTMUTATIERow
      drprojectmutatiekop = MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEKOP.NewPROJECTMUTATIEKOPRow
      drprojectmutatieregels = MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGELS.NewPROJECTMUTATIEREGELSRow
      drprojectmutatieregel = MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGEL.NewPROJECTMUTATIEREGELRow
      drprojectmutatieseriennr = MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMERS.NewPMR_SERIENUMMERSRow
      drprojectmutatieserie = MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMER.NewPMR_SERIENUMMERRow

      ' Children are linked before any of these rows is added, so the Ids must already be filled
      ' in when NewRow creates the row (or, for the PROJECTMUTATIE after the first row, when it was added).
      drprojectmutatie.PROJECTMUTATIES_Id = drprojectmutaties.PROJECTMUTATIES_Id
      drprojectmutatiekop.PROJECTMUTATIE_Id = drprojectmutatie.PROJECTMUTATIE_Id
      drprojectmutatieregels.PROJECTMUTATIE_Id = drprojectmutatie.PROJECTMUTATIE_Id
      drprojectmutatieregel.PROJECTMUTATIEREGELS_Id = drprojectmutatieregels.PROJECTMUTATIEREGELS_Id

      'loop voor kop... 1 keer
      Dim bprojectmutatiekopIsEmpty As Boolean = True
      ' Every control on the kop tab is cast to LabelDropDown without a type check, so any other
      ' control type there stops the import.
      For Each lddropdown As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("projectmut_kop").Controls
        ' Only non-null, non-empty cells are written. A blank cell leaves the column at its
        ' default and does not make the row count as filled.
        If lddropdown.ComboSelected <> "" AndAlso (dr.Item(lddropdown.ComboSelected) IsNot DBNull.Value And Not dr.Item(lddropdown.ComboSelected).ToString = "") Then
          Try
            ' The control name is used as the column name in PROJECTMUTATIEKOP.
            drprojectmutatiekop.Item(lddropdown.Name) = MainForm.cleanUpData(dr.Item(lddropdown.ComboSelected), lddropdown.Name, MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEKOP.Columns(lddropdown.Name).DataType.ToString, MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEKOP.Columns(lddropdown.Name).MaxLength)
            bprojectmutatiekopIsEmpty = False
          Catch InvalidCastException As InvalidCastException
            ' A cast error only shows a message and moves on to the next column.
            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rowNo, InvalidCastException.Message))
          Catch ArgumentException As ArgumentException
            ' If displayDutcherror returns False, the whole import stops. Rows already added stay
            ' in the dataset.
            If Not MainForm.displayDutcherror(rowNo, ArgumentException.Message.ToString) Then Exit Sub
          End Try
        End If
      Next
      ' The PROJECTMUTATIE row is added only for the first spreadsheet row.
      If bIsFirstRow Then MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIE.AddPROJECTMUTATIERow(drprojectmutatie)
      ' The kop row is added only if at least one mapped cell had a value.
      If Not bprojectmutatiekopIsEmpty Then MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEKOP.AddPROJECTMUTATIEKOPRow(drprojectmutatiekop)
      'cycleer door mutatie tab. hier hebben we maar 1 row in PROJECTMUTATIEREGELS
      Dim bprojectmutatieIsEmpty As Boolean = True
      ' A FormatException here skips the remaining controls of this tab for this spreadsheet row.
      Try
        For Each obj As Object In MainForm.comboboxTabControl.TabPages("projectmut_mutatie").Controls
          If obj.GetType Is GetType(LabelDropDown.LabelDropDown) Then
            Dim lddropdown As LabelDropDown.LabelDropDown = obj
            'BIG ASSUMPTION KINGHAD... the name of the control is the EXACT same as the fieldname in the database.
            If lddropdown.ComboSelected <> "" AndAlso (dr.Item(lddropdown.ComboSelected) IsNot DBNull.Value And Not dr.Item(lddropdown.ComboSelected).ToString = "") Then
              Try
                drprojectmutatieregel.Item(lddropdown.Name) = MainForm.cleanUpData(dr.Item(lddropdown.ComboSelected), lddropdown.Name, MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGEL.Columns(lddropdown.Name).DataType.ToString, MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGEL.Columns(lddropdown.Name).MaxLength)
                bprojectmutatieIsEmpty = False
              Catch InvalidCastException As InvalidCastException
                MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rowNo, InvalidCastException.Message))
              Catch ArgumentException As ArgumentException
                If Not MainForm.displayDutcherror(rowNo, ArgumentException.Message.ToString) Then Exit Sub
              End Try
            End If
          End If
        Next
      Catch InvalidCastException As InvalidCastException
      Catch FormatException As FormatException
        If Not MainForm.displayDutcherror(rowNo, FormatException.Message.ToString) Then Exit Sub
      End Try
      If MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGELS.Rows.Count = 0 Then
        If Not bprojectmutatieIsEmpty Then
          drprojectmutatieregels.PROJECTMUTATIE_Id = drprojectmutatie.PROJECTMUTATIE_Id
          MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGELS.AddPROJECTMUTATIEREGELSRow(drprojectmutatieregels)
        End If
        bIsFirstRow = False 'cleared on the first row, which always gets here (do it up here cause we don't want to do it in the regels, regel part)
      End If
        'assign the latest created row from the table PROJECTMUTATIEREGELS to the 1-1 relation/table PROJECTMUTATIEREGEL:

      If Not bprojectmutatieIsEmpty Then
        ' PROJECTMUTATIEREGELS gets its single row from the first line (the block above adds it when
        ' there is none), so rowidx stays 0 and every later line attaches to that single row.
        Dim rowidx = MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGELS.Rows.Count - 1
        If Not rowidx = -1 Then
          drprojectmutatieregel.PROJECTMUTATIEREGELS_Id = MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGELS.Rows(rowidx).Item("Projectmutatieregels_id")
        End If
        MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGEL.AddPROJECTMUTATIEREGELRow(drprojectmutatieregel)
      End If

      Dim bprojectmutatieserieIsEmpty As Boolean = True
      Try
        For Each obj As Object In MainForm.comboboxTabControl.TabPages("projectmut_serie").Controls
          If obj.GetType Is GetType(LabelDropDown.LabelDropDown) Then
            Dim lddropdown As LabelDropDown.LabelDropDown = obj
            'BIG ASSUMPTION KINGHAD... the name of the control is the EXACT same as the fieldname in the database.
            If lddropdown.ComboSelected <> "" AndAlso (dr.Item(lddropdown.ComboSelected) IsNot DBNull.Value And Not dr.Item(lddropdown.ComboSelected).ToString = "") Then
              Try
                drprojectmutatieserie.Item(lddropdown.Name) = MainForm.cleanUpData(dr.Item(lddropdown.ComboSelected), lddropdown.Name, MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMER.Columns(lddropdown.Name).DataType.ToString, MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMER.Columns(lddropdown.Name).MaxLength)
                bprojectmutatieserieIsEmpty = False
              Catch InvalidCastException As InvalidCastException
                MessageBox.Show(String.Format("Fout op regel {0} voor kolom: '{1}'", rowNo, InvalidCastException.Message))
              Catch ArgumentException As ArgumentException
                If Not MainForm.displayDutcherror(rowNo, ArgumentException.Message.ToString) Then Exit Sub
              End Try
            End If
          End If
        Next
      Catch InvalidCastException As InvalidCastException
      Catch FormatException As FormatException
        If Not MainForm.displayDutcherror(rowNo, FormatException.Message.ToString) Then Exit Sub
      End Try

      If Not bprojectmutatieserieIsEmpty Then
        ' The serial header points at this row's regel, whether or not that regel was added.
        drprojectmutatieseriennr.PROJECTMUTATIEREGEL_Id = drprojectmutatieregel.PROJECTMUTATIEREGEL_Id
        MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMERS.AddPMR_SERIENUMMERSRow(drprojectmutatieseriennr)
      End If

      ' The header added just above is the last row, so the serial attaches to it.
      If Not bprojectmutatieserieIsEmpty Then
        Dim rowidx = MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMERS.Rows.Count - 1
        If Not rowidx = -1 Then
          drprojectmutatieserie.PMR_SERIENUMMERS_Id = MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMERS.Rows(rowidx).Item("PMR_SERIENUMMERS_id")
        Else
          drprojectmutatieserie.PMR_SERIENUMMERS_Id = 0
        End If
        MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMER.AddPMR_SERIENUMMERRow(drprojectmutatieserie)
      End If
      

      '=====================
      'easy cycle through all additional children
      Dim bMutatieextraAdded As Boolean = False
      ' Tabs are handled in TabPages order. A serieextra tab attaches its serials to the most
      ' recent mutatieextra line before it, so moving tabs changes which line owns which serials.
      For Each tp As TabPage In MainForm.comboboxTabControl.TabPages
        If tp.Name.Contains("projectmut_mutatieextra") Then
          Dim bmutatieextraIsEmpty As Boolean = True
          ' A serieextra tab belongs to this line from here on, so an earlier added line no longer counts.
          bMutatieextraAdded = False

          drprojectmutatieregel = MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGEL.NewPROJECTMUTATIEREGELRow
          ' This is a provisional link. It is replaced below by the last PROJECTMUTATIEREGELS row
          ' once the line turns out to have data.
          drprojectmutatieregel.PROJECTMUTATIEREGELS_Id = drprojectmutatieregels.PROJECTMUTATIEREGELS_Id
          Try
            For Each ldropDown As Control In MainForm.comboboxTabControl.TabPages(tp.Name).Controls
              ' Every other error per control is shown as well, with the control's name.
              Try
                If ldropDown.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                  Dim ldroplabel As LabelDropDown.LabelDropDown = ldropDown
                  If ldroplabel.ComboSelected <> "" AndAlso (dr.Item(ldroplabel.ComboSelected) IsNot DBNull.Value And Not dr.Item(ldroplabel.ComboSelected).ToString = "") Then
                    Try
                      ' The column name is the control name with the tab's suffix removed. For
                      ' example, tab "projectmut_mutatieextra2" gives suffix "2", so control
                      ' "Aantal2" maps to "Aantal". Replace strips every occurrence of the suffix,
                      ' so a column name that itself contains the suffix text is altered. A tab
                      ' named exactly "projectmut_mutatieextra" has an empty suffix, and
                      ' String.Replace throws on an empty search string; the catch below shows
                      ' that for each mapped control, so such a tab fills nothing.
                      drprojectmutatieregel.Item(ldroplabel.Name.Replace(tp.Name.Replace("projectmut_mutatieextra", ""), "")) = MainForm.cleanUpData(dr.Item(ldroplabel.ComboSelected), ldroplabel.Name, _
                      MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGEL.Columns(ldroplabel.Name.Replace(tp.Name.Replace("projectmut_mutatieextra", ""), "")).DataType.ToString, MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGEL.Columns(ldroplabel.Name.Replace(tp.Name.Replace("projectmut_mutatieextra", ""), "")).MaxLength)
                      bmutatieextraIsEmpty = False

                    Catch InvalidCastException As InvalidCastException
                      If Not MainForm.displayDutcherror(rowNo, InvalidCastException.Message.ToString, ldroplabel.Name) Then Exit Sub
                    End Try
                  End If
                End If
              Catch ex As Exception
                If Not MainForm.displayDutcherror(rowNo, ex.Message.ToString, ldropDown.Name) Then Exit Sub
              End Try
            Next
          Catch InvalidCastException As InvalidCastException
          Catch FormatException As FormatException
            If Not MainForm.displayDutcherror(rowNo, FormatException.Message.ToString) Then Exit Sub
          End Try

          ' When the main mutation tab was empty for this row, the extra line still needs a regels
          ' row to hang under, added only while there is none yet.
          If bprojectmutatieIsEmpty And bmutatieextraIsEmpty = False And MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGELS.Rows.Count = 0 Then
            drprojectmutatieregels.PROJECTMUTATIE_Id = drprojectmutatie.PROJECTMUTATIE_Id
            MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGELS.AddPROJECTMUTATIEREGELSRow(drprojectmutatieregels)
            bprojectmutatieIsEmpty = False
          End If

          If Not bmutatieextraIsEmpty Then
            Dim rowidx = MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGELS.Rows.Count - 1
            If Not rowidx = -1 Then
              drprojectmutatieregel.PROJECTMUTATIEREGELS_Id = MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGELS.Rows(rowidx).Item("PROJECTMUTATIEREGELS_Id")
            End If
            MainForm.dsKING_PROJECTMUTATIES.PROJECTMUTATIEREGEL.AddPROJECTMUTATIEREGELRow(drprojectmutatieregel)
            bMutatieextraAdded = True
          End If


        ElseIf tp.Name.Contains("projectmut_serieextra") Then

          ' drprojectmutatieregel is now the extra line added by the preceding mutatieextra tab.
          If bMutatieextraAdded Then
            drprojectmutatieseriennr = MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMERS.NewPMR_SERIENUMMERSRow
            drprojectmutatieseriennr.PROJECTMUTATIEREGEL_Id = drprojectmutatieregel.PROJECTMUTATIEREGEL_Id
            MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMERS.AddPMR_SERIENUMMERSRow(drprojectmutatieseriennr)
            bMutatieextraAdded = False
            ' The header is added now, so the check below must not add it a second time.
            bprojectmutatieserieIsEmpty = False
          End If


          Dim bserieextraIsEmpty As Boolean = True
          drprojectmutatieserie = MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMER.NewPMR_SERIENUMMERRow
          ' This is a provisional link, replaced below by the last PMR_SERIENUMMERS row if the
          ' serial has data.
          drprojectmutatieserie.PMR_SERIENUMMERS_Id = drprojectmutatieseriennr.PMR_SERIENUMMERS_Id
          Try
            For Each ldropDown As Control In MainForm.comboboxTabControl.TabPages(tp.Name).Controls
              Try
                If ldropDown.GetType Is GetType(LabelDropDown.LabelDropDown) Then
                  Dim ldroplabel As LabelDropDown.LabelDropDown = ldropDown
                  If ldroplabel.ComboSelected <> "" AndAlso (dr.Item(ldroplabel.ComboSelected) IsNot DBNull.Value And Not dr.Item(ldroplabel.ComboSelected).ToString = "") Then
                    Try
                      drprojectmutatieserie.Item(ldroplabel.Name.Replace(tp.Name.Replace("projectmut_serieextra", ""), "")) = MainForm.cleanUpData(dr.Item(ldroplabel.ComboSelected), ldroplabel.Name, _
                      MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMER.Columns(ldroplabel.Name.Replace(tp.Name.Replace("projectmut_serieextra", ""), "")).DataType.ToString, MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMER.Columns(ldroplabel.Name.Replace(tp.Name.Replace("projectmut_serieextra", ""), "")).MaxLength)
                      bserieextraIsEmpty = False

                    Catch InvalidCastException As InvalidCastException
                      If Not MainForm.displayDutcherror(rowNo, InvalidCastException.Message.ToString, ldroplabel.Name) Then Exit Sub
                    End Try
                  End If
                End If
              Catch ex As Exception
                If Not MainForm.displayDutcherror(rowNo, ex.Message.ToString, ldropDown.Name) Then Exit Sub
              End Try
            Next
          Catch InvalidCastException As InvalidCastException
          Catch FormatException As FormatException
            If Not MainForm.displayDutcherror(rowNo, FormatException.Message.ToString) Then Exit Sub
          End Try

          If bprojectmutatieserieIsEmpty And bserieextraIsEmpty = False Then
            drprojectmutatieseriennr.PROJECTMUTATIEREGEL_Id = drprojectmutatieregel.PROJECTMUTATIEREGEL_Id
            MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMERS.AddPMR_SERIENUMMERSRow(drprojectmutatieseriennr)
            bprojectmutatieserieIsEmpty = False
          End If

          If Not bserieextraIsEmpty Then
            Dim rowidx = MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMERS.Rows.Count - 1
            If Not rowidx = -1 Then
              drprojectmutatieserie.PMR_SERIENUMMERS_Id = MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMERS.Rows(rowidx).Item("PMR_SERIENUMMERS_Id")
            End If
            MainForm.dsKING_PROJECTMUTATIES.PMR_SERIENUMMER.AddPMR_SERIENUMMERRow(drprojectmutatieserie)
          End If

        End If
      Next

      '==========================
      MainForm.ProgressBar1.Value = rowNo
      MainForm.ProgressBar1.Refresh()
      rowNo += 1
    Next
  End Sub

End Class
