<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Speelschema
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Speelschema))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.PrintDocumentSchema = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialogSchema = New System.Windows.Forms.PrintPreviewDialog
        Me.PageSetupDialogSchema = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialogSchema = New System.Windows.Forms.PrintDialog
        Me.DataGridViewSchema = New System.Windows.Forms.DataGridView
        Me.sp1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T1A = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T1B = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SP3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T2A = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T2B = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SP4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T3A = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T3B = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SP5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T4A = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T4B = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SP6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T5A = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T5B = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SP7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T6A = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T6B = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBaan = New System.Windows.Forms.CheckBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.MailButton = New System.Windows.Forms.Button
        Me.AdobeButton = New System.Windows.Forms.Button
        Me.ExcelButton = New System.Windows.Forms.Button
        CType(Me.DataGridViewSchema, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintDocumentSchema
        '
        '
        'PrintPreviewDialogSchema
        '
        Me.PrintPreviewDialogSchema.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogSchema.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogSchema.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialogSchema.Enabled = True
        Me.PrintPreviewDialogSchema.Icon = CType(resources.GetObject("PrintPreviewDialogSchema.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialogSchema.Name = "PrintPreviewDialogSchema"
        Me.PrintPreviewDialogSchema.Visible = False
        '
        'PageSetupDialogSchema
        '
        '
        'PrintDialogSchema
        '
        Me.PrintDialogSchema.UseEXDialog = True
        '
        'DataGridViewSchema
        '
        Me.DataGridViewSchema.AllowUserToAddRows = False
        Me.DataGridViewSchema.AllowUserToResizeColumns = False
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewSchema.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewSchema.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewSchema.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridViewSchema.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSchema.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.sp1, Me.T1A, Me.T1B, Me.SP3, Me.T2A, Me.T2B, Me.SP4, Me.T3A, Me.T3B, Me.SP5, Me.T4A, Me.T4B, Me.SP6, Me.T5A, Me.T5B, Me.SP7, Me.T6A, Me.T6B})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewSchema.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewSchema.Location = New System.Drawing.Point(11, 65)
        Me.DataGridViewSchema.Name = "DataGridViewSchema"
        Me.DataGridViewSchema.Size = New System.Drawing.Size(1128, 518)
        Me.DataGridViewSchema.TabIndex = 0
        '
        'sp1
        '
        Me.sp1.HeaderText = "1"
        Me.sp1.Name = "sp1"
        Me.sp1.Width = 25
        '
        'T1A
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T1A.DefaultCellStyle = DataGridViewCellStyle8
        Me.T1A.HeaderText = "Team"
        Me.T1A.Name = "T1A"
        Me.T1A.Width = 50
        '
        'T1B
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T1B.DefaultCellStyle = DataGridViewCellStyle9
        Me.T1B.HeaderText = "Team"
        Me.T1B.Name = "T1B"
        Me.T1B.Width = 50
        '
        'SP3
        '
        Me.SP3.HeaderText = "2"
        Me.SP3.Name = "SP3"
        Me.SP3.Width = 25
        '
        'T2A
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T2A.DefaultCellStyle = DataGridViewCellStyle10
        Me.T2A.HeaderText = "Team"
        Me.T2A.Name = "T2A"
        Me.T2A.Width = 50
        '
        'T2B
        '
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T2B.DefaultCellStyle = DataGridViewCellStyle11
        Me.T2B.HeaderText = "Team"
        Me.T2B.Name = "T2B"
        Me.T2B.Width = 50
        '
        'SP4
        '
        Me.SP4.HeaderText = "3"
        Me.SP4.Name = "SP4"
        Me.SP4.Width = 25
        '
        'T3A
        '
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T3A.DefaultCellStyle = DataGridViewCellStyle12
        Me.T3A.HeaderText = "Team"
        Me.T3A.Name = "T3A"
        Me.T3A.Width = 50
        '
        'T3B
        '
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T3B.DefaultCellStyle = DataGridViewCellStyle13
        Me.T3B.HeaderText = "Team"
        Me.T3B.Name = "T3B"
        Me.T3B.Width = 50
        '
        'SP5
        '
        Me.SP5.HeaderText = "4"
        Me.SP5.Name = "SP5"
        Me.SP5.Width = 25
        '
        'T4A
        '
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T4A.DefaultCellStyle = DataGridViewCellStyle14
        Me.T4A.HeaderText = "Team"
        Me.T4A.Name = "T4A"
        Me.T4A.Width = 50
        '
        'T4B
        '
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T4B.DefaultCellStyle = DataGridViewCellStyle15
        Me.T4B.HeaderText = "Team"
        Me.T4B.Name = "T4B"
        Me.T4B.Width = 50
        '
        'SP6
        '
        Me.SP6.HeaderText = "5"
        Me.SP6.Name = "SP6"
        Me.SP6.Width = 25
        '
        'T5A
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T5A.DefaultCellStyle = DataGridViewCellStyle2
        Me.T5A.HeaderText = "Team"
        Me.T5A.Name = "T5A"
        Me.T5A.Width = 50
        '
        'T5B
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T5B.DefaultCellStyle = DataGridViewCellStyle3
        Me.T5B.HeaderText = "Team"
        Me.T5B.Name = "T5B"
        Me.T5B.Width = 50
        '
        'SP7
        '
        Me.SP7.HeaderText = "6"
        Me.SP7.Name = "SP7"
        Me.SP7.Width = 25
        '
        'T6A
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T6A.DefaultCellStyle = DataGridViewCellStyle4
        Me.T6A.HeaderText = "Team"
        Me.T6A.Name = "T6A"
        Me.T6A.Width = 50
        '
        'T6B
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T6B.DefaultCellStyle = DataGridViewCellStyle5
        Me.T6B.HeaderText = "Team"
        Me.T6B.Name = "T6B"
        Me.T6B.Width = 50
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(842, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(116, 50)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Setup"
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.printsetup
        Me.Button8.Location = New System.Drawing.Point(60, 12)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(48, 23)
        Me.Button8.TabIndex = 9
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Image = My.Resources.Resources.pagesetup1
        Me.Button9.Location = New System.Drawing.Point(6, 12)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(48, 23)
        Me.Button9.TabIndex = 10
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.print
        Me.Button7.Location = New System.Drawing.Point(964, 19)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 23)
        Me.Button7.TabIndex = 15
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 21)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Schema kort"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(119, 21)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(107, 21)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "Schema met nrs."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(355, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 21)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "Schema op naam"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(232, 21)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(117, 21)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "Schema op nummer"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(468, 53)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Totaaloverzichten:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBaan)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Location = New System.Drawing.Point(486, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(350, 53)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Totaaloverzicht per ronde:"
        '
        'CheckBaan
        '
        Me.CheckBaan.AutoSize = True
        Me.CheckBaan.Location = New System.Drawing.Point(225, 20)
        Me.CheckBaan.Name = "CheckBaan"
        Me.CheckBaan.Size = New System.Drawing.Size(120, 17)
        Me.CheckBaan.TabIndex = 21
        Me.CheckBaan.Text = "MET Baannummer?"
        Me.CheckBaan.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(183, 19)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(36, 24)
        Me.NumericUpDown1.TabIndex = 20
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 19)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(171, 21)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "Speelschema op naam per ronde"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.MailButton)
        Me.GroupBox4.Controls.Add(Me.AdobeButton)
        Me.GroupBox4.Controls.Add(Me.ExcelButton)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(1023, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(116, 45)
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Export"
        '
        'MailButton
        '
        Me.MailButton.Image = CType(resources.GetObject("MailButton.Image"), System.Drawing.Image)
        Me.MailButton.Location = New System.Drawing.Point(78, 11)
        Me.MailButton.Name = "MailButton"
        Me.MailButton.Size = New System.Drawing.Size(30, 30)
        Me.MailButton.TabIndex = 24
        Me.MailButton.UseVisualStyleBackColor = True
        '
        'AdobeButton
        '
        Me.AdobeButton.Image = CType(resources.GetObject("AdobeButton.Image"), System.Drawing.Image)
        Me.AdobeButton.Location = New System.Drawing.Point(42, 11)
        Me.AdobeButton.Name = "AdobeButton"
        Me.AdobeButton.Size = New System.Drawing.Size(30, 30)
        Me.AdobeButton.TabIndex = 23
        Me.AdobeButton.UseVisualStyleBackColor = True
        '
        'ExcelButton
        '
        Me.ExcelButton.Image = CType(resources.GetObject("ExcelButton.Image"), System.Drawing.Image)
        Me.ExcelButton.Location = New System.Drawing.Point(6, 12)
        Me.ExcelButton.Name = "ExcelButton"
        Me.ExcelButton.Size = New System.Drawing.Size(30, 30)
        Me.ExcelButton.TabIndex = 22
        Me.ExcelButton.UseVisualStyleBackColor = True
        '
        'Speelschema
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1151, 598)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DataGridViewSchema)
        Me.Name = "Speelschema"
        Me.Text = "Speelschema bekijken en afdrukken."
        CType(Me.DataGridViewSchema, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintDocumentSchema As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialogSchema As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PageSetupDialogSchema As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialogSchema As System.Windows.Forms.PrintDialog
    Friend WithEvents DataGridViewSchema As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents sp1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T1A As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T1B As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SP3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2A As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2B As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SP4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T3A As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T3B As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SP5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T4A As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T4B As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SP6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T5A As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T5B As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SP7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T6A As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T6B As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBaan As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents MailButton As System.Windows.Forms.Button
    Friend WithEvents AdobeButton As System.Windows.Forms.Button
    Friend WithEvents ExcelButton As System.Windows.Forms.Button
End Class
