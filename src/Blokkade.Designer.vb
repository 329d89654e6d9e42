<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Blokkade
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Blok1 = New System.Windows.Forms.RadioButton
        Me.Blok2 = New System.Windows.Forms.RadioButton
        Me.BevestigInvoer = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Blok2)
        Me.GroupBox1.Controls.Add(Me.Blok1)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 62)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(414, 48)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Blok1
        '
        Me.Blok1.AutoSize = True
        Me.Blok1.Location = New System.Drawing.Point(17, 19)
        Me.Blok1.Name = "Blok1"
        Me.Blok1.Size = New System.Drawing.Size(126, 17)
        Me.Blok1.TabIndex = 0
        Me.Blok1.TabStop = True
        Me.Blok1.Text = "Blokkeer de wedstrijd"
        Me.Blok1.UseVisualStyleBackColor = True
        '
        'Blok2
        '
        Me.Blok2.AutoSize = True
        Me.Blok2.Location = New System.Drawing.Point(258, 19)
        Me.Blok2.Name = "Blok2"
        Me.Blok2.Size = New System.Drawing.Size(115, 17)
        Me.Blok2.TabIndex = 1
        Me.Blok2.TabStop = True
        Me.Blok2.Text = "Wedstrijd vrijgeven"
        Me.Blok2.UseVisualStyleBackColor = True
        '
        'BevestigInvoer
        '
        Me.BevestigInvoer.Image = My.Resources.Resources.check
        Me.BevestigInvoer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BevestigInvoer.Location = New System.Drawing.Point(306, 122)
        Me.BevestigInvoer.Name = "BevestigInvoer"
        Me.BevestigInvoer.Size = New System.Drawing.Size(123, 34)
        Me.BevestigInvoer.TabIndex = 10
        Me.BevestigInvoer.Text = "Bevestig invoer"
        Me.BevestigInvoer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BevestigInvoer.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(16, 7)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(412, 55)
        Me.TextBox1.TabIndex = 11
        Me.TextBox1.Text = "Als een wedstrijd volledig is ingevuld, wordt deze geblokkeerd voor bewerken. Wilt" & _
            " u deze toch na het laden nog kunnen bewerken moet u eerst hier de wedstrijd deb" & _
            "lokkeren."
        '
        'Blokkade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(442, 168)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.BevestigInvoer)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Blokkade"
        Me.Text = "Geblokkeerde wedstrijd vrijgeven."
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Blok2 As System.Windows.Forms.RadioButton
    Friend WithEvents Blok1 As System.Windows.Forms.RadioButton
    Friend WithEvents BevestigInvoer As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
