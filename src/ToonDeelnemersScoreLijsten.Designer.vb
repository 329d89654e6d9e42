<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ToonDeelnemersScoreLijsten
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ToonDeelnemersScoreLijsten))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Nr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Naam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WinTot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pTot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.wij1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.v1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.p1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.w2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.v2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.p2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.w3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.v3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.p3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.w4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.v4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.p4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.w5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.v5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.p5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.w6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.v6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.p6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrintPreviewDialogDeelnemers = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocumentDeelnemers = New System.Drawing.Printing.PrintDocument
        Me.PrintDialogDeelnemers = New System.Windows.Forms.PrintDialog
        Me.Button7 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.PageSetupDialogDeelnemers = New System.Windows.Forms.PageSetupDialog
        Me.Lijsten = New System.Windows.Forms.Button
        Me.Lijst6 = New System.Windows.Forms.Button
        Me.Lijst5 = New System.Windows.Forms.Button
        Me.Lijst4 = New System.Windows.Forms.Button
        Me.Lijst3 = New System.Windows.Forms.Button
        Me.Lijst2 = New System.Windows.Forms.Button
        Me.Lijst1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.MailButton = New System.Windows.Forms.Button
        Me.AdobeButton = New System.Windows.Forms.Button
        Me.ExcelButton = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Nr, Me.Naam, Me.WinTot, Me.pTot, Me.wij1, Me.v1, Me.p1, Me.w2, Me.v2, Me.p2, Me.w3, Me.v3, Me.p3, Me.w4, Me.v4, Me.p4, Me.w5, Me.v5, Me.p5, Me.w6, Me.v6, Me.p6})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 57)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1077, 502)
        Me.DataGridView1.TabIndex = 0
        '
        'Nr
        '
        Me.Nr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Nr.DefaultCellStyle = DataGridViewCellStyle1
        Me.Nr.HeaderText = "Nr"
        Me.Nr.MaxInputLength = 4
        Me.Nr.Name = "Nr"
        Me.Nr.ReadOnly = True
        Me.Nr.Width = 35
        '
        'Naam
        '
        Me.Naam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Naam.DefaultCellStyle = DataGridViewCellStyle2
        Me.Naam.HeaderText = "Naam"
        Me.Naam.Name = "Naam"
        Me.Naam.ReadOnly = True
        Me.Naam.Width = 110
        '
        'WinTot
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WinTot.DefaultCellStyle = DataGridViewCellStyle4
        Me.WinTot.HeaderText = "WinTot"
        Me.WinTot.Name = "WinTot"
        Me.WinTot.ReadOnly = True
        Me.WinTot.Width = 67
        '
        'pTot
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pTot.DefaultCellStyle = DataGridViewCellStyle5
        Me.pTot.HeaderText = "pTot"
        Me.pTot.Name = "pTot"
        Me.pTot.ReadOnly = True
        Me.pTot.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.pTot.Width = 54
        '
        'wij1
        '
        Me.wij1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.wij1.DefaultCellStyle = DataGridViewCellStyle6
        Me.wij1.HeaderText = "wij1"
        Me.wij1.Name = "wij1"
        Me.wij1.ReadOnly = True
        Me.wij1.Width = 40
        '
        'v1
        '
        Me.v1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.v1.DefaultCellStyle = DataGridViewCellStyle7
        Me.v1.HeaderText = "zij1"
        Me.v1.Name = "v1"
        Me.v1.ReadOnly = True
        Me.v1.Width = 40
        '
        'p1
        '
        Me.p1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.p1.DefaultCellStyle = DataGridViewCellStyle8
        Me.p1.HeaderText = "pnt1"
        Me.p1.Name = "p1"
        Me.p1.ReadOnly = True
        Me.p1.Width = 40
        '
        'w2
        '
        Me.w2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.w2.DefaultCellStyle = DataGridViewCellStyle9
        Me.w2.HeaderText = "wij2"
        Me.w2.Name = "w2"
        Me.w2.ReadOnly = True
        Me.w2.Width = 40
        '
        'v2
        '
        Me.v2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.v2.DefaultCellStyle = DataGridViewCellStyle10
        Me.v2.HeaderText = "zij2"
        Me.v2.Name = "v2"
        Me.v2.ReadOnly = True
        Me.v2.Width = 40
        '
        'p2
        '
        Me.p2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.p2.DefaultCellStyle = DataGridViewCellStyle3
        Me.p2.HeaderText = "pnt2"
        Me.p2.Name = "p2"
        Me.p2.ReadOnly = True
        Me.p2.Width = 40
        '
        'w3
        '
        Me.w3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.w3.DefaultCellStyle = DataGridViewCellStyle12
        Me.w3.HeaderText = "wij3"
        Me.w3.Name = "w3"
        Me.w3.ReadOnly = True
        Me.w3.Width = 40
        '
        'v3
        '
        Me.v3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.v3.DefaultCellStyle = DataGridViewCellStyle13
        Me.v3.HeaderText = "zij3"
        Me.v3.Name = "v3"
        Me.v3.ReadOnly = True
        Me.v3.Width = 40
        '
        'p3
        '
        Me.p3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.p3.DefaultCellStyle = DataGridViewCellStyle14
        Me.p3.HeaderText = "pnt3"
        Me.p3.Name = "p3"
        Me.p3.ReadOnly = True
        Me.p3.Width = 40
        '
        'w4
        '
        Me.w4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.w4.DefaultCellStyle = DataGridViewCellStyle15
        Me.w4.HeaderText = "wij4"
        Me.w4.Name = "w4"
        Me.w4.ReadOnly = True
        Me.w4.Width = 40
        '
        'v4
        '
        Me.v4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.v4.DefaultCellStyle = DataGridViewCellStyle16
        Me.v4.HeaderText = "zij4"
        Me.v4.Name = "v4"
        Me.v4.ReadOnly = True
        Me.v4.Width = 40
        '
        'p4
        '
        Me.p4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.p4.DefaultCellStyle = DataGridViewCellStyle17
        Me.p4.HeaderText = "pnt4"
        Me.p4.Name = "p4"
        Me.p4.ReadOnly = True
        Me.p4.Width = 40
        '
        'w5
        '
        Me.w5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.w5.DefaultCellStyle = DataGridViewCellStyle18
        Me.w5.HeaderText = "wij5"
        Me.w5.Name = "w5"
        Me.w5.ReadOnly = True
        Me.w5.Width = 40
        '
        'v5
        '
        Me.v5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.v5.DefaultCellStyle = DataGridViewCellStyle19
        Me.v5.HeaderText = "zij5"
        Me.v5.Name = "v5"
        Me.v5.ReadOnly = True
        Me.v5.Width = 40
        '
        'p5
        '
        Me.p5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.p5.DefaultCellStyle = DataGridViewCellStyle20
        Me.p5.HeaderText = "pnt5"
        Me.p5.Name = "p5"
        Me.p5.ReadOnly = True
        Me.p5.Width = 40
        '
        'w6
        '
        Me.w6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.w6.DefaultCellStyle = DataGridViewCellStyle11
        Me.w6.HeaderText = "wij6"
        Me.w6.Name = "w6"
        Me.w6.ReadOnly = True
        Me.w6.Width = 40
        '
        'v6
        '
        Me.v6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.v6.DefaultCellStyle = DataGridViewCellStyle21
        Me.v6.HeaderText = "zij6"
        Me.v6.Name = "v6"
        Me.v6.ReadOnly = True
        Me.v6.Width = 40
        '
        'p6
        '
        Me.p6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.p6.DefaultCellStyle = DataGridViewCellStyle22
        Me.p6.HeaderText = "pnt6"
        Me.p6.Name = "p6"
        Me.p6.ReadOnly = True
        Me.p6.Width = 40
        '
        'PrintPreviewDialogDeelnemers
        '
        Me.PrintPreviewDialogDeelnemers.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogDeelnemers.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogDeelnemers.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialogDeelnemers.Document = Me.PrintDocumentDeelnemers
        Me.PrintPreviewDialogDeelnemers.Enabled = True
        Me.PrintPreviewDialogDeelnemers.Icon = CType(resources.GetObject("PrintPreviewDialogDeelnemers.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialogDeelnemers.Name = "PrintPreviewDialogDeelnemers"
        Me.PrintPreviewDialogDeelnemers.Visible = False
        '
        'PrintDialogDeelnemers
        '
        Me.PrintDialogDeelnemers.Document = Me.PrintDocumentDeelnemers
        Me.PrintDialogDeelnemers.UseEXDialog = True
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.print
        Me.Button7.Location = New System.Drawing.Point(815, 14)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 23)
        Me.Button7.TabIndex = 9
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(693, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(116, 50)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Setup"
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.printsetup
        Me.Button8.Location = New System.Drawing.Point(60, 13)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(48, 23)
        Me.Button8.TabIndex = 9
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Image = My.Resources.Resources.pagesetup1
        Me.Button9.Location = New System.Drawing.Point(6, 13)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(48, 23)
        Me.Button9.TabIndex = 10
        Me.Button9.UseVisualStyleBackColor = True
        '
        'PageSetupDialogDeelnemers
        '
        Me.PageSetupDialogDeelnemers.Document = Me.PrintDocumentDeelnemers
        '
        'Lijsten
        '
        Me.Lijsten.Location = New System.Drawing.Point(336, 17)
        Me.Lijsten.Name = "Lijsten"
        Me.Lijsten.Size = New System.Drawing.Size(48, 23)
        Me.Lijsten.TabIndex = 21
        Me.Lijsten.Text = "Alle"
        Me.Lijsten.UseVisualStyleBackColor = True
        '
        'Lijst6
        '
        Me.Lijst6.Location = New System.Drawing.Point(282, 17)
        Me.Lijst6.Name = "Lijst6"
        Me.Lijst6.Size = New System.Drawing.Size(48, 23)
        Me.Lijst6.TabIndex = 20
        Me.Lijst6.Text = "Lijst 6"
        Me.Lijst6.UseVisualStyleBackColor = True
        '
        'Lijst5
        '
        Me.Lijst5.Location = New System.Drawing.Point(228, 17)
        Me.Lijst5.Name = "Lijst5"
        Me.Lijst5.Size = New System.Drawing.Size(48, 23)
        Me.Lijst5.TabIndex = 19
        Me.Lijst5.Text = "Lijst 5"
        Me.Lijst5.UseVisualStyleBackColor = True
        '
        'Lijst4
        '
        Me.Lijst4.Location = New System.Drawing.Point(174, 17)
        Me.Lijst4.Name = "Lijst4"
        Me.Lijst4.Size = New System.Drawing.Size(48, 23)
        Me.Lijst4.TabIndex = 18
        Me.Lijst4.Text = "Lijst 4"
        Me.Lijst4.UseVisualStyleBackColor = True
        '
        'Lijst3
        '
        Me.Lijst3.Location = New System.Drawing.Point(120, 17)
        Me.Lijst3.Name = "Lijst3"
        Me.Lijst3.Size = New System.Drawing.Size(48, 23)
        Me.Lijst3.TabIndex = 17
        Me.Lijst3.Text = "Lijst 3"
        Me.Lijst3.UseVisualStyleBackColor = True
        '
        'Lijst2
        '
        Me.Lijst2.Location = New System.Drawing.Point(66, 17)
        Me.Lijst2.Name = "Lijst2"
        Me.Lijst2.Size = New System.Drawing.Size(48, 23)
        Me.Lijst2.TabIndex = 16
        Me.Lijst2.Text = "Lijst 2"
        Me.Lijst2.UseVisualStyleBackColor = True
        '
        'Lijst1
        '
        Me.Lijst1.Location = New System.Drawing.Point(12, 17)
        Me.Lijst1.Name = "Lijst1"
        Me.Lijst1.Size = New System.Drawing.Size(48, 23)
        Me.Lijst1.TabIndex = 15
        Me.Lijst1.Text = "Lijst 1"
        Me.Lijst1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(406, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(281, 49)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Set sort order"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(118, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Van hoog naar laag"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(157, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(118, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Van laag naar hoog"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.MailButton)
        Me.GroupBox3.Controls.Add(Me.AdobeButton)
        Me.GroupBox3.Controls.Add(Me.ExcelButton)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(973, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(116, 45)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Export"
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
        'ToonDeelnemersScoreLijsten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1104, 571)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lijsten)
        Me.Controls.Add(Me.Lijst6)
        Me.Controls.Add(Me.Lijst5)
        Me.Controls.Add(Me.Lijst4)
        Me.Controls.Add(Me.Lijst3)
        Me.Controls.Add(Me.Lijst2)
        Me.Controls.Add(Me.Lijst1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "ToonDeelnemersScoreLijsten"
        Me.Text = "Uitslagen per speler kijken en afdrukken"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PrintPreviewDialogDeelnemers As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialogDeelnemers As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocumentDeelnemers As System.Drawing.Printing.PrintDocument
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents PageSetupDialogDeelnemers As System.Windows.Forms.PageSetupDialog
    Friend WithEvents Lijsten As System.Windows.Forms.Button
    Friend WithEvents Lijst6 As System.Windows.Forms.Button
    Friend WithEvents Lijst5 As System.Windows.Forms.Button
    Friend WithEvents Lijst4 As System.Windows.Forms.Button
    Friend WithEvents Lijst3 As System.Windows.Forms.Button
    Friend WithEvents Lijst2 As System.Windows.Forms.Button
    Friend WithEvents Lijst1 As System.Windows.Forms.Button
    Friend WithEvents Nr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Naam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WinTot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pTot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents wij1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents v1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents w2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents v2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents w3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents v3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents w4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents v4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents w5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents v5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents w6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents v6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents MailButton As System.Windows.Forms.Button
    Friend WithEvents AdobeButton As System.Windows.Forms.Button
    Friend WithEvents ExcelButton As System.Windows.Forms.Button
End Class
