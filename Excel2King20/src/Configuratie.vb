''' <summary>
''' A settings dialog that copies stored user settings into its controls on load and writes them
''' back on save. The job number and job file settings are keyed by the file type currently selected
''' on the main form, so their fields are only editable when a setting with that key exists. Saving
''' normalizes the export folder, copies it into two shared fields on MainForm, then validates the
''' license and runs MainForm's demo or expiry check. A separate button validates the license
''' without closing the dialog.
''' </summary>
Public Class Configuratie
    ''' <summary>
    ''' Shared, so one folder dialog instance and its last selected path is reused every time this
    ''' form opens.
    ''' </summary>
    Public Shared setDefaultdir As New FolderBrowserDialog

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseDir.Click
        Dim result As DialogResult = setDefaultdir.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            ' A trailing backslash lets the location serve directly as a prefix for file names,
            ' e.g. C:\Export becomes C:\Export\.
            txtSaveLocation.Text = setDefaultdir.SelectedPath & "\"
        End If
    End Sub

    Private Sub btnCancelChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelChanges.Click
        Me.Close()
    End Sub

    Private Sub btnSaveConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveConfig.Click
        Dim myString As String = Me.txtSaveLocation.Text.ToString
        ' Also covers a path typed by hand; empty text becomes "\" because Right("", 1) is "" and
        ' not "\".
        If Microsoft.VisualBasic.Right(myString, 1) <> "\" Then
            myString &= "\"
        End If
        My.Settings.exportlocatie = myString
        My.Settings.txtKeyToValidate = txtKeyToValidate.Text.Trim()
        My.Settings.txtVKClientName = txtVKClientName.Text.Trim()
        My.Settings.usekingjobs = chkUseKingJobs.Checked
        My.Settings.kingjoblocatie = txtKingJobLocatie.Text.Trim()
        My.Settings.kingjobsadmincode = txtKingJobsAdminCode.Text.Trim()
        My.Settings.kingJobsLogLocatie = txtKingJobsLogLocatie.Text.Trim()
        ' The fields are enabled only when a setting with this key is defined (see load), so the
        ' indexed writes are skipped for file types without one.
        If txtJobnr.Enabled Then
            ' The key is the prefix plus the file type, e.g. type "X" gives "jobnrX".
            My.Settings("jobnr" & bestandstype) = txtJobnr.Text.Trim()
            My.Settings("jobfile" & bestandstype) = txtJobfile.Text.Trim()
        End If
        ' Persist first so the MainForm fields below get the normalized, saved value.
        My.Settings.Save()

        MainForm.defaultDir = My.Settings.exportlocatie

        MainForm.SaveFileLocation = My.Settings.exportlocatie

        'validate license:
        If validatie.ValidateLicense(txtKeyToValidate.Text.Trim, txtVKClientName.Text.Trim) Then

            ' Contains is case-sensitive, so only an uppercase "DEMO" key takes the demo path.
            ' Settings are saved whatever the validation result.
            If txtKeyToValidate.Text.Contains("DEMO") Then
                MainForm.CheckIfLicenseIsDemo()
            Else
                MainForm.CheckIfLicenseExpired()
            End If

        Else
            MessageBox.Show("Geen geldige licentiecode ingevoerd, controleer of gebruikersnaam en licentiecode exact (inclusief hoofdletters) zijn overgenomen", "Fout met licentie", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' Closes in every case, including after an invalid license message.
        Me.Close()
    End Sub

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtSaveLocation.Text = My.Settings.exportlocatie

        Me.txtKeyToValidate.Text = My.Settings.txtKeyToValidate
        Me.txtVKClientName.Text = My.Settings.txtVKClientName

        chkUseKingJobs.Checked = My.Settings.usekingjobs
        txtKingJobLocatie.Text = My.Settings.kingjoblocatie
        txtKingJobsAdminCode.Text = My.Settings.kingjobsadmincode
        txtKingJobsLogLocatie.Text = My.Settings.kingJobsLogLocatie
        ' Het jobnummer en jobbestand horen bij het bestandstype dat in het hoofdscherm is gekozen.
        GroupBox2.Text = "King Jobs " & bestandstype
        ' Properties returns Nothing for an undefined name, which leaves both job fields disabled.
        txtJobnr.Enabled = My.Settings.Properties("jobnr" & bestandstype) IsNot Nothing
        txtJobfile.Enabled = txtJobnr.Enabled
        txtJobnr.Text = MainForm.KingJobsInstelling("jobnr" & bestandstype)
        txtJobfile.Text = MainForm.KingJobsInstelling("jobfile" & bestandstype)
    End Sub

    Private ReadOnly Property bestandstype As String
        Get
            ' Read on every use, so keys follow the main form's current selection; with nothing
            ' selected the key has no suffix, e.g. "jobnr".
            Return CStr(MainForm.cmbBestandstype.SelectedItem)
        End Get
    End Property

    Private Sub btnBrowseKingJob_Click(sender As Object, e As EventArgs) Handles btnBrowseKingJob.Click
        ' Using disposes the file dialog after each pick, unlike the shared folder dialog.
        Using kies As New OpenFileDialog
            If kies.ShowDialog() = DialogResult.OK Then txtKingJobLocatie.Text = kies.FileName
        End Using
    End Sub

    ''' <summary>
    ''' Saves only the key and name, then runs both MainForm checks so the flags tested below are
    ''' set before a message is chosen.
    ''' </summary>
    Private Sub Button1_Click_2(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        My.Settings.txtKeyToValidate = Me.txtKeyToValidate.Text.Trim()
        My.Settings.txtVKClientName = Me.txtVKClientName.Text.Trim()
        My.Settings.Save()

        If validatie.ValidateLicense(Me.txtKeyToValidate.Text.Trim, Me.txtVKClientName.Text.Trim) Then
            MainForm.CheckIfLicenseIsDemo()
            MainForm.CheckIfLicenseExpired()

            ' Full activation needs all three flags false; if no branch matches, no message is
            ' shown.
            If (MainForm.isDemo = False And MainForm.demoexpired = False And MainForm.licenseexpired = False) Then
                MessageBox.Show("Geldige licentiecode ingevoerd, Excel2King is geactiveerd!", "Geldige licentie", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf (MainForm.isDemo = True And MainForm.demoexpired = False) Then
                MessageBox.Show("Geldige licentiecode ingevoerd, Excel2King demo is geactiveerd!", "Geldige demolicentie", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf (MainForm.isDemo = False And MainForm.licenseexpired = False) Then
                MessageBox.Show("Geldige licentiecode ingevoerd, Excel2King demo is geactiveerd!", "Geldige demolicentie", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Else
            MessageBox.Show("Geen geldige licentiecode ingevoerd, controleer of gebruikersnaam en licentiecode exact (inclusief hoofdletters) zijn overgenomen", "Fout met licentie", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
