<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FGRT
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim NumBorderauLabel As System.Windows.Forms.Label
        Dim LB As System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tcvdh = New System.Windows.Forms.TextBox()
        Me.tcours = New System.Windows.Forms.TextBox()
        Me.Tmontant = New System.Windows.Forms.TextBox()
        Me.Tdevise = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tcvdh1 = New System.Windows.Forms.TextBox()
        Me.tcours1 = New System.Windows.Forms.TextBox()
        Me.tmontant1 = New System.Windows.Forms.TextBox()
        Me.tdevise1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        NumBorderauLabel = New System.Windows.Forms.Label()
        LB = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumBorderauLabel
        '
        NumBorderauLabel.AutoSize = True
        NumBorderauLabel.BackColor = System.Drawing.Color.White
        NumBorderauLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        NumBorderauLabel.Location = New System.Drawing.Point(278, 15)
        NumBorderauLabel.Name = "NumBorderauLabel"
        NumBorderauLabel.Size = New System.Drawing.Size(59, 17)
        NumBorderauLabel.TabIndex = 207
        NumBorderauLabel.Text = "Passe ?"
        '
        'LB
        '
        LB.AutoSize = True
        LB.BackColor = System.Drawing.Color.White
        LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        LB.Location = New System.Drawing.Point(511, 65)
        LB.Name = "LB"
        LB.Size = New System.Drawing.Size(95, 17)
        LB.TabIndex = 214
        LB.Text = "N° Bordereau"
        LB.Visible = False
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.White
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Label2.Location = New System.Drawing.Point(41, 43)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(51, 17)
        Label2.TabIndex = 209
        Label2.Text = "Devise"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.White
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Label3.Location = New System.Drawing.Point(41, 87)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(59, 17)
        Label3.TabIndex = 211
        Label3.Text = "Montant"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.White
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Label4.Location = New System.Drawing.Point(41, 131)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(45, 17)
        Label4.TabIndex = 213
        Label4.Text = "Cours"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.White
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Label5.Location = New System.Drawing.Point(41, 176)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(90, 17)
        Label5.TabIndex = 215
        Label5.Text = "ContreValDH"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.White
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Label6.Location = New System.Drawing.Point(18, 194)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(90, 17)
        Label6.TabIndex = 223
        Label6.Text = "ContreValDH"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.White
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Label7.Location = New System.Drawing.Point(18, 149)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(45, 17)
        Label7.TabIndex = 221
        Label7.Text = "Cours"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.White
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Label8.Location = New System.Drawing.Point(18, 105)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(59, 17)
        Label8.TabIndex = 219
        Label8.Text = "Montant"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.White
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Label9.Location = New System.Drawing.Point(18, 61)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(51, 17)
        Label9.TabIndex = 217
        Label9.Text = "Devise"
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(357, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(115, 22)
        Me.TextBox1.TabIndex = 208
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.UseSystemPasswordChar = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(658, 403)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(240, 31)
        Me.Button1.TabIndex = 209
        Me.Button1.Text = "VALIDER MODIFICATION"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.tcvdh)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.tcours)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.Tmontant)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.Tdevise)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 110)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 271)
        Me.GroupBox1.TabIndex = 210
        Me.GroupBox1.TabStop = False
        '
        'tcvdh
        '
        Me.tcvdh.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tcvdh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcvdh.Location = New System.Drawing.Point(149, 173)
        Me.tcvdh.Name = "tcvdh"
        Me.tcvdh.Size = New System.Drawing.Size(115, 22)
        Me.tcvdh.TabIndex = 216
        Me.tcvdh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tcours
        '
        Me.tcours.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tcours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcours.Location = New System.Drawing.Point(149, 128)
        Me.tcours.Name = "tcours"
        Me.tcours.Size = New System.Drawing.Size(115, 22)
        Me.tcours.TabIndex = 214
        Me.tcours.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tmontant
        '
        Me.Tmontant.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Tmontant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tmontant.Location = New System.Drawing.Point(149, 84)
        Me.Tmontant.Name = "Tmontant"
        Me.Tmontant.Size = New System.Drawing.Size(115, 22)
        Me.Tmontant.TabIndex = 212
        Me.Tmontant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tdevise
        '
        Me.Tdevise.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tdevise.Location = New System.Drawing.Point(124, 40)
        Me.Tdevise.Name = "Tdevise"
        Me.Tdevise.Size = New System.Drawing.Size(270, 22)
        Me.Tdevise.TabIndex = 210
        Me.Tdevise.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Label6)
        Me.GroupBox2.Controls.Add(Me.tcvdh1)
        Me.GroupBox2.Controls.Add(Label7)
        Me.GroupBox2.Controls.Add(Me.tcours1)
        Me.GroupBox2.Controls.Add(Label8)
        Me.GroupBox2.Controls.Add(Me.tmontant1)
        Me.GroupBox2.Controls.Add(Label9)
        Me.GroupBox2.Controls.Add(Me.tdevise1)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(509, 110)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(389, 271)
        Me.GroupBox2.TabIndex = 211
        Me.GroupBox2.TabStop = False
        '
        'tcvdh1
        '
        Me.tcvdh1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tcvdh1.Enabled = False
        Me.tcvdh1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcvdh1.Location = New System.Drawing.Point(126, 191)
        Me.tcvdh1.Name = "tcvdh1"
        Me.tcvdh1.Size = New System.Drawing.Size(115, 22)
        Me.tcvdh1.TabIndex = 224
        Me.tcvdh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tcours1
        '
        Me.tcours1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tcours1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcours1.Location = New System.Drawing.Point(126, 146)
        Me.tcours1.Name = "tcours1"
        Me.tcours1.Size = New System.Drawing.Size(115, 22)
        Me.tcours1.TabIndex = 222
        Me.tcours1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tmontant1
        '
        Me.tmontant1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tmontant1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmontant1.Location = New System.Drawing.Point(126, 102)
        Me.tmontant1.Name = "tmontant1"
        Me.tmontant1.Size = New System.Drawing.Size(115, 22)
        Me.tmontant1.TabIndex = 220
        Me.tmontant1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tdevise1
        '
        Me.tdevise1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdevise1.Location = New System.Drawing.Point(97, 58)
        Me.tdevise1.Name = "tdevise1"
        Me.tdevise1.Size = New System.Drawing.Size(274, 22)
        Me.tdevise1.TabIndex = 218
        Me.tdevise1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(97, 29)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(270, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(272, 64)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(65, 20)
        Me.RadioButton1.TabIndex = 212
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Achat"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(400, 64)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(66, 20)
        Me.RadioButton2.TabIndex = 213
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Vente"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(612, 62)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(115, 22)
        Me.TextBox2.TabIndex = 215
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox2.Visible = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(32, 387)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 31)
        Me.Button2.TabIndex = 216
        Me.Button2.Text = "Supprimer"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(366, 397)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(143, 37)
        Me.Button3.TabIndex = 217
        Me.Button3.Text = "Télécharger"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(124, 13)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(270, 21)
        Me.ComboBox2.TabIndex = 217
        '
        'FGRT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkKhaki
        Me.ClientSize = New System.Drawing.Size(954, 446)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(LB)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(NumBorderauLabel)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "FGRT"
        Me.Text = "FGRT"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents tcvdh As System.Windows.Forms.TextBox
    Friend WithEvents tcours As System.Windows.Forms.TextBox
    Friend WithEvents Tmontant As System.Windows.Forms.TextBox
    Friend WithEvents Tdevise As System.Windows.Forms.TextBox
    Friend WithEvents tcvdh1 As System.Windows.Forms.TextBox
    Friend WithEvents tcours1 As System.Windows.Forms.TextBox
    Friend WithEvents tmontant1 As System.Windows.Forms.TextBox
    Friend WithEvents tdevise1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
End Class
