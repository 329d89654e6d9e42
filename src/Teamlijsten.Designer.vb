<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Teamlijsten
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Teamlijsten))
        Me.Lijst1 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.DataGridViewDeelnemers = New System.Windows.Forms.DataGridView
        Me.Nr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Naam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MailButton = New System.Windows.Forms.Button
        Me.AdobeButton = New System.Windows.Forms.Button
        Me.ExcelButton = New System.Windows.Forms.Button
        CType(Me.DataGridViewDeelnemers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lijst1
        '
        Me.Lijst1.Location = New System.Drawing.Point(15, 10)
        Me.Lijst1.Name = "Lijst1"
        Me.Lijst1.Size = New System.Drawing.Size(48, 23)
        Me.Lijst1.TabIndex = 0
        Me.Lijst1.Text = "Lijst 1"
        Me.Lijst1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Lijst 2"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(15, 60)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Lijst 3"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(69, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Lijst 4"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(69, 35)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 23)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Lijst 5"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(69, 60)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 23)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Lijst 6"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(123, 10)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 23)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Alle"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DataGridViewDeelnemers
        '
        Me.DataGridViewDeelnemers.AllowUserToAddRows = False
        Me.DataGridViewDeelnemers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewDeelnemers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewDeelnemers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Nr, Me.Naam})
        Me.DataGridViewDeelnemers.Location = New System.Drawing.Point(12, 94)
        Me.DataGridViewDeelnemers.Name = "DataGridViewDeelnemers"
        Me.DataGridViewDeelnemers.Size = New System.Drawing.Size(379, 371)
        Me.DataGridViewDeelnemers.TabIndex = 7
        '
        'Nr
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Nr.DefaultCellStyle = DataGridViewCellStyle1
        Me.Nr.Frozen = True
        Me.Nr.HeaderText = "Nr"
        Me.Nr.Name = "Nr"
        '
        'Naam
        '
        Me.Naam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Naam.DefaultCellStyle = DataGridViewCellStyle2
        Me.Naam.HeaderText = "Naam"
        Me.Naam.Name = "Naam"
        Me.Naam.ReadOnly = True
        Me.Naam.Width = 230
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Deelnemerslijsten"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(190, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(79, 73)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Setup"
        '
        'Button9
        '
        Me.Button9.Image = My.Resources.Resources.pagesetup1
        Me.Button9.Location = New System.Drawing.Point(16, 11)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(48, 23)
        Me.Button9.TabIndex = 10
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.printsetup
        Me.Button8.Location = New System.Drawing.Point(16, 40)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(48, 23)
        Me.Button8.TabIndex = 9
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.print
        Me.Button7.Location = New System.Drawing.Point(281, 60)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 23)
        Me.Button7.TabIndex = 8
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MailButton)
        Me.GroupBox1.Controls.Add(Me.AdobeButton)
        Me.GroupBox1.Controls.Add(Me.ExcelButton)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(275, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(116, 45)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Export"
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
        'Teamlijsten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(403, 477)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.DataGridViewDeelnemers)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Lijst1)
        Me.KeyPreview = True
        Me.Name = "Teamlijsten"
        Me.Text = "Deelnemers bekijken en afdrukken."
        CType(Me.DataGridViewDeelnemers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lijst1 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewDeelnemers As System.Windows.Forms.DataGridView
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Nr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Naam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MailButton As System.Windows.Forms.Button
    Friend WithEvents AdobeButton As System.Windows.Forms.Button
    Friend WithEvents ExcelButton As System.Windows.Forms.Button
End Class
