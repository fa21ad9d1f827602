<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKingJobsLog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtLogMightBeOld = New System.Windows.Forms.TextBox
        Me.txtKingJobsLog = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(365, 482)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 34)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Sluit scherm"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "King Jobs terugmelding"
        '
        'txtLogMightBeOld
        '
        Me.txtLogMightBeOld.BackColor = System.Drawing.SystemColors.Control
        Me.txtLogMightBeOld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLogMightBeOld.ForeColor = System.Drawing.Color.Red
        Me.txtLogMightBeOld.Location = New System.Drawing.Point(12, 391)
        Me.txtLogMightBeOld.Multiline = True
        Me.txtLogMightBeOld.Name = "txtLogMightBeOld"
        Me.txtLogMightBeOld.Size = New System.Drawing.Size(436, 85)
        Me.txtLogMightBeOld.TabIndex = 3
        Me.txtLogMightBeOld.Text = "Let op: King Jobs heeft het logbestand bij deze conversie niet bijgewerkt. De melding hierboven is mogelijk van een eerdere run."
        Me.txtLogMightBeOld.Visible = False
        '
        'txtKingJobsLog
        '
        Me.txtKingJobsLog.Name = "txtKingJobsLog"
        Me.txtKingJobsLog.Text = ""
        Me.txtKingJobsLog.BackColor = System.Drawing.SystemColors.Control
        Me.txtKingJobsLog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKingJobsLog.CausesValidation = False
        Me.txtKingJobsLog.Location = New System.Drawing.Point(12, 43)
        Me.txtKingJobsLog.Multiline = True
        Me.txtKingJobsLog.ReadOnly = True
        Me.txtKingJobsLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtKingJobsLog.ShortcutsEnabled = False
        Me.txtKingJobsLog.Size = New System.Drawing.Size(436, 339)
        Me.txtKingJobsLog.TabIndex = 0
        Me.txtKingJobsLog.TabStop = False
        '
        'frmKingJobsLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 531)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtKingJobsLog)
        Me.Controls.Add(Me.txtLogMightBeOld)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKingJobsLog"
        Me.Text = "King Jobs Terugmelding"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtLogMightBeOld As System.Windows.Forms.TextBox
    Friend WithEvents txtKingJobsLog As System.Windows.Forms.RichTextBox
End Class
