<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Controleschema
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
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
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridViewtotaal = New System.Windows.Forms.DataGridView
        Me.c1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c63 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c64 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c67 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c68 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c69 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.c70 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridViewtotaal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewtotaal
        '
        Me.DataGridViewtotaal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewtotaal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewtotaal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.c1, Me.c2, Me.c3, Me.c4, Me.c5, Me.c6, Me.c7, Me.c8, Me.c9, Me.c10, Me.c11, Me.c12, Me.c13, Me.c14, Me.c15, Me.c16, Me.c17, Me.c18, Me.c19, Me.c20, Me.c21, Me.c22, Me.c23, Me.c24, Me.c25, Me.c26, Me.c27, Me.c28, Me.c29, Me.c30, Me.c31, Me.c32, Me.c33, Me.c34, Me.c35, Me.c36, Me.c37, Me.c38, Me.c39, Me.c40, Me.c41, Me.c42, Me.c43, Me.c44, Me.c45, Me.c46, Me.c47, Me.c48, Me.c49, Me.c50, Me.c51, Me.c52, Me.c53, Me.c54, Me.c55, Me.c56, Me.c57, Me.c58, Me.c59, Me.c60, Me.c61, Me.c62, Me.c63, Me.c64, Me.c65, Me.c66, Me.c67, Me.c68, Me.c69, Me.c70})
        Me.DataGridViewtotaal.Location = New System.Drawing.Point(11, 12)
        Me.DataGridViewtotaal.Name = "DataGridViewtotaal"
        Me.DataGridViewtotaal.Size = New System.Drawing.Size(1134, 426)
        Me.DataGridViewtotaal.TabIndex = 0
        '
        'c1
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c1.DefaultCellStyle = DataGridViewCellStyle1
        Me.c1.HeaderText = "Nr:"
        Me.c1.Name = "c1"
        Me.c1.Width = 30
        '
        'c2
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c2.DefaultCellStyle = DataGridViewCellStyle2
        Me.c2.HeaderText = "Naam:"
        Me.c2.Name = "c2"
        Me.c2.Width = 150
        '
        'c3
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c3.DefaultCellStyle = DataGridViewCellStyle3
        Me.c3.HeaderText = "Team"
        Me.c3.Name = "c3"
        Me.c3.Width = 35
        '
        'c4
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c4.DefaultCellStyle = DataGridViewCellStyle4
        Me.c4.HeaderText = ""
        Me.c4.Name = "c4"
        Me.c4.Width = 30
        '
        'c5
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c5.DefaultCellStyle = DataGridViewCellStyle5
        Me.c5.HeaderText = "1a"
        Me.c5.Name = "c5"
        Me.c5.Width = 30
        '
        'c6
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c6.DefaultCellStyle = DataGridViewCellStyle6
        Me.c6.HeaderText = ""
        Me.c6.Name = "c6"
        Me.c6.Width = 30
        '
        'c7
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c7.DefaultCellStyle = DataGridViewCellStyle7
        Me.c7.HeaderText = "EN"
        Me.c7.Name = "c7"
        Me.c7.Width = 35
        '
        'c8
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c8.DefaultCellStyle = DataGridViewCellStyle8
        Me.c8.HeaderText = ""
        Me.c8.Name = "c8"
        Me.c8.Width = 30
        '
        'c9
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c9.DefaultCellStyle = DataGridViewCellStyle9
        Me.c9.HeaderText = "1b"
        Me.c9.Name = "c9"
        Me.c9.Width = 30
        '
        'c10
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c10.DefaultCellStyle = DataGridViewCellStyle10
        Me.c10.HeaderText = ""
        Me.c10.Name = "c10"
        Me.c10.Width = 30
        '
        'c11
        '
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c11.DefaultCellStyle = DataGridViewCellStyle11
        Me.c11.HeaderText = "pnt"
        Me.c11.Name = "c11"
        Me.c11.Width = 30
        '
        'c12
        '
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c12.DefaultCellStyle = DataGridViewCellStyle12
        Me.c12.HeaderText = "pnt"
        Me.c12.Name = "c12"
        Me.c12.Width = 30
        '
        'c13
        '
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c13.DefaultCellStyle = DataGridViewCellStyle13
        Me.c13.HeaderText = "Team"
        Me.c13.Name = "c13"
        Me.c13.Width = 35
        '
        'c14
        '
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c14.DefaultCellStyle = DataGridViewCellStyle14
        Me.c14.HeaderText = ""
        Me.c14.Name = "c14"
        Me.c14.Width = 30
        '
        'c15
        '
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c15.DefaultCellStyle = DataGridViewCellStyle15
        Me.c15.HeaderText = "2a"
        Me.c15.Name = "c15"
        Me.c15.Width = 30
        '
        'c16
        '
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c16.DefaultCellStyle = DataGridViewCellStyle16
        Me.c16.HeaderText = ""
        Me.c16.Name = "c16"
        Me.c16.Width = 30
        '
        'c17
        '
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c17.DefaultCellStyle = DataGridViewCellStyle17
        Me.c17.HeaderText = "EN"
        Me.c17.Name = "c17"
        Me.c17.Width = 35
        '
        'c18
        '
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c18.DefaultCellStyle = DataGridViewCellStyle18
        Me.c18.HeaderText = ""
        Me.c18.Name = "c18"
        Me.c18.Width = 30
        '
        'c19
        '
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c19.DefaultCellStyle = DataGridViewCellStyle19
        Me.c19.HeaderText = "2b"
        Me.c19.Name = "c19"
        Me.c19.Width = 30
        '
        'c20
        '
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c20.DefaultCellStyle = DataGridViewCellStyle20
        Me.c20.HeaderText = ""
        Me.c20.Name = "c20"
        Me.c20.Width = 30
        '
        'c21
        '
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c21.DefaultCellStyle = DataGridViewCellStyle21
        Me.c21.HeaderText = "pnt"
        Me.c21.Name = "c21"
        Me.c21.Width = 30
        '
        'c22
        '
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c22.DefaultCellStyle = DataGridViewCellStyle22
        Me.c22.HeaderText = "pnt"
        Me.c22.Name = "c22"
        Me.c22.Width = 30
        '
        'c23
        '
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c23.DefaultCellStyle = DataGridViewCellStyle23
        Me.c23.HeaderText = "Team"
        Me.c23.Name = "c23"
        Me.c23.Width = 35
        '
        'c24
        '
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c24.DefaultCellStyle = DataGridViewCellStyle24
        Me.c24.HeaderText = ""
        Me.c24.Name = "c24"
        Me.c24.Width = 30
        '
        'c25
        '
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c25.DefaultCellStyle = DataGridViewCellStyle25
        Me.c25.HeaderText = "3a"
        Me.c25.Name = "c25"
        Me.c25.Width = 30
        '
        'c26
        '
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c26.DefaultCellStyle = DataGridViewCellStyle26
        Me.c26.HeaderText = ""
        Me.c26.Name = "c26"
        Me.c26.Width = 30
        '
        'c27
        '
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c27.DefaultCellStyle = DataGridViewCellStyle27
        Me.c27.HeaderText = "EN"
        Me.c27.Name = "c27"
        Me.c27.Width = 35
        '
        'c28
        '
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c28.DefaultCellStyle = DataGridViewCellStyle28
        Me.c28.HeaderText = ""
        Me.c28.Name = "c28"
        Me.c28.Width = 30
        '
        'c29
        '
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c29.DefaultCellStyle = DataGridViewCellStyle29
        Me.c29.HeaderText = "3b"
        Me.c29.Name = "c29"
        Me.c29.Width = 30
        '
        'c30
        '
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c30.DefaultCellStyle = DataGridViewCellStyle30
        Me.c30.HeaderText = ""
        Me.c30.Name = "c30"
        Me.c30.Width = 30
        '
        'c31
        '
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c31.DefaultCellStyle = DataGridViewCellStyle31
        Me.c31.HeaderText = "pnt"
        Me.c31.Name = "c31"
        Me.c31.Width = 30
        '
        'c32
        '
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c32.DefaultCellStyle = DataGridViewCellStyle32
        Me.c32.HeaderText = "pnt"
        Me.c32.Name = "c32"
        Me.c32.Width = 30
        '
        'c33
        '
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c33.DefaultCellStyle = DataGridViewCellStyle33
        Me.c33.HeaderText = "Team"
        Me.c33.Name = "c33"
        Me.c33.Width = 35
        '
        'c34
        '
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c34.DefaultCellStyle = DataGridViewCellStyle34
        Me.c34.HeaderText = ""
        Me.c34.Name = "c34"
        Me.c34.Width = 30
        '
        'c35
        '
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c35.DefaultCellStyle = DataGridViewCellStyle35
        Me.c35.HeaderText = "4a"
        Me.c35.Name = "c35"
        Me.c35.Width = 30
        '
        'c36
        '
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c36.DefaultCellStyle = DataGridViewCellStyle36
        Me.c36.HeaderText = ""
        Me.c36.Name = "c36"
        Me.c36.Width = 30
        '
        'c37
        '
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c37.DefaultCellStyle = DataGridViewCellStyle37
        Me.c37.HeaderText = "EN"
        Me.c37.Name = "c37"
        Me.c37.Width = 35
        '
        'c38
        '
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c38.DefaultCellStyle = DataGridViewCellStyle38
        Me.c38.HeaderText = ""
        Me.c38.Name = "c38"
        Me.c38.Width = 30
        '
        'c39
        '
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c39.DefaultCellStyle = DataGridViewCellStyle39
        Me.c39.HeaderText = "4b"
        Me.c39.Name = "c39"
        Me.c39.Width = 30
        '
        'c40
        '
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c40.DefaultCellStyle = DataGridViewCellStyle40
        Me.c40.HeaderText = ""
        Me.c40.Name = "c40"
        Me.c40.Width = 30
        '
        'c41
        '
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c41.DefaultCellStyle = DataGridViewCellStyle41
        Me.c41.HeaderText = "pnt"
        Me.c41.Name = "c41"
        Me.c41.Width = 30
        '
        'c42
        '
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c42.DefaultCellStyle = DataGridViewCellStyle42
        Me.c42.HeaderText = "pnt"
        Me.c42.Name = "c42"
        Me.c42.Width = 30
        '
        'c43
        '
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c43.DefaultCellStyle = DataGridViewCellStyle43
        Me.c43.HeaderText = "Team"
        Me.c43.Name = "c43"
        Me.c43.Width = 35
        '
        'c44
        '
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c44.DefaultCellStyle = DataGridViewCellStyle44
        Me.c44.HeaderText = ""
        Me.c44.Name = "c44"
        Me.c44.Width = 30
        '
        'c45
        '
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c45.DefaultCellStyle = DataGridViewCellStyle45
        Me.c45.HeaderText = "5a"
        Me.c45.Name = "c45"
        Me.c45.Width = 30
        '
        'c46
        '
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c46.DefaultCellStyle = DataGridViewCellStyle46
        Me.c46.HeaderText = ""
        Me.c46.Name = "c46"
        Me.c46.Width = 30
        '
        'c47
        '
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c47.DefaultCellStyle = DataGridViewCellStyle47
        Me.c47.HeaderText = "EN"
        Me.c47.Name = "c47"
        Me.c47.Width = 35
        '
        'c48
        '
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c48.DefaultCellStyle = DataGridViewCellStyle48
        Me.c48.HeaderText = ""
        Me.c48.Name = "c48"
        Me.c48.Width = 30
        '
        'c49
        '
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c49.DefaultCellStyle = DataGridViewCellStyle49
        Me.c49.HeaderText = "5b"
        Me.c49.Name = "c49"
        Me.c49.Width = 30
        '
        'c50
        '
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c50.DefaultCellStyle = DataGridViewCellStyle50
        Me.c50.HeaderText = ""
        Me.c50.Name = "c50"
        Me.c50.Width = 30
        '
        'c51
        '
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c51.DefaultCellStyle = DataGridViewCellStyle51
        Me.c51.HeaderText = "pnt"
        Me.c51.Name = "c51"
        Me.c51.Width = 30
        '
        'c52
        '
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c52.DefaultCellStyle = DataGridViewCellStyle52
        Me.c52.HeaderText = "pnt"
        Me.c52.Name = "c52"
        Me.c52.Width = 30
        '
        'c53
        '
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c53.DefaultCellStyle = DataGridViewCellStyle53
        Me.c53.HeaderText = "Team"
        Me.c53.Name = "c53"
        Me.c53.Width = 35
        '
        'c54
        '
        DataGridViewCellStyle54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c54.DefaultCellStyle = DataGridViewCellStyle54
        Me.c54.HeaderText = ""
        Me.c54.Name = "c54"
        Me.c54.Width = 30
        '
        'c55
        '
        DataGridViewCellStyle55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c55.DefaultCellStyle = DataGridViewCellStyle55
        Me.c55.HeaderText = "6a"
        Me.c55.Name = "c55"
        Me.c55.Width = 30
        '
        'c56
        '
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.c56.DefaultCellStyle = DataGridViewCellStyle56
        Me.c56.HeaderText = ""
        Me.c56.Name = "c56"
        Me.c56.Width = 30
        '
        'c57
        '
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c57.DefaultCellStyle = DataGridViewCellStyle57
        Me.c57.HeaderText = "EN"
        Me.c57.Name = "c57"
        Me.c57.Width = 35
        '
        'c58
        '
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c58.DefaultCellStyle = DataGridViewCellStyle58
        Me.c58.HeaderText = ""
        Me.c58.Name = "c58"
        Me.c58.Width = 30
        '
        'c59
        '
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c59.DefaultCellStyle = DataGridViewCellStyle59
        Me.c59.HeaderText = "6b"
        Me.c59.Name = "c59"
        Me.c59.Width = 30
        '
        'c60
        '
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c60.DefaultCellStyle = DataGridViewCellStyle60
        Me.c60.HeaderText = ""
        Me.c60.Name = "c60"
        Me.c60.Width = 30
        '
        'c61
        '
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c61.DefaultCellStyle = DataGridViewCellStyle61
        Me.c61.HeaderText = "pnt"
        Me.c61.Name = "c61"
        Me.c61.Width = 30
        '
        'c62
        '
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c62.DefaultCellStyle = DataGridViewCellStyle62
        Me.c62.HeaderText = "pnt"
        Me.c62.Name = "c62"
        Me.c62.Width = 30
        '
        'c63
        '
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c63.DefaultCellStyle = DataGridViewCellStyle63
        Me.c63.HeaderText = "Twin"
        Me.c63.Name = "c63"
        Me.c63.Width = 35
        '
        'c64
        '
        DataGridViewCellStyle64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c64.DefaultCellStyle = DataGridViewCellStyle64
        Me.c64.HeaderText = "sc1"
        Me.c64.Name = "c64"
        Me.c64.Width = 30
        '
        'c65
        '
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c65.DefaultCellStyle = DataGridViewCellStyle65
        Me.c65.HeaderText = "sc2"
        Me.c65.Name = "c65"
        Me.c65.Width = 30
        '
        'c66
        '
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c66.DefaultCellStyle = DataGridViewCellStyle66
        Me.c66.HeaderText = "sc3"
        Me.c66.Name = "c66"
        Me.c66.Width = 30
        '
        'c67
        '
        DataGridViewCellStyle67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c67.DefaultCellStyle = DataGridViewCellStyle67
        Me.c67.HeaderText = "sc4"
        Me.c67.Name = "c67"
        Me.c67.Width = 30
        '
        'c68
        '
        DataGridViewCellStyle68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c68.DefaultCellStyle = DataGridViewCellStyle68
        Me.c68.HeaderText = "sc5"
        Me.c68.Name = "c68"
        Me.c68.Width = 30
        '
        'c69
        '
        DataGridViewCellStyle69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c69.DefaultCellStyle = DataGridViewCellStyle69
        Me.c69.HeaderText = "sc6"
        Me.c69.Name = "c69"
        Me.c69.Width = 30
        '
        'c70
        '
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c70.DefaultCellStyle = DataGridViewCellStyle70
        Me.c70.HeaderText = "T.sc"
        Me.c70.Name = "c70"
        Me.c70.Width = 35
        '
        'Controleschema
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1157, 447)
        Me.Controls.Add(Me.DataGridViewtotaal)
        Me.Name = "Controleschema"
        Me.Text = "Kompleet overzicht ter controle."
        CType(Me.DataGridViewtotaal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewtotaal As System.Windows.Forms.DataGridView
    Friend WithEvents c1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c70 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
