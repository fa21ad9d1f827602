''' <summary>
''' Converts each row of the first table in MainForm.excelDataSet into linked rows of
''' MainForm.dsKING_JOURNAAL. One BOEKINGSGANGEN row serves the whole run. Each sheet row can then
''' add BOEKINGSGANG, JOURNAALPOSTEN, JOURNAALPOST, JOURNAALREGELS, JOURNAALREGEL and HULPREKENING
''' rows, chained through their _Id columns. The LabelDropDown controls on the tab pages of
''' MainForm.comboboxTabControl decide which sheet column fills which field: ComboSelected names the
''' sheet column, the control Name names the target column, and MainForm.cleanUpData converts the
''' value. A level's row is added only when at least one of its fields was filled, and a row without
''' its own parent data joins the last parent row already in the table, so one container can collect
''' children from several sheet rows. Tab pages with the extra markers in their names add further
''' entries, lines and sub-accounts for the same sheet row, and addJournaalpostenRow opens a
''' JOURNAALPOSTEN container when none exists yet.
''' </summary>
Public Class KingJournaal
    ''' <summary>
    ''' Visits every sheet row once and has no return value; its result is the filled dataset and
    ''' the progress bar. It returns early as soon as displayDutcherror answers False, and rows
    ''' already added stay in the dataset.
    ''' </summary>
    Public Shared Sub matchJOURNAALFields()

        'Universele Boekingsgang
        Dim ubrw As KING_JOURNAAL.BOEKINGSGANGENRow = MainForm.dsKING_JOURNAAL.BOEKINGSGANGEN.NewBOEKINGSGANGENRow()
        ' The universal row is added before the loop, so every BOEKINGSGANG row from this run
        ' carries the same BOEKINGSGANGEN_Id.
        MainForm.dsKING_JOURNAAL.BOEKINGSGANGEN.AddBOEKINGSGANGENRow(ubrw)
        ' Gives a row number starting at 1, used in every error message and as the progress bar
        ' value.
        Dim rowindex As Integer = 1

        For Each rowExcel As DataRow In MainForm.excelDataSet.Tables(0).Rows

            ' Six rows are created detached for each sheet row. Each one is put in its table only
            ' when its fields, or a later level, show that it is needed; the rest are left unused
            ' when the iteration ends.
            Dim brw As KING_JOURNAAL.BOEKINGSGANGRow = MainForm.dsKING_JOURNAAL.BOEKINGSGANG.NewBOEKINGSGANGRow()


            Dim jprw As KING_JOURNAAL.JOURNAALPOSTENRow = MainForm.dsKING_JOURNAAL.JOURNAALPOSTEN.NewJOURNAALPOSTENRow()
            Dim jrrw As KING_JOURNAAL.JOURNAALPOSTRow = MainForm.dsKING_JOURNAAL.JOURNAALPOST.NewJOURNAALPOSTRow()
            Dim jrlrw As KING_JOURNAAL.JOURNAALREGELSRow = MainForm.dsKING_JOURNAAL.JOURNAALREGELS.NewJOURNAALREGELSRow()
            Dim jrrrw As KING_JOURNAAL.JOURNAALREGELRow = MainForm.dsKING_JOURNAAL.JOURNAALREGEL.NewJOURNAALREGELRow()
            Dim hrrw As KING_JOURNAAL.HULPREKENINGRow = MainForm.dsKING_JOURNAAL.HULPREKENING.NewHULPREKENINGRow()

            'Universele Boekingsgang koppeling
            brw.BOEKINGSGANGEN_Id = ubrw.BOEKINGSGANGEN_Id

            'Boekingsgang koppeling
            jprw.BOEKINGSGANG_Id = brw.BOEKINGSGANG_Id
            'Boekingspost koppeling
            jrrw.JOURNAALPOSTEN_Id = jprw.JOURNAALPOSTEN_Id
            'Boekingsregel koppeling
            jrlrw.JOURNAALPOST_Id = jrrw.JOURNAALPOST_Id
            ' The id chain is copied up front, and later steps may replace a child's parent id
            ' with that of the last row already in the parent table.
            jrrrw.JOURNAALREGELS_Id = jrlrw.JOURNAALREGELS_Id
            hrrw.JOURNAALREGEL_Id = jrrrw.JOURNAALREGEL_Id
            'Boekingsgang Data
            Dim boekingsgangLeeg As Boolean = True
            ' Every control on this tab is taken as a LabelDropDown. This loop has no outer
            ' handler, unlike the Journaalpost and Journaalregel tabs, so exceptions other than
            ' InvalidCastException and ArgumentException pass to the caller.
            For Each comboBox As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("JP_Boekingsgang").Controls

                ' An empty ComboSelected means the field has no sheet column mapped and is
                ' skipped.
                If comboBox.ComboSelected <> "" Then
                    ' A cell that is DBNull or has empty text counts as absent and leaves the
                    ' empty flag set.
                    If rowExcel.Item(comboBox.ComboSelected) IsNot DBNull.Value And rowExcel.Item(comboBox.ComboSelected).ToString <> "" Then
                        Try
                            ' cleanUpData receives the raw cell, the target column name, the full
                            ' name of the column's type (such as System.String) and the column
                            ' MaxLength. For non-string columns ADO.NET reports MaxLength as -1.
                            brw.Item(comboBox.Name) = MainForm.cleanUpData(rowExcel.Item(comboBox.ComboSelected), comboBox.Name, MainForm.dsKING_JOURNAAL.BOEKINGSGANG.Columns(comboBox.Name).DataType.ToString, MainForm.dsKING_JOURNAAL.BOEKINGSGANG.Columns(comboBox.Name).MaxLength)
                            ' A field that failed to convert does not clear boekingsgangLeeg.
                            boekingsgangLeeg = False
                        Catch ex As System.InvalidCastException
                            ' An InvalidCastException only shows a message, and the loop goes on
                            ' with the next field of the same row.
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", rowindex, ex.Message))
                        Catch ex As ArgumentException
                            ' An ArgumentException goes to displayDutcherror. A False answer stops
                            ' the whole import at once.
                            If MainForm.displayDutcherror(rowindex, ex.Message.ToString) = False Then
                                Return
                            End If
                        End Try
                    End If
                End If
            Next

            ' When no field was filled, brw stays detached. addJournaalpostenRow tests this
            ' through RowState.
            If boekingsgangLeeg = False Then
                MainForm.dsKING_JOURNAAL.BOEKINGSGANG.AddBOEKINGSGANGRow(brw)
            End If

            'Boekingspost
            Dim journaalpostLeeg As Boolean = True
            ' A FormatException from a field ends the loop over this tab for this sheet row.
            ' Fields assigned before it still clear journaalpostLeeg.
            Try

                ' The exact type test skips every control on the tab that is not a LabelDropDown,
                ' including subclasses of LabelDropDown.
                For Each comboBox As Control In MainForm.comboboxTabControl.TabPages("JP_Journaalpost").Controls
                    If comboBox.GetType = GetType(LabelDropDown.LabelDropDown) Then
                        Dim comboBox1 As LabelDropDown.LabelDropDown = comboBox
                        If comboBox1.ComboSelected <> "" Then
                            If rowExcel.Item(comboBox1.ComboSelected) IsNot DBNull.Value And rowExcel.Item(comboBox1.ComboSelected).ToString <> "" Then
                                Try
                                    ' Mapped values go into jrrw, the JOURNAALPOST row. The
                                    ' JOURNAALPOSTEN row jprw never receives mapped fields and
                                    ' serves only as a container.
                                    jrrw.Item(comboBox1.Name) = MainForm.cleanUpData(rowExcel.Item(comboBox1.ComboSelected), comboBox1.Name, MainForm.dsKING_JOURNAAL.JOURNAALPOST.Columns(comboBox1.Name).DataType.ToString, MainForm.dsKING_JOURNAAL.JOURNAALPOST.Columns(comboBox1.Name).MaxLength)
                                    journaalpostLeeg = False
                                Catch ex As System.InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", rowindex, ex.Message))
                                Catch ex As System.ArgumentException
                                    If MainForm.displayDutcherror(rowindex, ex.Message.ToString) = False Then
                                        Return
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As System.InvalidCastException
            Catch ex As System.FormatException
                ' A False answer ends the import. True moves on to the Journaalregel level for
                ' this sheet row.
                If MainForm.displayDutcherror(rowindex, ex.Message.ToString) = False Then
                    Return
                End If
            End Try

            ' A new JOURNAALPOSTEN container opens only when the sheet row has both Boekingsgang
            ' and Journaalpost data. For example, row 1 with both kinds of data gives container A.
            ' Row 2 with only Journaalpost data adds no container, and its entry joins A through
            ' the last-row lookup below.
            If boekingsgangLeeg = False And journaalpostLeeg = False Then
                ' brw is already in its table at this point, because a cleared boekingsgangLeeg
                ' means it was added above.
                jprw.BOEKINGSGANG_Id = brw.BOEKINGSGANG_Id
                MainForm.dsKING_JOURNAAL.JOURNAALPOSTEN.AddJOURNAALPOSTENRow(jprw)
            End If
            If journaalpostLeeg = False Then
                Dim lastId As Integer = MainForm.dsKING_JOURNAAL.JOURNAALPOSTEN.Rows.Count - 1
                If lastId <> -1 Then
                    ' Links to the last JOURNAALPOSTEN row in the table. That is jprw if it was
                    ' just added; otherwise the entry joins the container of an earlier sheet row.
                    ' With an empty table jprw is added as the first container.
                    jrrw.JOURNAALPOSTEN_Id = MainForm.dsKING_JOURNAAL.JOURNAALPOSTEN.Rows(lastId)("JOURNAALPOSTEN_Id")
                Else
                    ' Reached only while JOURNAALPOSTEN is still empty. The entry keeps the
                    ' JOURNAALPOSTEN_Id it copied from jprw when the rows were created, and jprw
                    ' becomes that first container.
                    addJournaalpostenRow(jprw, brw)
                End If
                MainForm.dsKING_JOURNAAL.JOURNAALPOST.AddJOURNAALPOSTRow(jrrw)
            End If


            'Boekingsregel
            Dim journaalregelLeeg As Boolean = True
            Try

                For Each comboBox As Control In MainForm.comboboxTabControl.TabPages("JP_Journaalregel").Controls
                    If comboBox.GetType = GetType(LabelDropDown.LabelDropDown) Then
                        Dim comboBox1 As LabelDropDown.LabelDropDown = comboBox
                        If comboBox1.ComboSelected <> "" Then
                            If rowExcel.Item(comboBox1.ComboSelected) IsNot DBNull.Value And rowExcel.Item(comboBox1.ComboSelected).ToString <> "" Then
                                Try
                                    jrrrw.Item(comboBox1.Name) = MainForm.cleanUpData(rowExcel.Item(comboBox1.ComboSelected), comboBox1.Name, MainForm.dsKING_JOURNAAL.JOURNAALREGEL.Columns(comboBox1.Name).DataType.ToString, MainForm.dsKING_JOURNAAL.JOURNAALREGEL.Columns(comboBox1.Name).MaxLength)
                                    journaalregelLeeg = False
                                Catch ex As System.InvalidCastException
                                    MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", rowindex, ex.Message))
                                Catch ex As System.ArgumentException
                                    If MainForm.displayDutcherror(rowindex, ex.Message.ToString) = False Then
                                        Return
                                    End If
                                End Try
                            End If
                        End If
                    End If
                Next
            Catch ex As System.InvalidCastException
            Catch ex As System.FormatException
                If MainForm.displayDutcherror(rowindex, ex.Message.ToString) = False Then
                    Return
                End If
            End Try

            ' Applies the same rule one level down. A JOURNAALREGELS container opens only when the
            ' row has both entry and line data, and lines without entry data join the last
            ' JOURNAALREGELS row.
            If journaalpostLeeg = False And journaalregelLeeg = False Then
                jrlrw.JOURNAALPOST_Id = jrrw.JOURNAALPOST_Id
                MainForm.dsKING_JOURNAAL.JOURNAALREGELS.AddJOURNAALREGELSRow(jrlrw)
            End If
            If journaalregelLeeg = False Then
                Dim lastId As Integer = MainForm.dsKING_JOURNAAL.JOURNAALREGELS.Rows.Count - 1
                ' With an empty JOURNAALREGELS table, the line keeps the id it copied from jrlrw
                ' when the rows were created.
                If lastId <> -1 Then
                    jrrrw.JOURNAALREGELS_Id = MainForm.dsKING_JOURNAAL.JOURNAALREGELS.Rows(lastId)("JOURNAALREGELS_Id")
                End If
                MainForm.dsKING_JOURNAAL.JOURNAALREGEL.AddJOURNAALREGELRow(jrrrw)
            End If


            'Hulprekening
            Dim hulprekeningLeeg As Boolean = True
            ' Every control on this tab is taken as a LabelDropDown. Only InvalidCastException and
            ' ArgumentException are handled here.
            For Each comboBox As LabelDropDown.LabelDropDown In MainForm.comboboxTabControl.TabPages("JP_Hulprekening").Controls

                If comboBox.ComboSelected <> "" Then
                    If rowExcel.Item(comboBox.ComboSelected) IsNot DBNull.Value And rowExcel.Item(comboBox.ComboSelected).ToString <> "" Then
                        Try
                            hrrw.Item(comboBox.Name) = MainForm.cleanUpData(rowExcel.Item(comboBox.ComboSelected), comboBox.Name, MainForm.dsKING_JOURNAAL.HULPREKENING.Columns(comboBox.Name).DataType.ToString, MainForm.dsKING_JOURNAAL.HULPREKENING.Columns(comboBox.Name).MaxLength)
                            hulprekeningLeeg = False
                        Catch ex As System.InvalidCastException
                            MessageBox.Show(String.Format("Fout op regel {0} voor kolom: {1}", rowindex, ex.Message))
                        Catch ex As ArgumentException
                            If MainForm.displayDutcherror(rowindex, ex.Message.ToString) = False Then
                                Return
                            End If
                        End Try
                    End If
                End If
            Next

            ' A sub-account always hangs under the last JOURNAALREGEL row in the table, whether
            ' that row came from this sheet row or an earlier one.
            If hulprekeningLeeg = False Then
                Dim lastId As Integer = MainForm.dsKING_JOURNAAL.JOURNAALREGEL.Rows.Count - 1
                If lastId <> -1 Then
                    hrrw.JOURNAALREGEL_Id = MainForm.dsKING_JOURNAAL.JOURNAALREGEL.Rows(lastId)("JOURNAALREGEL_Id")
                End If
                MainForm.dsKING_JOURNAAL.HULPREKENING.AddHULPREKENINGRow(hrrw)
            End If

            'Handle extra elements of JP, JR, JPL and The_Hulprekening
            Dim extraPostZonderRegels As Boolean = False
            ' Both flags carry state across tab pages within one sheet row. They are set when an
            ' extra entry or extra line is added, and cleared once a container or sub-account
            ' follows it. This relies on the extra tabs appearing in the order post, regel,
            ' hulprekening within TabPages.
            Dim extraRegelZonderHulprekening As Boolean = False
            ' Tab pages are visited in the control's own order. The main JP_ tabs contain none of
            ' the markers and add nothing here.
            For Each xtraTabPage As TabPage In MainForm.comboboxTabControl.TabPages

                'Handle Journaal Entry extra Element
                If xtraTabPage.Name.Contains("journaal_postextra") Then
                    Dim extraPostLeeg As Boolean = True
                    ' Reassigning jrrw makes a following regel-extra tab link its new container to
                    ' this extra entry.
                    jrrw = MainForm.dsKING_JOURNAAL.JOURNAALPOST.NewJOURNAALPOSTRow()
                    jrrw.JOURNAALPOSTEN_Id = jprw.JOURNAALPOSTEN_Id
                    Try

                        ' On an extra tab, each control name is the target column name followed by
                        ' the tab's suffix. For example, tab journaal_postextra2 gives the suffix
                        ' 2, so control Veld2 maps to column Veld.
                        For Each comboBox As Control In MainForm.comboboxTabControl.TabPages(xtraTabPage.Name).Controls
                            ' Any exception from one control other than InvalidCastException is
                            ' swallowed here, so that control is skipped and the next one is
                            ' tried.
                            Try
                                If comboBox.GetType = GetType(LabelDropDown.LabelDropDown) Then
                                    Dim comboBox1 As LabelDropDown.LabelDropDown = comboBox
                                    If comboBox1.ComboSelected <> "" Then
                                        If rowExcel.Item(comboBox1.ComboSelected) IsNot DBNull.Value And rowExcel.Item(comboBox1.ComboSelected).ToString <> "" Then
                                            Try
                                                jrrw.Item(comboBox1.Name.Replace(xtraTabPage.Name.Replace("journaal_postextra", ""), "")) = MainForm.cleanUpData(rowExcel.Item(comboBox1.ComboSelected), comboBox1.Name, MainForm.dsKING_JOURNAAL.JOURNAALPOST.Columns(comboBox1.Name.Replace(xtraTabPage.Name.Replace("journaal_postextra", ""), "")).DataType.ToString, MainForm.dsKING_JOURNAAL.JOURNAALPOST.Columns(comboBox1.Name.Replace(xtraTabPage.Name.Replace("journaal_postextra", ""), "")).MaxLength)
                                                extraPostLeeg = False
                                            Catch ex As System.InvalidCastException
                                                ' The control name is passed as well, so the message
                                                ' can name the field that failed.
                                                If MainForm.displayDutcherror(rowindex, ex.Message.ToString, comboBox1.Name) = False Then
                                                    Return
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
                        If MainForm.displayDutcherror(rowindex, ex.Message.ToString) = False Then
                            Return
                        End If
                    End Try
                    'Check of de Extra Data probleemloos kan toegevoegd worden dan Voeg nu pas de extra rijen toe.
                    ' As on the Journaalpost tab, a row without Boekingsgang data joins the last container.
                    If journaalpostLeeg = True And extraPostLeeg = False And (boekingsgangLeeg = False Or MainForm.dsKING_JOURNAAL.JOURNAALPOSTEN.Rows.Count = 0) Then
                        ' A new container opens when the main entry was empty, this extra entry
                        ' was filled, and the row either had Boekingsgang data or no container
                        ' exists. Clearing journaalpostLeeg stops a second post-extra tab in the
                        ' same row from opening another one.
                        addJournaalpostenRow(jprw, brw)
                        journaalpostLeeg = False
                    End If
                    If extraPostLeeg = False Then
                        Dim lastId As Integer = MainForm.dsKING_JOURNAAL.JOURNAALPOSTEN.Rows.Count - 1
                        If lastId <> -1 Then
                            jrrw.JOURNAALPOSTEN_Id = MainForm.dsKING_JOURNAAL.JOURNAALPOSTEN.Rows(lastId)("JOURNAALPOSTEN_Id")
                        End If
                        MainForm.dsKING_JOURNAAL.JOURNAALPOST.AddJOURNAALPOSTRow(jrrw)
                        ' Records that this extra entry has no JOURNAALREGELS container yet.
                        extraPostZonderRegels = True
                    End If


                ElseIf xtraTabPage.Name.Contains("journaal_regelextra") Then


                    ' The container is added whenever a regel-extra tab follows an added extra
                    ' entry, even if that tab's fields all turn out empty.
                    If extraPostZonderRegels = True Then
                        jrlrw = MainForm.dsKING_JOURNAAL.JOURNAALREGELS.NewJOURNAALREGELSRow
                        jrlrw.JOURNAALPOST_Id = jrrw.JOURNAALPOST_Id

                        MainForm.dsKING_JOURNAAL.JOURNAALREGELS.AddJOURNAALREGELSRow(jrlrw)
                        extraPostZonderRegels = False
                    End If

                    Dim extraRegelLeeg As Boolean = True
                    jrrrw = MainForm.dsKING_JOURNAAL.JOURNAALREGEL.NewJOURNAALREGELRow()
                    ' This id is only a starting value. Below it is replaced by the last
                    ' JOURNAALREGELS row whenever that table has rows.
                    jrrrw.JOURNAALREGELS_Id = jrlrw.JOURNAALREGELS_Id
                    Try
                        For Each comboBox As Control In MainForm.comboboxTabControl.TabPages(xtraTabPage.Name).Controls
                            Try
                                If comboBox.GetType = GetType(LabelDropDown.LabelDropDown) Then
                                    Dim comboBox1 As LabelDropDown.LabelDropDown = comboBox
                                    If comboBox1.ComboSelected <> "" Then
                                        If rowExcel.Item(comboBox1.ComboSelected) IsNot DBNull.Value And rowExcel.Item(comboBox1.ComboSelected).ToString <> "" Then
                                            Try
                                                ' Strips the tab suffix in the same way, using the
                                                ' journaal_regelextra marker.
                                                jrrrw.Item(comboBox1.Name.Replace(xtraTabPage.Name.Replace("journaal_regelextra", ""), "")) = MainForm.cleanUpData(rowExcel.Item(comboBox1.ComboSelected), comboBox1.Name, MainForm.dsKING_JOURNAAL.JOURNAALREGEL.Columns(comboBox1.Name.Replace(xtraTabPage.Name.Replace("journaal_regelextra", ""), "")).DataType.ToString, MainForm.dsKING_JOURNAAL.JOURNAALREGEL.Columns(comboBox1.Name.Replace(xtraTabPage.Name.Replace("journaal_regelextra", ""), "")).MaxLength)
                                                extraRegelLeeg = False
                                            Catch ex As System.InvalidCastException
                                                If MainForm.displayDutcherror(rowindex, ex.Message.ToString, comboBox1.Name) = False Then
                                                    Return
                                                End If
                                            End Try
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As System.InvalidCastException
                    Catch ex As System.FormatException
                        If MainForm.displayDutcherror(rowindex, ex.Message.ToString) = False Then
                            Return
                        End If
                    End Try
                    'Check of de Extra Data probleemloos kan toegevoegd worden dan Voeg nu pas de extra rijen toe.

                    If extraRegelLeeg = False Then
                        ' A container made just above for an extra entry is the newest row here,
                        ' so the extra line links to it.
                        Dim lastId As Integer = MainForm.dsKING_JOURNAAL.JOURNAALREGELS.Rows.Count - 1
                        If lastId <> -1 Then
                            jrrrw.JOURNAALREGELS_Id = MainForm.dsKING_JOURNAAL.JOURNAALREGELS.Rows(lastId)("JOURNAALREGELS_Id")
                        Else
                            ' With no JOURNAALREGELS rows at all, a container is opened under the last entry.
                            Dim lastJpId As Integer = MainForm.dsKING_JOURNAAL.JOURNAALPOST.Rows.Count - 1
                            If lastJpId <> -1 Then
                                jrlrw.JOURNAALPOST_Id = MainForm.dsKING_JOURNAAL.JOURNAALPOST.Rows(lastJpId)("JOURNAALPOST_Id")
                            End If
                            ' At this point jrlrw is always the row created at the start of the
                            ' iteration, because any container added earlier would have made the
                            ' table non-empty.
                            MainForm.dsKING_JOURNAAL.JOURNAALREGELS.AddJOURNAALREGELSRow(jrlrw)
                            jrrrw.JOURNAALREGELS_Id = jrlrw.JOURNAALREGELS_Id
                        End If
                        MainForm.dsKING_JOURNAAL.JOURNAALREGEL.AddJOURNAALREGELRow(jrrrw)
                        ' Allows the next hulprekening-extra tab to attach a sub-account to this
                        ' line.
                        extraRegelZonderHulprekening = True
                    End If


                    'Handle The_Hulprekening extra Element
                ElseIf xtraTabPage.Name.Contains("journaal_hulprekeningextra") Then
                    ' If the Extra RegelJournal Tab was not added to the dataset it will nog be added and will have no Hulprekening
                    If extraRegelZonderHulprekening Then
                        ' A sub-account is built only for an extra line added earlier in this same
                        ' sheet row that has none yet.
                        Dim extraHulprekeningLeeg As Boolean = True
                        hrrw = MainForm.dsKING_JOURNAAL.HULPREKENING.NewHULPREKENINGRow()
                        ' Links directly to jrrrw, the extra line just added, rather than looking
                        ' up the last JOURNAALREGEL row.
                        hrrw.JOURNAALREGEL_Id = jrrrw.JOURNAALREGEL_Id
                        Try
                            For Each comboBox As Control In MainForm.comboboxTabControl.TabPages(xtraTabPage.Name).Controls
                                Try
                                    If comboBox.GetType = GetType(LabelDropDown.LabelDropDown) Then
                                        Dim comboBox1 As LabelDropDown.LabelDropDown = comboBox
                                        If comboBox1.ComboSelected <> "" Then
                                            If rowExcel.Item(comboBox1.ComboSelected) IsNot DBNull.Value And rowExcel.Item(comboBox1.ComboSelected).ToString <> "" Then
                                                Try
                                                    hrrw.Item(comboBox1.Name.Replace(xtraTabPage.Name.Replace("journaal_hulprekeningextra", ""), "")) = MainForm.cleanUpData(rowExcel.Item(comboBox1.ComboSelected), comboBox1.Name, MainForm.dsKING_JOURNAAL.HULPREKENING.Columns(comboBox1.Name.Replace(xtraTabPage.Name.Replace("journaal_hulprekeningextra", ""), "")).DataType.ToString, MainForm.dsKING_JOURNAAL.HULPREKENING.Columns(comboBox1.Name.Replace(xtraTabPage.Name.Replace("journaal_hulprekeningextra", ""), "")).MaxLength)
                                                    extraHulprekeningLeeg = False
                                                Catch ex As System.InvalidCastException
                                                    If MainForm.displayDutcherror(rowindex, ex.Message.ToString, comboBox1.Name) = False Then
                                                        Return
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
                            If MainForm.displayDutcherror(rowindex, ex.Message.ToString) = False Then
                                Return
                            End If
                        End Try

                        'Check of de Extra Data probleemloos kan toegevoegd worden dan Voeg nu pas de extra rij toe.
                        If extraHulprekeningLeeg = False Then
                            ' After this add the flag clears, so a further hulprekening-extra tab
                            ' is skipped until another extra line is added.
                            MainForm.dsKING_JOURNAAL.HULPREKENING.AddHULPREKENINGRow(hrrw)
                            extraRegelZonderHulprekening = False
                        End If
                    End If
                End If
            Next

            ' rowindex must not exceed the bar's Maximum, or setting Value throws
            ' ArgumentOutOfRangeException. Refresh forces a repaint because the loop never lets
            ' the message loop paint.
            MainForm.ProgressBar1.Value = rowindex
            MainForm.ProgressBar1.Refresh()
            rowindex += 1
        Next

    End Sub

    ''' <summary>
    ''' Callers pass a detached jprw together with the sheet row's brw. jprw is always added to
    ''' JOURNAALPOSTEN at the end.
    ''' </summary>
    Private Shared Sub addJournaalpostenRow(ByVal jprw As KING_JOURNAAL.JOURNAALPOSTENRow, ByVal brw As KING_JOURNAAL.BOEKINGSGANGRow)
        ' Links the container to brw when brw is in its table, otherwise to the last
        ' BOEKINGSGANG row, adding brw when that table is still empty.
        If brw.RowState = DataRowState.Detached Then
            Dim lastId As Integer = MainForm.dsKING_JOURNAAL.BOEKINGSGANG.Rows.Count - 1
            If lastId <> -1 Then
                ' For example, sheet row 1 fills only Boekingsgang fields and opens no container.
                ' Sheet row 2 fills only Journaalpost fields, so its new container hangs under row
                ' 1's BOEKINGSGANG row.
                jprw.BOEKINGSGANG_Id = MainForm.dsKING_JOURNAAL.BOEKINGSGANG.Rows(lastId)("BOEKINGSGANG_Id")
            Else
                ' Here brw is added even though none of its fields were filled, so that the
                ' container has a parent.
                MainForm.dsKING_JOURNAAL.BOEKINGSGANG.AddBOEKINGSGANGRow(brw)
                jprw.BOEKINGSGANG_Id = brw.BOEKINGSGANG_Id
            End If
        Else
            jprw.BOEKINGSGANG_Id = brw.BOEKINGSGANG_Id
        End If
        MainForm.dsKING_JOURNAAL.JOURNAALPOSTEN.AddJOURNAALPOSTENRow(jprw)
    End Sub


End Class
