Partial Class FArchi
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Tan = New System.Windows.Forms.TextBox()
        Me.CBan = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TDate2 = New System.Windows.Forms.TextBox()
        Me.TDate1 = New System.Windows.Forms.TextBox()
        Me.DT2 = New System.Windows.Forms.DateTimePicker()
        Me.DT1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BJournal = New System.Windows.Forms.Button()
        Me.BBanque = New System.Windows.Forms.Button()
        Me.BCommis = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RBAch = New System.Windows.Forms.RadioButton()
        Me.RBVent = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TBonA = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TBonA1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TBonV = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TBonV1 = New System.Windows.Forms.TextBox()
        Me.BIB = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Tcc = New System.Windows.Forms.TextBox()
        Me.TMT = New System.Windows.Forms.TextBox()
        Me.TMOIS = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Tan)
        Me.GroupBox1.Controls.Add(Me.CBan)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 70)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Année"
        '
        'Tan
        '
        Me.Tan.Location = New System.Drawing.Point(150, 28)
        Me.Tan.Name = "Tan"
        Me.Tan.ReadOnly = True
        Me.Tan.Size = New System.Drawing.Size(90, 20)
        Me.Tan.TabIndex = 1
        Me.Tan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBan
        '
        Me.CBan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBan.FormattingEnabled = True
        Me.CBan.Location = New System.Drawing.Point(20, 27)
        Me.CBan.Name = "CBan"
        Me.CBan.Size = New System.Drawing.Size(110, 21)
        Me.CBan.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TDate2)
        Me.GroupBox2.Controls.Add(Me.TDate1)
        Me.GroupBox2.Controls.Add(Me.DT2)
        Me.GroupBox2.Controls.Add(Me.DT1)
        Me.GroupBox2.Location = New System.Drawing.Point(300, 50)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(560, 70)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Période du / au"
        '
        'TDate2
        '
        Me.TDate2.Location = New System.Drawing.Point(430, 28)
        Me.TDate2.Name = "TDate2"
        Me.TDate2.ReadOnly = True
        Me.TDate2.Size = New System.Drawing.Size(110, 20)
        Me.TDate2.TabIndex = 3
        '
        'TDate1
        '
        Me.TDate1.Location = New System.Drawing.Point(150, 28)
        Me.TDate1.Name = "TDate1"
        Me.TDate1.ReadOnly = True
        Me.TDate1.Size = New System.Drawing.Size(110, 20)
        Me.TDate1.TabIndex = 1
        '
        'DT2
        '
        Me.DT2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT2.Location = New System.Drawing.Point(300, 28)
        Me.DT2.Name = "DT2"
        Me.DT2.Size = New System.Drawing.Size(110, 20)
        Me.DT2.TabIndex = 2
        '
        'DT1
        '
        Me.DT1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DT1.Location = New System.Drawing.Point(20, 28)
        Me.DT1.Name = "DT1"
        Me.DT1.Size = New System.Drawing.Size(110, 20)
        Me.DT1.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BJournal)
        Me.GroupBox3.Controls.Add(Me.BBanque)
        Me.GroupBox3.Controls.Add(Me.BCommis)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Location = New System.Drawing.Point(20, 135)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(840, 75)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "États de la période"
        '
        'BJournal
        '
        Me.BJournal.Location = New System.Drawing.Point(20, 25)
        Me.BJournal.Name = "BJournal"
        Me.BJournal.Size = New System.Drawing.Size(145, 35)
        Me.BJournal.TabIndex = 0
        Me.BJournal.Text = "Journal"
        Me.BJournal.UseVisualStyleBackColor = True
        '
        'BBanque
        '
        Me.BBanque.Location = New System.Drawing.Point(180, 25)
        Me.BBanque.Name = "BBanque"
        Me.BBanque.Size = New System.Drawing.Size(145, 35)
        Me.BBanque.TabIndex = 1
        Me.BBanque.Text = "Banque"
        Me.BBanque.UseVisualStyleBackColor = True
        '
        'BCommis
        '
        Me.BCommis.Location = New System.Drawing.Point(340, 25)
        Me.BCommis.Name = "BCommis"
        Me.BCommis.Size = New System.Drawing.Size(145, 35)
        Me.BCommis.TabIndex = 2
        Me.BCommis.Text = "Commissions"
        Me.BCommis.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(500, 25)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 35)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "Détail commissions"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(675, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(145, 35)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Courbes"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RBAch)
        Me.GroupBox4.Controls.Add(Me.RBVent)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.TBonA)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.TBonA1)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.TBonV)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.TBonV1)
        Me.GroupBox4.Controls.Add(Me.BIB)
        Me.GroupBox4.Location = New System.Drawing.Point(20, 225)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(840, 110)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Imprimer bordereaux"
        '
        'RBAch
        '
        Me.RBAch.AutoSize = True
        Me.RBAch.Checked = True
        Me.RBAch.Location = New System.Drawing.Point(20, 30)
        Me.RBAch.Name = "RBAch"
        Me.RBAch.Size = New System.Drawing.Size(60, 17)
        Me.RBAch.TabIndex = 0
        Me.RBAch.TabStop = True
        Me.RBAch.Text = "Achats"
        Me.RBAch.UseVisualStyleBackColor = True
        '
        'RBVent
        '
        Me.RBVent.AutoSize = True
        Me.RBVent.Location = New System.Drawing.Point(20, 70)
        Me.RBVent.Name = "RBVent"
        Me.RBVent.Size = New System.Drawing.Size(60, 17)
        Me.RBVent.TabIndex = 5
        Me.RBVent.Text = "Ventes"
        Me.RBVent.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(120, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Du N°"
        '
        'TBonA
        '
        Me.TBonA.Location = New System.Drawing.Point(170, 29)
        Me.TBonA.Name = "TBonA"
        Me.TBonA.Size = New System.Drawing.Size(100, 20)
        Me.TBonA.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(300, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Au N°"
        '
        'TBonA1
        '
        Me.TBonA1.Location = New System.Drawing.Point(350, 29)
        Me.TBonA1.Name = "TBonA1"
        Me.TBonA1.Size = New System.Drawing.Size(100, 20)
        Me.TBonA1.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(120, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Du N°"
        '
        'TBonV
        '
        Me.TBonV.Location = New System.Drawing.Point(170, 69)
        Me.TBonV.Name = "TBonV"
        Me.TBonV.Size = New System.Drawing.Size(100, 20)
        Me.TBonV.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(300, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Au N°"
        '
        'TBonV1
        '
        Me.TBonV1.Location = New System.Drawing.Point(350, 69)
        Me.TBonV1.Name = "TBonV1"
        Me.TBonV1.Size = New System.Drawing.Size(100, 20)
        Me.TBonV1.TabIndex = 9
        '
        'BIB
        '
        Me.BIB.Location = New System.Drawing.Point(500, 40)
        Me.BIB.Name = "BIB"
        Me.BIB.Size = New System.Drawing.Size(200, 40)
        Me.BIB.TabIndex = 10
        Me.BIB.Text = "Imprimer bordereaux"
        Me.BIB.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(20, 350)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 40)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Réimprimer un bordereau d'achat"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(240, 350)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(200, 40)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Réimprimer un bordereau de vente"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(20, 405)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(200, 40)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Achats supérieurs à un montant"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Tcc
        '
        Me.Tcc.Location = New System.Drawing.Point(240, 415)
        Me.Tcc.Name = "Tcc"
        Me.Tcc.Size = New System.Drawing.Size(100, 20)
        Me.Tcc.TabIndex = 7
        Me.Tcc.Visible = False
        '
        'TMT
        '
        Me.TMT.Location = New System.Drawing.Point(360, 415)
        Me.TMT.Name = "TMT"
        Me.TMT.Size = New System.Drawing.Size(100, 20)
        Me.TMT.TabIndex = 9
        Me.TMT.Visible = False
        '
        'TMOIS
        '
        Me.TMOIS.Location = New System.Drawing.Point(480, 415)
        Me.TMOIS.Name = "TMOIS"
        Me.TMOIS.Size = New System.Drawing.Size(100, 20)
        Me.TMOIS.TabIndex = 8
        Me.TMOIS.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 470)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 40)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Récupérer archives"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(700, 470)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 40)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "Retour"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(850, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 20)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Archives"
        '
        '
        'FArchi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 530)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TMOIS)
        Me.Controls.Add(Me.TMT)
        Me.Controls.Add(Me.Tcc)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FArchi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archives"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BCommis As System.Windows.Forms.Button
    Friend WithEvents BBanque As System.Windows.Forms.Button
    Friend WithEvents BJournal As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BIB As System.Windows.Forms.Button
    Friend WithEvents RBVent As System.Windows.Forms.RadioButton
    Friend WithEvents RBAch As System.Windows.Forms.RadioButton
    Friend WithEvents TBonV As System.Windows.Forms.TextBox
    Friend WithEvents TBonA As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TBonV1 As System.Windows.Forms.TextBox
    Friend WithEvents TBonA1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Tcc As System.Windows.Forms.TextBox
    Friend WithEvents TMT As System.Windows.Forms.TextBox
    Friend WithEvents TMOIS As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button

End Class
