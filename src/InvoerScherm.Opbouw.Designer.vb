Partial Class InvoerScherm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InvoerScherm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxNaam = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxMixen = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxSpel = New System.Windows.Forms.ComboBox()
        Me.LabelSpel = New System.Windows.Forms.Label()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.ComboBoxLijst = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TrackBarWedstrijden = New System.Windows.Forms.TrackBar()
        Me.AantalWedstrijden = New System.Windows.Forms.Label()
        Me.Tussenlijst = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TussenbuttonAdd = New System.Windows.Forms.Button()
        Me.DeelnemersLijst1 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LijstNaam6 = New System.Windows.Forms.ComboBox()
        Me.LijstNaam5 = New System.Windows.Forms.ComboBox()
        Me.LijstNaam4 = New System.Windows.Forms.ComboBox()
        Me.LijstNaam3 = New System.Windows.Forms.ComboBox()
        Me.LijstNaam2 = New System.Windows.Forms.ComboBox()
        Me.LijstNaam1 = New System.Windows.Forms.ComboBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Deelnemerslijst6 = New System.Windows.Forms.ComboBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Deelnemerslijst5 = New System.Windows.Forms.ComboBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Deelnemerslijst4 = New System.Windows.Forms.ComboBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Deelnemerslijst3 = New System.Windows.Forms.ComboBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Deelnemerslijst2 = New System.Windows.Forms.ComboBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.statusscherm = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboboxAfwijk = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Wislijst = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        CType(Me.TrackBarWedstrijden, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Namen of teams?"
        '
        'ComboBoxNaam
        '
        Me.ComboBoxNaam.BackColor = System.Drawing.Color.Azure
        Me.ComboBoxNaam.FormattingEnabled = True
        Me.ComboBoxNaam.Items.AddRange(New Object() {"Naam", "Team"})
        Me.ComboBoxNaam.Location = New System.Drawing.Point(132, 194)
        Me.ComboBoxNaam.Name = "ComboBoxNaam"
        Me.ComboBoxNaam.Size = New System.Drawing.Size(115, 21)
        Me.ComboBoxNaam.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 292)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(210, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Hoeveel speelronden spelen we?"
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.Azure
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Alleen de eerste keer mixen", "Elke wedstrijd nieuwe teams maken"})
        Me.ComboBox4.Location = New System.Drawing.Point(12, 442)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(234, 21)
        Me.ComboBox4.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 423)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(234, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "1x mixen of elke speelronde opnieuw?"
        '
        'ComboBoxMixen
        '
        Me.ComboBoxMixen.BackColor = System.Drawing.Color.Azure
        Me.ComboBoxMixen.FormattingEnabled = True
        Me.ComboBoxMixen.Items.AddRange(New Object() {"Willekeurig mixen", "Namen uit 1 lijst mixen", "Namen van lijsten samen mixen"})
        Me.ComboBoxMixen.Location = New System.Drawing.Point(12, 389)
        Me.ComboBoxMixen.Name = "ComboBoxMixen"
        Me.ComboBoxMixen.Size = New System.Drawing.Size(234, 21)
        Me.ComboBoxMixen.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 370)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(216, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Hoe de spelers mixen naar teams?"
        '
        'ComboBoxSpel
        '
        Me.ComboBoxSpel.BackColor = System.Drawing.Color.Azure
        Me.ComboBoxSpel.FormattingEnabled = True
        Me.ComboBoxSpel.Items.AddRange(New Object() {"Tete a Tete", "Doublette", "Triplette"})
        Me.ComboBoxSpel.Location = New System.Drawing.Point(99, 163)
        Me.ComboBoxSpel.Name = "ComboBoxSpel"
        Me.ComboBoxSpel.Size = New System.Drawing.Size(148, 21)
        Me.ComboBoxSpel.TabIndex = 5
        '
        'LabelSpel
        '
        Me.LabelSpel.AutoSize = True
        Me.LabelSpel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpel.Location = New System.Drawing.Point(12, 164)
        Me.LabelSpel.Name = "LabelSpel"
        Me.LabelSpel.Size = New System.Drawing.Size(72, 16)
        Me.LabelSpel.TabIndex = 0
        Me.LabelSpel.Text = "Soort spel:"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(265, 92)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(175, 439)
        Me.CheckedListBox1.Sorted = True
        Me.CheckedListBox1.TabIndex = 13
        '
        'ComboBoxLijst
        '
        Me.ComboBoxLijst.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.ComboBoxLijst.CausesValidation = False
        Me.ComboBoxLijst.FormattingEnabled = True
        Me.ComboBoxLijst.Location = New System.Drawing.Point(265, 60)
        Me.ComboBoxLijst.Name = "ComboBoxLijst"
        Me.ComboBoxLijst.Size = New System.Drawing.Size(175, 21)
        Me.ComboBoxLijst.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(262, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Kies hier een bestaande lijst"
        '
        'TrackBarWedstrijden
        '
        Me.TrackBarWedstrijden.Location = New System.Drawing.Point(9, 311)
        Me.TrackBarWedstrijden.Maximum = 6
        Me.TrackBarWedstrijden.Minimum = 1
        Me.TrackBarWedstrijden.Name = "TrackBarWedstrijden"
        Me.TrackBarWedstrijden.Size = New System.Drawing.Size(219, 45)
        Me.TrackBarWedstrijden.TabIndex = 6
        Me.TrackBarWedstrijden.Value = 3
        '
        'AantalWedstrijden
        '
        Me.AantalWedstrijden.AutoSize = True
        Me.AantalWedstrijden.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AantalWedstrijden.Location = New System.Drawing.Point(234, 311)
        Me.AantalWedstrijden.Name = "AantalWedstrijden"
        Me.AantalWedstrijden.Size = New System.Drawing.Size(16, 18)
        Me.AantalWedstrijden.TabIndex = 0
        Me.AantalWedstrijden.Text = "3"
        '
        'Tussenlijst
        '
        Me.Tussenlijst.AcceptsReturn = True
        Me.Tussenlijst.Location = New System.Drawing.Point(473, 60)
        Me.Tussenlijst.Multiline = True
        Me.Tussenlijst.Name = "Tussenlijst"
        Me.Tussenlijst.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Tussenlijst.Size = New System.Drawing.Size(175, 471)
        Me.Tussenlijst.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(470, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Of vul hier de namen in."
        '
        'TussenbuttonAdd
        '
        Me.TussenbuttonAdd.Location = New System.Drawing.Point(446, 60)
        Me.TussenbuttonAdd.Name = "TussenbuttonAdd"
        Me.TussenbuttonAdd.Size = New System.Drawing.Size(17, 51)
        Me.TussenbuttonAdd.TabIndex = 32
        Me.TussenbuttonAdd.Text = "> > >"
        Me.TussenbuttonAdd.UseVisualStyleBackColor = True
        '
        'DeelnemersLijst1
        '
        Me.DeelnemersLijst1.FormattingEnabled = True
        Me.DeelnemersLijst1.Location = New System.Drawing.Point(75, 51)
        Me.DeelnemersLijst1.Name = "DeelnemersLijst1"
        Me.DeelnemersLijst1.Size = New System.Drawing.Size(175, 21)
        Me.DeelnemersLijst1.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(741, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(195, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Check hier eerst de actieve lijst."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LijstNaam6)
        Me.GroupBox1.Controls.Add(Me.LijstNaam5)
        Me.GroupBox1.Controls.Add(Me.LijstNaam4)
        Me.GroupBox1.Controls.Add(Me.LijstNaam3)
        Me.GroupBox1.Controls.Add(Me.LijstNaam2)
        Me.GroupBox1.Controls.Add(Me.LijstNaam1)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Deelnemerslijst6)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Deelnemerslijst5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Deelnemerslijst4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Deelnemerslijst3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Deelnemerslijst2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.DeelnemersLijst1)
        Me.GroupBox1.Location = New System.Drawing.Point(687, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(311, 442)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'LijstNaam6
        '
        Me.LijstNaam6.FormattingEnabled = True
        Me.LijstNaam6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.LijstNaam6.Location = New System.Drawing.Point(256, 401)
        Me.LijstNaam6.Name = "LijstNaam6"
        Me.LijstNaam6.Size = New System.Drawing.Size(39, 21)
        Me.LijstNaam6.Sorted = True
        Me.LijstNaam6.TabIndex = 27
        '
        'LijstNaam5
        '
        Me.LijstNaam5.FormattingEnabled = True
        Me.LijstNaam5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.LijstNaam5.Location = New System.Drawing.Point(256, 331)
        Me.LijstNaam5.Name = "LijstNaam5"
        Me.LijstNaam5.Size = New System.Drawing.Size(39, 21)
        Me.LijstNaam5.Sorted = True
        Me.LijstNaam5.TabIndex = 25
        '
        'LijstNaam4
        '
        Me.LijstNaam4.FormattingEnabled = True
        Me.LijstNaam4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.LijstNaam4.Location = New System.Drawing.Point(256, 261)
        Me.LijstNaam4.Name = "LijstNaam4"
        Me.LijstNaam4.Size = New System.Drawing.Size(39, 21)
        Me.LijstNaam4.Sorted = True
        Me.LijstNaam4.TabIndex = 23
        '
        'LijstNaam3
        '
        Me.LijstNaam3.FormattingEnabled = True
        Me.LijstNaam3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.LijstNaam3.Location = New System.Drawing.Point(256, 191)
        Me.LijstNaam3.Name = "LijstNaam3"
        Me.LijstNaam3.Size = New System.Drawing.Size(39, 21)
        Me.LijstNaam3.Sorted = True
        Me.LijstNaam3.TabIndex = 21
        '
        'LijstNaam2
        '
        Me.LijstNaam2.FormattingEnabled = True
        Me.LijstNaam2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.LijstNaam2.Location = New System.Drawing.Point(256, 121)
        Me.LijstNaam2.Name = "LijstNaam2"
        Me.LijstNaam2.Size = New System.Drawing.Size(39, 21)
        Me.LijstNaam2.Sorted = True
        Me.LijstNaam2.TabIndex = 19
        '
        'LijstNaam1
        '
        Me.LijstNaam1.FormattingEnabled = True
        Me.LijstNaam1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.LijstNaam1.Location = New System.Drawing.Point(256, 51)
        Me.LijstNaam1.Name = "LijstNaam1"
        Me.LijstNaam1.Size = New System.Drawing.Size(39, 21)
        Me.LijstNaam1.Sorted = True
        Me.LijstNaam1.TabIndex = 17
        '
        'Button17
        '
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.Location = New System.Drawing.Point(75, 370)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(28, 26)
        Me.Button17.TabIndex = 45
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.Location = New System.Drawing.Point(75, 299)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(28, 26)
        Me.Button16.TabIndex = 44
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.Location = New System.Drawing.Point(75, 229)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(28, 26)
        Me.Button15.TabIndex = 43
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.Location = New System.Drawing.Point(75, 159)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(28, 26)
        Me.Button14.TabIndex = 42
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.Location = New System.Drawing.Point(75, 89)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(28, 26)
        Me.Button13.TabIndex = 41
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(75, 19)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(28, 26)
        Me.Button12.TabIndex = 40
        Me.Button12.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(17, 401)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton6.TabIndex = 25
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Actief"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(109, 370)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(28, 26)
        Me.Button6.TabIndex = 39
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Deelnemerslijst6
        '
        Me.Deelnemerslijst6.FormattingEnabled = True
        Me.Deelnemerslijst6.Location = New System.Drawing.Point(75, 402)
        Me.Deelnemerslijst6.Name = "Deelnemerslijst6"
        Me.Deelnemerslijst6.Size = New System.Drawing.Size(175, 21)
        Me.Deelnemerslijst6.TabIndex = 26
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(17, 331)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton5.TabIndex = 23
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Actief"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(109, 299)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(28, 26)
        Me.Button5.TabIndex = 38
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Deelnemerslijst5
        '
        Me.Deelnemerslijst5.FormattingEnabled = True
        Me.Deelnemerslijst5.Location = New System.Drawing.Point(75, 331)
        Me.Deelnemerslijst5.Name = "Deelnemerslijst5"
        Me.Deelnemerslijst5.Size = New System.Drawing.Size(175, 21)
        Me.Deelnemerslijst5.TabIndex = 24
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(17, 261)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton4.TabIndex = 21
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Actief"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(109, 229)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(28, 26)
        Me.Button4.TabIndex = 37
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Deelnemerslijst4
        '
        Me.Deelnemerslijst4.FormattingEnabled = True
        Me.Deelnemerslijst4.Location = New System.Drawing.Point(75, 261)
        Me.Deelnemerslijst4.Name = "Deelnemerslijst4"
        Me.Deelnemerslijst4.Size = New System.Drawing.Size(175, 21)
        Me.Deelnemerslijst4.TabIndex = 22
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(17, 191)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton3.TabIndex = 19
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Actief"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(109, 159)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 26)
        Me.Button3.TabIndex = 36
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Deelnemerslijst3
        '
        Me.Deelnemerslijst3.FormattingEnabled = True
        Me.Deelnemerslijst3.Location = New System.Drawing.Point(75, 191)
        Me.Deelnemerslijst3.Name = "Deelnemerslijst3"
        Me.Deelnemerslijst3.Size = New System.Drawing.Size(175, 21)
        Me.Deelnemerslijst3.TabIndex = 20
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(17, 121)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton2.TabIndex = 17
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Actief"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(109, 89)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 26)
        Me.Button2.TabIndex = 35
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Deelnemerslijst2
        '
        Me.Deelnemerslijst2.FormattingEnabled = True
        Me.Deelnemerslijst2.Location = New System.Drawing.Point(75, 121)
        Me.Deelnemerslijst2.Name = "Deelnemerslijst2"
        Me.Deelnemerslijst2.Size = New System.Drawing.Size(175, 21)
        Me.Deelnemerslijst2.TabIndex = 18
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(17, 51)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton1.TabIndex = 15
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Actief"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(109, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 26)
        Me.Button1.TabIndex = 34
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(654, 60)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(17, 51)
        Me.Button7.TabIndex = 33
        Me.Button7.Text = "> > >"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Azure
        Me.TextBox1.Location = New System.Drawing.Point(15, 128)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(234, 20)
        Me.TextBox1.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(157, 16)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Hoe heet dit evenement?"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(855, 495)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(143, 32)
        Me.Button9.TabIndex = 27
        Me.Button9.Text = "Maak teams automatisch"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'statusscherm
        '
        Me.statusscherm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.statusscherm.Location = New System.Drawing.Point(132, 537)
        Me.statusscherm.Name = "statusscherm"
        Me.statusscherm.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.statusscherm.Size = New System.Drawing.Size(871, 20)
        Me.statusscherm.TabIndex = 27
        Me.statusscherm.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(15, 541)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 16)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Statusscherm:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 229)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 16)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Afwijkende teams ?"
        '
        'ComboboxAfwijk
        '
        Me.ComboboxAfwijk.BackColor = System.Drawing.Color.Azure
        Me.ComboboxAfwijk.FormattingEnabled = True
        Me.ComboboxAfwijk.Items.AddRange(New Object() {"Ja", "Nee"})
        Me.ComboboxAfwijk.Location = New System.Drawing.Point(147, 224)
        Me.ComboboxAfwijk.Name = "ComboboxAfwijk"
        Me.ComboboxAfwijk.Size = New System.Drawing.Size(99, 21)
        Me.ComboboxAfwijk.TabIndex = 8
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Beige
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(15, 79)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(234, 21)
        Me.ComboBox1.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 476)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(230, 16)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Hoe de teams mixen in speelronden?"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.SeaShell
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Alles willekeurig mixen", "1 lijst speelt onderling tegen elkaar", "lijst A speelt tegen lijst B"})
        Me.ComboBox2.Location = New System.Drawing.Point(9, 495)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(234, 21)
        Me.ComboBox2.TabIndex = 11
        '
        'Button11
        '
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(352, 32)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(28, 26)
        Me.Button11.TabIndex = 30
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.Location = New System.Drawing.Point(308, 32)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(28, 26)
        Me.Button10.TabIndex = 29
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(265, 32)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(28, 26)
        Me.Button8.TabIndex = 28
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Wislijst
        '
        Me.Wislijst.Image = CType(resources.GetObject("Wislijst.Image"), System.Drawing.Image)
        Me.Wislijst.Location = New System.Drawing.Point(473, 32)
        Me.Wislijst.Name = "Wislijst"
        Me.Wislijst.Size = New System.Drawing.Size(28, 26)
        Me.Wislijst.TabIndex = 31
        Me.Wislijst.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.Beige
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(15, 32)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(234, 21)
        Me.ComboBox3.TabIndex = 39
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(166, 16)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Laad bestaande wedstrijd:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(157, 16)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Laad voorkeursinstelling:"
        '
        'Button18
        '
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.Location = New System.Drawing.Point(975, 2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(28, 26)
        Me.Button18.TabIndex = 41
        Me.Button18.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(588, 38)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown1.TabIndex = 46
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(530, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 16)
        Me.Label14.TabIndex = 47
        Me.Label14.Text = "blanco:"
        '
        'Button19
        '
        Me.Button19.Enabled = False
        Me.Button19.Location = New System.Drawing.Point(687, 495)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(143, 32)
        Me.Button19.TabIndex = 48
        Me.Button19.Text = "Maak handmatig"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 261)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 16)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "Maximale punten:"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.MistyRose
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown2.Location = New System.Drawing.Point(200, 256)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(43, 22)
        Me.NumericUpDown2.TabIndex = 51
        Me.NumericUpDown2.Value = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'InvoerScherm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1010, 566)
        Me.ControlBox = False
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ComboboxAfwijk)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.statusscherm)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TussenbuttonAdd)
        Me.Controls.Add(Me.Wislijst)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Tussenlijst)
        Me.Controls.Add(Me.AantalWedstrijden)
        Me.Controls.Add(Me.TrackBarWedstrijden)
        Me.Controls.Add(Me.ComboBoxLijst)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckedListBox1)
        Me.Controls.Add(Me.ComboBoxSpel)
        Me.Controls.Add(Me.LabelSpel)
        Me.Controls.Add(Me.ComboBoxMixen)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBoxNaam)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "InvoerScherm"
        Me.Text = "Invoerscherm voor deelnemers en speel gegevens"
        CType(Me.TrackBarWedstrijden, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
