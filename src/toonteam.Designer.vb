Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ToonTeam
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ToonTeam))
        Me.DataGridViewTeams = New System.Windows.Forms.DataGridView()
        Me.Team = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp1w1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp2w1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp3w1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sp1w2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp2w2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp3w2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sp1w3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp2w3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp3w3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp1w4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp2w4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp3w4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp1w5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp2w5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp3w5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp1w6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp2w6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sp3w6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.Lijst1 = New System.Windows.Forms.Button()
        Me.Lijst2 = New System.Windows.Forms.Button()
        Me.Alle = New System.Windows.Forms.Button()
        Me.Lijst6 = New System.Windows.Forms.Button()
        Me.Lijst5 = New System.Windows.Forms.Button()
        Me.Lijst4 = New System.Windows.Forms.Button()
        Me.Lijst3 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PageSetupDialog = New System.Windows.Forms.PageSetupDialog()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MailButton = New System.Windows.Forms.Button()
        Me.AdobeButton = New System.Windows.Forms.Button()
        Me.ExcelButton = New System.Windows.Forms.Button()
        CType(Me.DataGridViewTeams, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewTeams
        '
        Me.DataGridViewTeams.AllowUserToAddRows = False
        Me.DataGridViewTeams.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewTeams.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTeams.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Team, Me.sp1w1, Me.sp2w1, Me.sp3w1, Me.Sp1w2, Me.sp2w2, Me.sp3w2, Me.Sp1w3, Me.sp2w3, Me.sp3w3, Me.sp1w4, Me.sp2w4, Me.sp3w4, Me.sp1w5, Me.sp2w5, Me.sp3w5, Me.sp1w6, Me.sp2w6, Me.sp3w6})
        Me.DataGridViewTeams.Location = New System.Drawing.Point(12, 56)
        Me.DataGridViewTeams.Name = "DataGridViewTeams"
        Me.DataGridViewTeams.Size = New System.Drawing.Size(1014, 600)
        Me.DataGridViewTeams.TabIndex = 0
        '
        'Team
        '
        Me.Team.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Team.DefaultCellStyle = DataGridViewCellStyle1
        Me.Team.HeaderText = "Team"
        Me.Team.MaxInputLength = 5
        Me.Team.Name = "Team"
        Me.Team.Width = 59
        '
        'sp1w1
        '
        Me.sp1w1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sp1w1.DefaultCellStyle = DataGridViewCellStyle10
        Me.sp1w1.HeaderText = "wed.1"
        Me.sp1w1.MaxInputLength = 5
        Me.sp1w1.Name = "sp1w1"
        Me.sp1w1.Width = 50
        '
        'sp2w1
        '
        Me.sp2w1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sp2w1.DefaultCellStyle = DataGridViewCellStyle11
        Me.sp2w1.HeaderText = "wed.1"
        Me.sp2w1.MaxInputLength = 5
        Me.sp2w1.Name = "sp2w1"
        Me.sp2w1.Width = 50
        '
        'sp3w1
        '
        Me.sp3w1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sp3w1.DefaultCellStyle = DataGridViewCellStyle12
        Me.sp3w1.HeaderText = "wed.1"
        Me.sp3w1.MaxInputLength = 5
        Me.sp3w1.Name = "sp3w1"
        Me.sp3w1.Width = 50
        '
        'Sp1w2
        '
        Me.Sp1w2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Sp1w2.DefaultCellStyle = DataGridViewCellStyle2
        Me.Sp1w2.HeaderText = "wed.2"
        Me.Sp1w2.MaxInputLength = 5
        Me.Sp1w2.Name = "Sp1w2"
        Me.Sp1w2.Width = 50
        '
        'sp2w2
        '
        Me.sp2w2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sp2w2.DefaultCellStyle = DataGridViewCellStyle3
        Me.sp2w2.HeaderText = "wed.2"
        Me.sp2w2.MaxInputLength = 5
        Me.sp2w2.Name = "sp2w2"
        Me.sp2w2.Width = 50
        '
        'sp3w2
        '
        Me.sp3w2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sp3w2.DefaultCellStyle = DataGridViewCellStyle4
        Me.sp3w2.HeaderText = "wed.2"
        Me.sp3w2.MaxInputLength = 5
        Me.sp3w2.Name = "sp3w2"
        Me.sp3w2.Width = 50
        '
        'Sp1w3
        '
        Me.Sp1w3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Sp1w3.DefaultCellStyle = DataGridViewCellStyle5
        Me.Sp1w3.HeaderText = "wed.3"
        Me.Sp1w3.MaxInputLength = 5
        Me.Sp1w3.Name = "Sp1w3"
        Me.Sp1w3.Width = 50
        '
        'sp2w3
        '
        Me.sp2w3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sp2w3.DefaultCellStyle = DataGridViewCellStyle6
        Me.sp2w3.HeaderText = "wed.3"
        Me.sp2w3.MaxInputLength = 5
        Me.sp2w3.Name = "sp2w3"
        Me.sp2w3.Width = 50
        '
        'sp3w3
        '
        Me.sp3w3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sp3w3.DefaultCellStyle = DataGridViewCellStyle7
        Me.sp3w3.HeaderText = "wed.3"
        Me.sp3w3.MaxInputLength = 5
        Me.sp3w3.Name = "sp3w3"
        Me.sp3w3.Width = 50
        '
        'sp1w4
        '
        Me.sp1w4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sp1w4.DefaultCellStyle = DataGridViewCellStyle8
        Me.sp1w4.HeaderText = "wed.4"
        Me.sp1w4.MaxInputLength = 5
        Me.sp1w4.Name = "sp1w4"
        Me.sp1w4.Width = 50
        '
        'sp2w4
        '
        Me.sp2w4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sp2w4.DefaultCellStyle = DataGridViewCellStyle9
        Me.sp2w4.HeaderText = "wed.4"
        Me.sp2w4.MaxInputLength = 5
        Me.sp2w4.Name = "sp2w4"
        Me.sp2w4.Width = 50
        '
        'sp3w4
        '
        Me.sp3w4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sp3w4.DefaultCellStyle = DataGridViewCellStyle13
        Me.sp3w4.HeaderText = "wed.4"
        Me.sp3w4.MaxInputLength = 5
        Me.sp3w4.Name = "sp3w4"
        Me.sp3w4.Width = 50
        '
        'sp1w5
        '
        Me.sp1w5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sp1w5.DefaultCellStyle = DataGridViewCellStyle14
        Me.sp1w5.HeaderText = "wed.5"
        Me.sp1w5.MaxInputLength = 5
        Me.sp1w5.Name = "sp1w5"
        Me.sp1w5.Width = 50
        '
        'sp2w5
        '
        Me.sp2w5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sp2w5.DefaultCellStyle = DataGridViewCellStyle15
        Me.sp2w5.HeaderText = "wed.5"
        Me.sp2w5.MaxInputLength = 5
        Me.sp2w5.Name = "sp2w5"
        Me.sp2w5.Width = 50
        '
        'sp3w5
        '
        Me.sp3w5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sp3w5.DefaultCellStyle = DataGridViewCellStyle16
        Me.sp3w5.HeaderText = "wed.5"
        Me.sp3w5.MaxInputLength = 5
        Me.sp3w5.Name = "sp3w5"
        Me.sp3w5.Width = 50
        '
        'sp1w6
        '
        Me.sp1w6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sp1w6.DefaultCellStyle = DataGridViewCellStyle17
        Me.sp1w6.HeaderText = "wed.6"
        Me.sp1w6.MaxInputLength = 5
        Me.sp1w6.Name = "sp1w6"
        Me.sp1w6.Width = 50
        '
        'sp2w6
        '
        Me.sp2w6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sp2w6.DefaultCellStyle = DataGridViewCellStyle18
        Me.sp2w6.HeaderText = "wed.6"
        Me.sp2w6.MaxInputLength = 5
        Me.sp2w6.Name = "sp2w6"
        Me.sp2w6.Width = 50
        '
        'sp3w6
        '
        Me.sp3w6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sp3w6.DefaultCellStyle = DataGridViewCellStyle19
        Me.sp3w6.HeaderText = "wed.6"
        Me.sp3w6.MaxInputLength = 5
        Me.sp3w6.Name = "sp3w6"
        Me.sp3w6.Width = 50
        '
        'PrintPreviewDialog
        '
        Me.PrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog.Document = Me.PrintDocument
        Me.PrintPreviewDialog.Enabled = True
        Me.PrintPreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog.Visible = False
        '
        'PrintDocument
        '
        '
        'PrintDialog
        '
        Me.PrintDialog.UseEXDialog = True
        '
        'Lijst1
        '
        Me.Lijst1.Location = New System.Drawing.Point(26, 12)
        Me.Lijst1.Name = "Lijst1"
        Me.Lijst1.Size = New System.Drawing.Size(44, 25)
        Me.Lijst1.TabIndex = 1
        Me.Lijst1.Text = "Lijst 1"
        Me.Lijst1.UseVisualStyleBackColor = True
        '
        'Lijst2
        '
        Me.Lijst2.Location = New System.Drawing.Point(76, 12)
        Me.Lijst2.Name = "Lijst2"
        Me.Lijst2.Size = New System.Drawing.Size(44, 25)
        Me.Lijst2.TabIndex = 2
        Me.Lijst2.Text = "Lijst 2"
        Me.Lijst2.UseVisualStyleBackColor = True
        '
        'Alle
        '
        Me.Alle.Location = New System.Drawing.Point(326, 12)
        Me.Alle.Name = "Alle"
        Me.Alle.Size = New System.Drawing.Size(44, 25)
        Me.Alle.TabIndex = 3
        Me.Alle.Text = "Alle"
        Me.Alle.UseVisualStyleBackColor = True
        '
        'Lijst6
        '
        Me.Lijst6.Location = New System.Drawing.Point(276, 12)
        Me.Lijst6.Name = "Lijst6"
        Me.Lijst6.Size = New System.Drawing.Size(44, 25)
        Me.Lijst6.TabIndex = 4
        Me.Lijst6.Text = "Lijst 6"
        Me.Lijst6.UseVisualStyleBackColor = True
        '
        'Lijst5
        '
        Me.Lijst5.Location = New System.Drawing.Point(226, 12)
        Me.Lijst5.Name = "Lijst5"
        Me.Lijst5.Size = New System.Drawing.Size(44, 25)
        Me.Lijst5.TabIndex = 5
        Me.Lijst5.Text = "Lijst 5"
        Me.Lijst5.UseVisualStyleBackColor = True
        '
        'Lijst4
        '
        Me.Lijst4.Location = New System.Drawing.Point(176, 12)
        Me.Lijst4.Name = "Lijst4"
        Me.Lijst4.Size = New System.Drawing.Size(44, 25)
        Me.Lijst4.TabIndex = 6
        Me.Lijst4.Text = "Lijst 4"
        Me.Lijst4.UseVisualStyleBackColor = True
        '
        'Lijst3
        '
        Me.Lijst3.Location = New System.Drawing.Point(126, 12)
        Me.Lijst3.Name = "Lijst3"
        Me.Lijst3.Size = New System.Drawing.Size(44, 25)
        Me.Lijst3.TabIndex = 7
        Me.Lijst3.Text = "Lijst 3"
        Me.Lijst3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(708, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(116, 50)
        Me.GroupBox2.TabIndex = 13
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
        'PageSetupDialog
        '
        Me.PageSetupDialog.Document = Me.PrintDocument
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.print
        Me.Button7.Location = New System.Drawing.Point(842, 16)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 23)
        Me.Button7.TabIndex = 9
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MailButton)
        Me.GroupBox1.Controls.Add(Me.AdobeButton)
        Me.GroupBox1.Controls.Add(Me.ExcelButton)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(910, 5)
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
        'ToonTeam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1039, 668)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Lijst3)
        Me.Controls.Add(Me.Lijst4)
        Me.Controls.Add(Me.Lijst5)
        Me.Controls.Add(Me.Lijst6)
        Me.Controls.Add(Me.Alle)
        Me.Controls.Add(Me.Lijst2)
        Me.Controls.Add(Me.Lijst1)
        Me.Controls.Add(Me.DataGridViewTeams)
        Me.Name = "ToonTeam"
        Me.Text = "Deelnemers in de teams bekijken en afdrukken."
        CType(Me.DataGridViewTeams, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewTeams As System.Windows.Forms.DataGridView
    Friend WithEvents PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents Lijst1 As System.Windows.Forms.Button
    Friend WithEvents Lijst2 As System.Windows.Forms.Button
    Friend WithEvents Alle As System.Windows.Forms.Button
    Friend WithEvents Lijst6 As System.Windows.Forms.Button
    Friend WithEvents Lijst5 As System.Windows.Forms.Button
    Friend WithEvents Lijst4 As System.Windows.Forms.Button
    Friend WithEvents Lijst3 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents PageSetupDialog As System.Windows.Forms.PageSetupDialog
    Friend WithEvents Team As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp1w1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp2w1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp3w1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sp1w2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp2w2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp3w2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sp1w3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp2w3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp3w3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp1w4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp2w4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp3w4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp1w5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp2w5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp3w5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp1w6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp2w6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sp3w6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MailButton As System.Windows.Forms.Button
    Friend WithEvents AdobeButton As System.Windows.Forms.Button
    Friend WithEvents ExcelButton As System.Windows.Forms.Button
End Class
