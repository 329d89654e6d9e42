<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Wijzigknoppen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Wijzigknoppen))
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboboxAfwijk = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBoxSpel = New System.Windows.Forms.ComboBox()
        Me.LabelSpel = New System.Windows.Forms.Label()
        Me.ComboBoxMixen = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxNaam = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AantalWedstrijden = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TrackBarWedstrijden = New System.Windows.Forms.TrackBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.TrackBarWedstrijden, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Alles willekeurig mixen", "1 lijst speelt onderling tegen elkaar", "lijst A speelt tegen lijst B"})
        Me.ComboBox2.Location = New System.Drawing.Point(211, 405)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(218, 21)
        Me.ComboBox2.TabIndex = 53
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(211, 388)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(210, 16)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "Hoe de teams/wedstrijden mixen?"
        '
        'ComboboxAfwijk
        '
        Me.ComboboxAfwijk.FormattingEnabled = True
        Me.ComboboxAfwijk.Items.AddRange(New Object() {"Ja", "Nee"})
        Me.ComboboxAfwijk.Location = New System.Drawing.Point(211, 246)
        Me.ComboboxAfwijk.Name = "ComboboxAfwijk"
        Me.ComboboxAfwijk.Size = New System.Drawing.Size(218, 21)
        Me.ComboboxAfwijk.TabIndex = 50
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(211, 227)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(175, 16)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Afwijkende teams toestaan?"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(208, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(157, 16)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Hoe heet dit evenement?"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(211, 28)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(218, 20)
        Me.TextBox1.TabIndex = 46
        '
        'ComboBoxSpel
        '
        Me.ComboBoxSpel.FormattingEnabled = True
        Me.ComboBoxSpel.Items.AddRange(New Object() {"Tete a Tete", "Doublette", "Triplette"})
        Me.ComboBoxSpel.Location = New System.Drawing.Point(211, 79)
        Me.ComboBoxSpel.Name = "ComboBoxSpel"
        Me.ComboBoxSpel.Size = New System.Drawing.Size(218, 21)
        Me.ComboBoxSpel.TabIndex = 47
        '
        'LabelSpel
        '
        Me.LabelSpel.AutoSize = True
        Me.LabelSpel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpel.Location = New System.Drawing.Point(211, 60)
        Me.LabelSpel.Name = "LabelSpel"
        Me.LabelSpel.Size = New System.Drawing.Size(158, 16)
        Me.LabelSpel.TabIndex = 40
        Me.LabelSpel.Text = "Welk soort spel speelt u?"
        '
        'ComboBoxMixen
        '
        Me.ComboBoxMixen.FormattingEnabled = True
        Me.ComboBoxMixen.Items.AddRange(New Object() {"Willekeurig mixen", "Namen uit 1 lijst mixen", "Namen van lijsten samen mixen"})
        Me.ComboBoxMixen.Location = New System.Drawing.Point(211, 296)
        Me.ComboBoxMixen.Name = "ComboBoxMixen"
        Me.ComboBoxMixen.Size = New System.Drawing.Size(218, 21)
        Me.ComboBoxMixen.TabIndex = 51
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(211, 277)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(177, 16)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Hoe wilt u de spelers mixen?"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Alleen de eerste keer mixen", "Elke wedstrijd nieuwe teams maken"})
        Me.ComboBox4.Location = New System.Drawing.Point(211, 349)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(218, 21)
        Me.ComboBox4.TabIndex = 52
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(211, 330)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(218, 16)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "1x mixen of elke wedstrijd opnieuw?"
        '
        'ComboBoxNaam
        '
        Me.ComboBoxNaam.FormattingEnabled = True
        Me.ComboBoxNaam.Items.AddRange(New Object() {"Naam", "Team"})
        Me.ComboBoxNaam.Location = New System.Drawing.Point(211, 193)
        Me.ComboBoxNaam.Name = "ComboBoxNaam"
        Me.ComboBoxNaam.Size = New System.Drawing.Size(218, 21)
        Me.ComboBoxNaam.TabIndex = 49
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(211, 174)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 16)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Vult u namen in of teams?"
        '
        'AantalWedstrijden
        '
        Me.AantalWedstrijden.AutoSize = True
        Me.AantalWedstrijden.Location = New System.Drawing.Point(416, 130)
        Me.AantalWedstrijden.Name = "AantalWedstrijden"
        Me.AantalWedstrijden.Size = New System.Drawing.Size(13, 13)
        Me.AantalWedstrijden.TabIndex = 41
        Me.AantalWedstrijden.Text = "3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(211, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(202, 16)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Hoeveel wedstrijden spelen we?"
        '
        'TrackBarWedstrijden
        '
        Me.TrackBarWedstrijden.Location = New System.Drawing.Point(208, 126)
        Me.TrackBarWedstrijden.Maximum = 6
        Me.TrackBarWedstrijden.Minimum = 1
        Me.TrackBarWedstrijden.Name = "TrackBarWedstrijden"
        Me.TrackBarWedstrijden.Size = New System.Drawing.Size(202, 45)
        Me.TrackBarWedstrijden.TabIndex = 48
        Me.TrackBarWedstrijden.Value = 3
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.delete
        Me.Button1.Location = New System.Drawing.Point(148, 60)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 26)
        Me.Button1.TabIndex = 61
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.save
        Me.Button2.Location = New System.Drawing.Point(150, 143)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 28)
        Me.Button2.TabIndex = 62
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox2.Location = New System.Drawing.Point(12, 177)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(166, 250)
        Me.TextBox2.TabIndex = 63
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(12, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(166, 21)
        Me.ComboBox1.TabIndex = 64
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(12, 108)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(166, 20)
        Me.TextBox3.TabIndex = 65
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(165, 16)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Kies uw voorkeursbestand"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 16)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "Geef de bestandnaam"
        '
        'Wijzigknoppen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 453)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ComboboxAfwijk)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.AantalWedstrijden)
        Me.Controls.Add(Me.TrackBarWedstrijden)
        Me.Controls.Add(Me.ComboBoxSpel)
        Me.Controls.Add(Me.LabelSpel)
        Me.Controls.Add(Me.ComboBoxMixen)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBoxNaam)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Wijzigknoppen"
        Me.Text = "Wijzig voorkeurknoppen"
        CType(Me.TrackBarWedstrijden, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboboxAfwijk As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxSpel As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSpel As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMixen As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNaam As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AantalWedstrijden As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TrackBarWedstrijden As System.Windows.Forms.TrackBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
