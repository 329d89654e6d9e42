<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Scores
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Scores))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButtonSoortInvoer2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSoortInvoer1 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButtonZoekbox3 = New System.Windows.Forms.RadioButton
        Me.RadioButtonZoekbox2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonZoekbox1 = New System.Windows.Forms.RadioButton
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.MaskedTextBoxTeampunt = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBoxTegenpunt = New System.Windows.Forms.MaskedTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Teamteampunt = New System.Windows.Forms.TextBox
        Me.Tegenteampunt = New System.Windows.Forms.TextBox
        Me.Tegenspeler1punt = New System.Windows.Forms.TextBox
        Me.Teamspeler1punt = New System.Windows.Forms.TextBox
        Me.Tegenspeler2punt = New System.Windows.Forms.TextBox
        Me.Teamspeler2punt = New System.Windows.Forms.TextBox
        Me.Tegenspeler3punt = New System.Windows.Forms.TextBox
        Me.Teamspeler3punt = New System.Windows.Forms.TextBox
        Me.Teamspeler3score = New System.Windows.Forms.TextBox
        Me.Teamspeler2score = New System.Windows.Forms.TextBox
        Me.teamspeler1score = New System.Windows.Forms.TextBox
        Me.Teamteamscore = New System.Windows.Forms.TextBox
        Me.tegenspeler3score = New System.Windows.Forms.TextBox
        Me.tegenspeler2score = New System.Windows.Forms.TextBox
        Me.tegenspeler1score = New System.Windows.Forms.TextBox
        Me.tegenteamscore = New System.Windows.Forms.TextBox
        Me.Teamspeler3naam = New System.Windows.Forms.TextBox
        Me.Teamspeler2naam = New System.Windows.Forms.TextBox
        Me.Teamspeler1naam = New System.Windows.Forms.TextBox
        Me.Teamteamnaam = New System.Windows.Forms.TextBox
        Me.Tegenspeler3naam = New System.Windows.Forms.TextBox
        Me.Tegenspeler2naam = New System.Windows.Forms.TextBox
        Me.Tegenspeler1naam = New System.Windows.Forms.TextBox
        Me.Tegenteamnaam = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Naamwijzig = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Wislijst = New System.Windows.Forms.Button
        Me.BevestigInvoer = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonSoortInvoer2)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSoortInvoer1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 58)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'RadioButtonSoortInvoer2
        '
        Me.RadioButtonSoortInvoer2.AutoSize = True
        Me.RadioButtonSoortInvoer2.Location = New System.Drawing.Point(6, 32)
        Me.RadioButtonSoortInvoer2.Name = "RadioButtonSoortInvoer2"
        Me.RadioButtonSoortInvoer2.Size = New System.Drawing.Size(165, 17)
        Me.RadioButtonSoortInvoer2.TabIndex = 1
        Me.RadioButtonSoortInvoer2.TabStop = True
        Me.RadioButtonSoortInvoer2.Text = "Score invoer op Team niveau"
        Me.RadioButtonSoortInvoer2.UseVisualStyleBackColor = True
        '
        'RadioButtonSoortInvoer1
        '
        Me.RadioButtonSoortInvoer1.AutoSize = True
        Me.RadioButtonSoortInvoer1.Location = New System.Drawing.Point(6, 9)
        Me.RadioButtonSoortInvoer1.Name = "RadioButtonSoortInvoer1"
        Me.RadioButtonSoortInvoer1.Size = New System.Drawing.Size(168, 17)
        Me.RadioButtonSoortInvoer1.TabIndex = 0
        Me.RadioButtonSoortInvoer1.TabStop = True
        Me.RadioButtonSoortInvoer1.Text = "Score invoer op Speler niveau"
        Me.RadioButtonSoortInvoer1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButtonZoekbox3)
        Me.GroupBox2.Controls.Add(Me.RadioButtonZoekbox2)
        Me.GroupBox2.Controls.Add(Me.RadioButtonZoekbox1)
        Me.GroupBox2.Location = New System.Drawing.Point(200, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(269, 80)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'RadioButtonZoekbox3
        '
        Me.RadioButtonZoekbox3.AutoSize = True
        Me.RadioButtonZoekbox3.Location = New System.Drawing.Point(6, 55)
        Me.RadioButtonZoekbox3.Name = "RadioButtonZoekbox3"
        Me.RadioButtonZoekbox3.Size = New System.Drawing.Size(173, 17)
        Me.RadioButtonZoekbox3.TabIndex = 4
        Me.RadioButtonZoekbox3.TabStop = True
        Me.RadioButtonZoekbox3.Text = "Alle regels zichtbaar in zoekbox"
        Me.RadioButtonZoekbox3.UseVisualStyleBackColor = True
        '
        'RadioButtonZoekbox2
        '
        Me.RadioButtonZoekbox2.AutoSize = True
        Me.RadioButtonZoekbox2.Location = New System.Drawing.Point(6, 32)
        Me.RadioButtonZoekbox2.Name = "RadioButtonZoekbox2"
        Me.RadioButtonZoekbox2.Size = New System.Drawing.Size(262, 17)
        Me.RadioButtonZoekbox2.TabIndex = 3
        Me.RadioButtonZoekbox2.TabStop = True
        Me.RadioButtonZoekbox2.Text = "Alleen NIET ingevulde regels zichtbaar in zoekbox"
        Me.RadioButtonZoekbox2.UseVisualStyleBackColor = True
        '
        'RadioButtonZoekbox1
        '
        Me.RadioButtonZoekbox1.AutoSize = True
        Me.RadioButtonZoekbox1.Location = New System.Drawing.Point(6, 9)
        Me.RadioButtonZoekbox1.Name = "RadioButtonZoekbox1"
        Me.RadioButtonZoekbox1.Size = New System.Drawing.Size(234, 17)
        Me.RadioButtonZoekbox1.TabIndex = 2
        Me.RadioButtonZoekbox1.TabStop = True
        Me.RadioButtonZoekbox1.Text = "Alleen ingevulde regels zichtbaar in zoekbox"
        Me.RadioButtonZoekbox1.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown1.Location = New System.Drawing.Point(322, 101)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(33, 26)
        Me.NumericUpDown1.TabIndex = 5
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(168, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Score invoer in ronde:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(11, 130)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(457, 10)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Kies hier uw speler of team:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(56, 269)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Team:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(46, 294)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Speler 1:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(46, 319)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Speler 2:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(46, 344)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Speler 3:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(375, 344)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = ":Speler 3"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(375, 319)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = ":Speler 2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(375, 294)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = ":Speler 1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(375, 269)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = ":Team"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(375, 246)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Tegen:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(152, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Uitslag:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(56, 246)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Team:"
        '
        'MaskedTextBoxTeampunt
        '
        Me.MaskedTextBoxTeampunt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBoxTeampunt.Location = New System.Drawing.Point(200, 191)
        Me.MaskedTextBoxTeampunt.Mask = "00"
        Me.MaskedTextBoxTeampunt.Name = "MaskedTextBoxTeampunt"
        Me.MaskedTextBoxTeampunt.PromptChar = Global.Microsoft.VisualBasic.ChrW(46)
        Me.MaskedTextBoxTeampunt.ResetOnPrompt = False
        Me.MaskedTextBoxTeampunt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaskedTextBoxTeampunt.Size = New System.Drawing.Size(30, 29)
        Me.MaskedTextBoxTeampunt.TabIndex = 7
        '
        'MaskedTextBoxTegenpunt
        '
        Me.MaskedTextBoxTegenpunt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBoxTegenpunt.Location = New System.Drawing.Point(266, 191)
        Me.MaskedTextBoxTegenpunt.Mask = "00"
        Me.MaskedTextBoxTegenpunt.Name = "MaskedTextBoxTegenpunt"
        Me.MaskedTextBoxTegenpunt.PromptChar = Global.Microsoft.VisualBasic.ChrW(46)
        Me.MaskedTextBoxTegenpunt.Size = New System.Drawing.Size(30, 29)
        Me.MaskedTextBoxTegenpunt.TabIndex = 8
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(241, 192)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 25)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "-"
        '
        'Teamteampunt
        '
        Me.Teamteampunt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Teamteampunt.Enabled = False
        Me.Teamteampunt.Location = New System.Drawing.Point(144, 266)
        Me.Teamteampunt.Name = "Teamteampunt"
        Me.Teamteampunt.Size = New System.Drawing.Size(37, 20)
        Me.Teamteampunt.TabIndex = 22
        '
        'Tegenteampunt
        '
        Me.Tegenteampunt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Tegenteampunt.Enabled = False
        Me.Tegenteampunt.Location = New System.Drawing.Point(289, 266)
        Me.Tegenteampunt.Name = "Tegenteampunt"
        Me.Tegenteampunt.Size = New System.Drawing.Size(37, 20)
        Me.Tegenteampunt.TabIndex = 23
        '
        'Tegenspeler1punt
        '
        Me.Tegenspeler1punt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Tegenspeler1punt.Enabled = False
        Me.Tegenspeler1punt.Location = New System.Drawing.Point(289, 291)
        Me.Tegenspeler1punt.Name = "Tegenspeler1punt"
        Me.Tegenspeler1punt.Size = New System.Drawing.Size(37, 20)
        Me.Tegenspeler1punt.TabIndex = 25
        '
        'Teamspeler1punt
        '
        Me.Teamspeler1punt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Teamspeler1punt.Enabled = False
        Me.Teamspeler1punt.Location = New System.Drawing.Point(144, 291)
        Me.Teamspeler1punt.Name = "Teamspeler1punt"
        Me.Teamspeler1punt.Size = New System.Drawing.Size(37, 20)
        Me.Teamspeler1punt.TabIndex = 24
        '
        'Tegenspeler2punt
        '
        Me.Tegenspeler2punt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Tegenspeler2punt.Enabled = False
        Me.Tegenspeler2punt.Location = New System.Drawing.Point(289, 316)
        Me.Tegenspeler2punt.Name = "Tegenspeler2punt"
        Me.Tegenspeler2punt.Size = New System.Drawing.Size(37, 20)
        Me.Tegenspeler2punt.TabIndex = 27
        '
        'Teamspeler2punt
        '
        Me.Teamspeler2punt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Teamspeler2punt.Enabled = False
        Me.Teamspeler2punt.Location = New System.Drawing.Point(144, 316)
        Me.Teamspeler2punt.Name = "Teamspeler2punt"
        Me.Teamspeler2punt.Size = New System.Drawing.Size(37, 20)
        Me.Teamspeler2punt.TabIndex = 26
        '
        'Tegenspeler3punt
        '
        Me.Tegenspeler3punt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Tegenspeler3punt.Enabled = False
        Me.Tegenspeler3punt.Location = New System.Drawing.Point(289, 341)
        Me.Tegenspeler3punt.Name = "Tegenspeler3punt"
        Me.Tegenspeler3punt.Size = New System.Drawing.Size(37, 20)
        Me.Tegenspeler3punt.TabIndex = 29
        '
        'Teamspeler3punt
        '
        Me.Teamspeler3punt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Teamspeler3punt.Enabled = False
        Me.Teamspeler3punt.Location = New System.Drawing.Point(144, 341)
        Me.Teamspeler3punt.Name = "Teamspeler3punt"
        Me.Teamspeler3punt.Size = New System.Drawing.Size(37, 20)
        Me.Teamspeler3punt.TabIndex = 28
        '
        'Teamspeler3score
        '
        Me.Teamspeler3score.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Teamspeler3score.Enabled = False
        Me.Teamspeler3score.Location = New System.Drawing.Point(187, 341)
        Me.Teamspeler3score.Name = "Teamspeler3score"
        Me.Teamspeler3score.Size = New System.Drawing.Size(37, 20)
        Me.Teamspeler3score.TabIndex = 33
        '
        'Teamspeler2score
        '
        Me.Teamspeler2score.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Teamspeler2score.Enabled = False
        Me.Teamspeler2score.Location = New System.Drawing.Point(187, 316)
        Me.Teamspeler2score.Name = "Teamspeler2score"
        Me.Teamspeler2score.Size = New System.Drawing.Size(37, 20)
        Me.Teamspeler2score.TabIndex = 32
        '
        'teamspeler1score
        '
        Me.teamspeler1score.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.teamspeler1score.Enabled = False
        Me.teamspeler1score.Location = New System.Drawing.Point(187, 291)
        Me.teamspeler1score.Name = "teamspeler1score"
        Me.teamspeler1score.Size = New System.Drawing.Size(37, 20)
        Me.teamspeler1score.TabIndex = 31
        '
        'Teamteamscore
        '
        Me.Teamteamscore.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Teamteamscore.Enabled = False
        Me.Teamteamscore.Location = New System.Drawing.Point(187, 266)
        Me.Teamteamscore.Name = "Teamteamscore"
        Me.Teamteamscore.Size = New System.Drawing.Size(37, 20)
        Me.Teamteamscore.TabIndex = 30
        '
        'tegenspeler3score
        '
        Me.tegenspeler3score.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tegenspeler3score.Enabled = False
        Me.tegenspeler3score.Location = New System.Drawing.Point(246, 341)
        Me.tegenspeler3score.Name = "tegenspeler3score"
        Me.tegenspeler3score.Size = New System.Drawing.Size(37, 20)
        Me.tegenspeler3score.TabIndex = 37
        '
        'tegenspeler2score
        '
        Me.tegenspeler2score.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tegenspeler2score.Enabled = False
        Me.tegenspeler2score.Location = New System.Drawing.Point(246, 316)
        Me.tegenspeler2score.Name = "tegenspeler2score"
        Me.tegenspeler2score.Size = New System.Drawing.Size(37, 20)
        Me.tegenspeler2score.TabIndex = 36
        '
        'tegenspeler1score
        '
        Me.tegenspeler1score.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tegenspeler1score.Enabled = False
        Me.tegenspeler1score.Location = New System.Drawing.Point(246, 291)
        Me.tegenspeler1score.Name = "tegenspeler1score"
        Me.tegenspeler1score.Size = New System.Drawing.Size(37, 20)
        Me.tegenspeler1score.TabIndex = 35
        '
        'tegenteamscore
        '
        Me.tegenteamscore.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tegenteamscore.Enabled = False
        Me.tegenteamscore.Location = New System.Drawing.Point(246, 266)
        Me.tegenteamscore.Name = "tegenteamscore"
        Me.tegenteamscore.Size = New System.Drawing.Size(37, 20)
        Me.tegenteamscore.TabIndex = 34
        '
        'Teamspeler3naam
        '
        Me.Teamspeler3naam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Teamspeler3naam.Enabled = False
        Me.Teamspeler3naam.Location = New System.Drawing.Point(101, 341)
        Me.Teamspeler3naam.Name = "Teamspeler3naam"
        Me.Teamspeler3naam.Size = New System.Drawing.Size(37, 20)
        Me.Teamspeler3naam.TabIndex = 41
        '
        'Teamspeler2naam
        '
        Me.Teamspeler2naam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Teamspeler2naam.Enabled = False
        Me.Teamspeler2naam.Location = New System.Drawing.Point(101, 316)
        Me.Teamspeler2naam.Name = "Teamspeler2naam"
        Me.Teamspeler2naam.Size = New System.Drawing.Size(37, 20)
        Me.Teamspeler2naam.TabIndex = 40
        '
        'Teamspeler1naam
        '
        Me.Teamspeler1naam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Teamspeler1naam.Enabled = False
        Me.Teamspeler1naam.Location = New System.Drawing.Point(101, 291)
        Me.Teamspeler1naam.Name = "Teamspeler1naam"
        Me.Teamspeler1naam.Size = New System.Drawing.Size(37, 20)
        Me.Teamspeler1naam.TabIndex = 39
        '
        'Teamteamnaam
        '
        Me.Teamteamnaam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Teamteamnaam.Enabled = False
        Me.Teamteamnaam.Location = New System.Drawing.Point(101, 266)
        Me.Teamteamnaam.Name = "Teamteamnaam"
        Me.Teamteamnaam.Size = New System.Drawing.Size(37, 20)
        Me.Teamteamnaam.TabIndex = 38
        '
        'Tegenspeler3naam
        '
        Me.Tegenspeler3naam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Tegenspeler3naam.Enabled = False
        Me.Tegenspeler3naam.Location = New System.Drawing.Point(332, 341)
        Me.Tegenspeler3naam.Name = "Tegenspeler3naam"
        Me.Tegenspeler3naam.Size = New System.Drawing.Size(37, 20)
        Me.Tegenspeler3naam.TabIndex = 45
        '
        'Tegenspeler2naam
        '
        Me.Tegenspeler2naam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Tegenspeler2naam.Enabled = False
        Me.Tegenspeler2naam.Location = New System.Drawing.Point(332, 316)
        Me.Tegenspeler2naam.Name = "Tegenspeler2naam"
        Me.Tegenspeler2naam.Size = New System.Drawing.Size(37, 20)
        Me.Tegenspeler2naam.TabIndex = 44
        '
        'Tegenspeler1naam
        '
        Me.Tegenspeler1naam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Tegenspeler1naam.Enabled = False
        Me.Tegenspeler1naam.Location = New System.Drawing.Point(332, 291)
        Me.Tegenspeler1naam.Name = "Tegenspeler1naam"
        Me.Tegenspeler1naam.Size = New System.Drawing.Size(37, 20)
        Me.Tegenspeler1naam.TabIndex = 43
        '
        'Tegenteamnaam
        '
        Me.Tegenteamnaam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Tegenteamnaam.Enabled = False
        Me.Tegenteamnaam.Location = New System.Drawing.Point(332, 266)
        Me.Tegenteamnaam.Name = "Tegenteamnaam"
        Me.Tegenteamnaam.Size = New System.Drawing.Size(37, 20)
        Me.Tegenteamnaam.TabIndex = 42
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(98, 246)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Naam:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(141, 246)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 13)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "Punten:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(184, 246)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 13)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "Score:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(243, 246)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "Score:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(286, 246)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 13)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "Punten:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(329, 246)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 13)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = "Naam:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(15, 367)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(457, 10)
        Me.GroupBox4.TabIndex = 52
        Me.GroupBox4.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.CausesValidation = False
        Me.Label21.Location = New System.Drawing.Point(138, 386)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(211, 13)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "Bekijk openstaande scores  per speelronde"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(67, 402)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 13)
        Me.Label22.TabIndex = 60
        Me.Label22.Text = "Ronde 1:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(67, 427)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 13)
        Me.Label23.TabIndex = 61
        Me.Label23.Text = "Ronde 2:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(67, 452)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 13)
        Me.Label24.TabIndex = 62
        Me.Label24.Text = "Ronde 3:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(67, 477)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(51, 13)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "Ronde 4:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(67, 502)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(51, 13)
        Me.Label26.TabIndex = 64
        Me.Label26.Text = "Ronde 5:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(67, 527)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(51, 13)
        Me.Label27.TabIndex = 65
        Me.Label27.Text = "Ronde 6:"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox5.ForeColor = System.Drawing.Color.Black
        Me.TextBox5.Location = New System.Drawing.Point(369, 402)
        Me.TextBox5.MaxLength = 3
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(25, 20)
        Me.TextBox5.TabIndex = 66
        Me.TextBox5.TabStop = False
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox6.ForeColor = System.Drawing.Color.Black
        Me.TextBox6.Location = New System.Drawing.Point(369, 427)
        Me.TextBox6.MaxLength = 3
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(25, 20)
        Me.TextBox6.TabIndex = 67
        Me.TextBox6.TabStop = False
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(369, 452)
        Me.TextBox7.MaxLength = 3
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(25, 20)
        Me.TextBox7.TabIndex = 68
        Me.TextBox7.TabStop = False
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(369, 477)
        Me.TextBox8.MaxLength = 3
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(25, 20)
        Me.TextBox8.TabIndex = 71
        Me.TextBox8.TabStop = False
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(369, 502)
        Me.TextBox9.MaxLength = 3
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(25, 20)
        Me.TextBox9.TabIndex = 70
        Me.TextBox9.TabStop = False
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox10.ForeColor = System.Drawing.Color.Black
        Me.TextBox10.Location = New System.Drawing.Point(369, 527)
        Me.TextBox10.MaxLength = 3
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(25, 20)
        Me.TextBox10.TabIndex = 69
        Me.TextBox10.TabStop = False
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label28.Location = New System.Drawing.Point(386, 146)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 13)
        Me.Label28.TabIndex = 72
        Me.Label28.Text = "Status"
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label29.Location = New System.Drawing.Point(429, 146)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(0, 13)
        Me.Label29.TabIndex = 73
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(124, 402)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(239, 21)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 10
        Me.ComboBox1.Text = "Zoek"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(124, 427)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(239, 21)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 11
        Me.ComboBox2.Text = "Zoek"
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(124, 452)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(239, 21)
        Me.ComboBox3.Sorted = True
        Me.ComboBox3.TabIndex = 12
        Me.ComboBox3.Text = "Zoek"
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(124, 477)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(239, 21)
        Me.ComboBox4.Sorted = True
        Me.ComboBox4.TabIndex = 13
        Me.ComboBox4.Text = "Zoek"
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(124, 502)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(239, 21)
        Me.ComboBox5.Sorted = True
        Me.ComboBox5.TabIndex = 14
        Me.ComboBox5.Text = "Zoek"
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(124, 527)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(239, 21)
        Me.ComboBox6.Sorted = True
        Me.ComboBox6.TabIndex = 15
        Me.ComboBox6.Text = "Zoek"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(161, 146)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(202, 21)
        Me.ComboBox7.Sorted = True
        Me.ComboBox7.TabIndex = 6
        Me.ComboBox7.Text = "Zoek"
        '
        'Naamwijzig
        '
        Me.Naamwijzig.Image = Global.WindowsApplication1.My.Resources.Resources.player
        Me.Naamwijzig.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Naamwijzig.Location = New System.Drawing.Point(246, 554)
        Me.Naamwijzig.Name = "Naamwijzig"
        Me.Naamwijzig.Size = New System.Drawing.Size(202, 34)
        Me.Naamwijzig.TabIndex = 76
        Me.Naamwijzig.Text = "Namen en scores wijzigen"
        Me.Naamwijzig.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Naamwijzig.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = Global.WindowsApplication1.My.Resources.Resources.lock
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(22, 554)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(202, 34)
        Me.Button1.TabIndex = 75
        Me.Button1.Text = "Handmatig blokkeren/vrijgeven"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Wislijst
        '
        Me.Wislijst.Image = CType(resources.GetObject("Wislijst.Image"), System.Drawing.Image)
        Me.Wislijst.Location = New System.Drawing.Point(118, 192)
        Me.Wislijst.Name = "Wislijst"
        Me.Wislijst.Size = New System.Drawing.Size(28, 26)
        Me.Wislijst.TabIndex = 74
        Me.Wislijst.UseVisualStyleBackColor = True
        '
        'BevestigInvoer
        '
        Me.BevestigInvoer.Image = Global.WindowsApplication1.My.Resources.Resources.check
        Me.BevestigInvoer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BevestigInvoer.Location = New System.Drawing.Point(332, 189)
        Me.BevestigInvoer.Name = "BevestigInvoer"
        Me.BevestigInvoer.Size = New System.Drawing.Size(123, 34)
        Me.BevestigInvoer.TabIndex = 9
        Me.BevestigInvoer.Text = "Bevestig invoer"
        Me.BevestigInvoer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BevestigInvoer.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(18, 76)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(131, 17)
        Me.CheckBox1.TabIndex = 77
        Me.CheckBox1.Text = "Geen negatieve score"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(197, 175)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(37, 13)
        Me.Label30.TabIndex = 78
        Me.Label30.Text = "Speler"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(266, 175)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 13)
        Me.Label31.TabIndex = 79
        Me.Label31.Text = "Tegenpartij"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(15, 106)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(71, 13)
        Me.Label32.TabIndex = 80
        Me.Label32.Text = "Max. score = "
        '
        'Scores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(483, 602)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Naamwijzig)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Wislijst)
        Me.Controls.Add(Me.BevestigInvoer)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Tegenspeler3naam)
        Me.Controls.Add(Me.Tegenspeler2naam)
        Me.Controls.Add(Me.Tegenspeler1naam)
        Me.Controls.Add(Me.Tegenteamnaam)
        Me.Controls.Add(Me.Teamspeler3naam)
        Me.Controls.Add(Me.Teamspeler2naam)
        Me.Controls.Add(Me.Teamspeler1naam)
        Me.Controls.Add(Me.Teamteamnaam)
        Me.Controls.Add(Me.tegenspeler3score)
        Me.Controls.Add(Me.tegenspeler2score)
        Me.Controls.Add(Me.tegenspeler1score)
        Me.Controls.Add(Me.tegenteamscore)
        Me.Controls.Add(Me.Teamspeler3score)
        Me.Controls.Add(Me.Teamspeler2score)
        Me.Controls.Add(Me.teamspeler1score)
        Me.Controls.Add(Me.Teamteamscore)
        Me.Controls.Add(Me.Tegenspeler3punt)
        Me.Controls.Add(Me.Teamspeler3punt)
        Me.Controls.Add(Me.Tegenspeler2punt)
        Me.Controls.Add(Me.Teamspeler2punt)
        Me.Controls.Add(Me.Tegenspeler1punt)
        Me.Controls.Add(Me.Teamspeler1punt)
        Me.Controls.Add(Me.Tegenteampunt)
        Me.Controls.Add(Me.Teamteampunt)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.MaskedTextBoxTegenpunt)
        Me.Controls.Add(Me.MaskedTextBoxTeampunt)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Scores"
        Me.Text = "Score invoer scherm"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonSoortInvoer2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSoortInvoer1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonZoekbox3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZoekbox2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZoekbox1 As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBoxTeampunt As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxTegenpunt As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Teamteampunt As System.Windows.Forms.TextBox
    Friend WithEvents Tegenteampunt As System.Windows.Forms.TextBox
    Friend WithEvents Tegenspeler1punt As System.Windows.Forms.TextBox
    Friend WithEvents Teamspeler1punt As System.Windows.Forms.TextBox
    Friend WithEvents Tegenspeler2punt As System.Windows.Forms.TextBox
    Friend WithEvents Teamspeler2punt As System.Windows.Forms.TextBox
    Friend WithEvents Tegenspeler3punt As System.Windows.Forms.TextBox
    Friend WithEvents Teamspeler3punt As System.Windows.Forms.TextBox
    Friend WithEvents Teamspeler3score As System.Windows.Forms.TextBox
    Friend WithEvents Teamspeler2score As System.Windows.Forms.TextBox
    Friend WithEvents teamspeler1score As System.Windows.Forms.TextBox
    Friend WithEvents Teamteamscore As System.Windows.Forms.TextBox
    Friend WithEvents tegenspeler3score As System.Windows.Forms.TextBox
    Friend WithEvents tegenspeler2score As System.Windows.Forms.TextBox
    Friend WithEvents tegenspeler1score As System.Windows.Forms.TextBox
    Friend WithEvents tegenteamscore As System.Windows.Forms.TextBox
    Friend WithEvents Teamspeler3naam As System.Windows.Forms.TextBox
    Friend WithEvents Teamspeler2naam As System.Windows.Forms.TextBox
    Friend WithEvents Teamspeler1naam As System.Windows.Forms.TextBox
    Friend WithEvents Teamteamnaam As System.Windows.Forms.TextBox
    Friend WithEvents Tegenspeler3naam As System.Windows.Forms.TextBox
    Friend WithEvents Tegenspeler2naam As System.Windows.Forms.TextBox
    Friend WithEvents Tegenspeler1naam As System.Windows.Forms.TextBox
    Friend WithEvents Tegenteamnaam As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents BevestigInvoer As System.Windows.Forms.Button
    Friend WithEvents Wislijst As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Naamwijzig As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
End Class
