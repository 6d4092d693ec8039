<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FDefaut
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
        Me.BanqueTextBox = New System.Windows.Forms.TextBox()
        Me.ClientTextBox = New System.Windows.Forms.TextBox()
        Me.DeviseTextBox = New System.Windows.Forms.TextBox()
        Me.PaysTextBox = New System.Windows.Forms.TextBox()
        Me.BordA = New System.Windows.Forms.TextBox()
        Me.CBanque = New System.Windows.Forms.ComboBox()
        Me.CClient = New System.Windows.Forms.ComboBox()
        Me.CDevise = New System.Windows.Forms.ComboBox()
        Me.CPays = New System.Windows.Forms.ComboBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BordV = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PRCTextBox = New System.Windows.Forms.TextBox()
        Me.NbreBTextBox = New System.Windows.Forms.TextBox()
        Me.TEmailS = New System.Windows.Forms.TextBox()
        Me.TEmailC = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label4 = New System.Windows.Forms.Label()
        Dim BanqueLabel As System.Windows.Forms.Label
        Dim ClientLabel As System.Windows.Forms.Label
        Dim DeviseLabel As System.Windows.Forms.Label
        Dim PaysLabel As System.Windows.Forms.Label
        Dim BordLabel As System.Windows.Forms.Label
        Dim PrintLabel1 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim NbreBLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        BanqueLabel = New System.Windows.Forms.Label()
        ClientLabel = New System.Windows.Forms.Label()
        DeviseLabel = New System.Windows.Forms.Label()
        PaysLabel = New System.Windows.Forms.Label()
        BordLabel = New System.Windows.Forms.Label()
        PrintLabel1 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        NbreBLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BanqueLabel
        '
        BanqueLabel.AutoSize = True
        BanqueLabel.Location = New System.Drawing.Point(32, 27)
        BanqueLabel.Name = "BanqueLabel"
        BanqueLabel.Size = New System.Drawing.Size(47, 13)
        BanqueLabel.TabIndex = 4
        BanqueLabel.Text = "Banque:"
        '
        'ClientLabel
        '
        ClientLabel.AutoSize = True
        ClientLabel.Location = New System.Drawing.Point(129, 59)
        ClientLabel.Name = "ClientLabel"
        ClientLabel.Size = New System.Drawing.Size(36, 13)
        ClientLabel.TabIndex = 6
        ClientLabel.Text = "Client:"
        '
        'DeviseLabel
        '
        DeviseLabel.AutoSize = True
        DeviseLabel.Location = New System.Drawing.Point(199, 94)
        DeviseLabel.Name = "DeviseLabel"
        DeviseLabel.Size = New System.Drawing.Size(43, 13)
        DeviseLabel.TabIndex = 8
        DeviseLabel.Text = "Devise:"
        '
        'PaysLabel
        '
        PaysLabel.AutoSize = True
        PaysLabel.Location = New System.Drawing.Point(276, 127)
        PaysLabel.Name = "PaysLabel"
        PaysLabel.Size = New System.Drawing.Size(33, 13)
        PaysLabel.TabIndex = 10
        PaysLabel.Text = "Pays:"
        '
        'BordLabel
        '
        BordLabel.AutoSize = True
        BordLabel.Location = New System.Drawing.Point(394, 165)
        BordLabel.Name = "BordLabel"
        BordLabel.Size = New System.Drawing.Size(42, 13)
        BordLabel.TabIndex = 14
        BordLabel.Text = "Bord-A:"
        '
        'PrintLabel1
        '
        PrintLabel1.AutoSize = True
        PrintLabel1.Location = New System.Drawing.Point(517, 169)
        PrintLabel1.Name = "PrintLabel1"
        PrintLabel1.Size = New System.Drawing.Size(42, 13)
        PrintLabel1.TabIndex = 193
        PrintLabel1.Text = "Bord-V:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(353, 200)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(83, 13)
        Label1.TabIndex = 196
        Label1.Text = "Impr-direct(O/N)"
        '
        'NbreBLabel
        '
        NbreBLabel.AutoSize = True
        NbreBLabel.Location = New System.Drawing.Point(517, 197)
        NbreBLabel.Name = "NbreBLabel"
        NbreBLabel.Size = New System.Drawing.Size(43, 13)
        NbreBLabel.TabIndex = 199
        NbreBLabel.Text = "Nbre B:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(125, 233)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(71, 13)
        Label2.TabIndex = 202
        Label2.Text = "Email Société"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(460, 233)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(85, 13)
        Label3.TabIndex = 204
        Label3.Text = "Email Comptable"
        '
        'BanqueTextBox
        '
        Me.BanqueTextBox.Location = New System.Drawing.Point(85, 24)
        Me.BanqueTextBox.Name = "BanqueTextBox"
        Me.BanqueTextBox.Size = New System.Drawing.Size(197, 20)
        Me.BanqueTextBox.TabIndex = 5
        '
        'ClientTextBox
        '
        Me.ClientTextBox.Location = New System.Drawing.Point(182, 56)
        Me.ClientTextBox.Name = "ClientTextBox"
        Me.ClientTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ClientTextBox.TabIndex = 7
        '
        'DeviseTextBox
        '
        Me.DeviseTextBox.Location = New System.Drawing.Point(239, 91)
        Me.DeviseTextBox.Name = "DeviseTextBox"
        Me.DeviseTextBox.Size = New System.Drawing.Size(140, 20)
        Me.DeviseTextBox.TabIndex = 9
        '
        'PaysTextBox
        '
        Me.PaysTextBox.Location = New System.Drawing.Point(315, 119)
        Me.PaysTextBox.Name = "PaysTextBox"
        Me.PaysTextBox.Size = New System.Drawing.Size(161, 20)
        Me.PaysTextBox.TabIndex = 11
        '
        'BordA
        '
        Me.BordA.Location = New System.Drawing.Point(447, 162)
        Me.BordA.Name = "BordA"
        Me.BordA.Size = New System.Drawing.Size(35, 20)
        Me.BordA.TabIndex = 15
        '
        'CBanque
        '
        Me.CBanque.FormattingEnabled = True
        Me.CBanque.Location = New System.Drawing.Point(279, 23)
        Me.CBanque.Name = "CBanque"
        Me.CBanque.Size = New System.Drawing.Size(241, 21)
        Me.CBanque.Sorted = True
        Me.CBanque.TabIndex = 18
        '
        'CClient
        '
        Me.CClient.FormattingEnabled = True
        Me.CClient.Location = New System.Drawing.Point(279, 56)
        Me.CClient.Name = "CClient"
        Me.CClient.Size = New System.Drawing.Size(241, 21)
        Me.CClient.Sorted = True
        Me.CClient.TabIndex = 19
        '
        'CDevise
        '
        Me.CDevise.FormattingEnabled = True
        Me.CDevise.Location = New System.Drawing.Point(376, 91)
        Me.CDevise.Name = "CDevise"
        Me.CDevise.Size = New System.Drawing.Size(241, 21)
        Me.CDevise.Sorted = True
        Me.CDevise.TabIndex = 20
        '
        'CPays
        '
        Me.CPays.FormattingEnabled = True
        Me.CPays.Location = New System.Drawing.Point(475, 119)
        Me.CPays.Name = "CPays"
        Me.CPays.Size = New System.Drawing.Size(241, 21)
        Me.CPays.Sorted = True
        Me.CPays.TabIndex = 21
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.ocean
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.Image = My.Resources.Resources.Fermer
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(733, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(57, 37)
        Me.Button5.TabIndex = 190
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(393, 293)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(202, 33)
        Me.Button1.TabIndex = 191
        Me.Button1.Text = "Mise à Jour"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BordV
        '
        Me.BordV.Location = New System.Drawing.Point(569, 162)
        Me.BordV.Name = "BordV"
        Me.BordV.Size = New System.Drawing.Size(35, 20)
        Me.BordV.TabIndex = 194
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(35, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 22)
        Me.Button2.TabIndex = 195
        Me.Button2.Text = "Bnk"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'PRCTextBox
        '
        Me.PRCTextBox.Location = New System.Drawing.Point(447, 197)
        Me.PRCTextBox.Name = "PRCTextBox"
        Me.PRCTextBox.Size = New System.Drawing.Size(35, 20)
        Me.PRCTextBox.TabIndex = 197
        '
        'NbreBTextBox
        '
        Me.NbreBTextBox.Location = New System.Drawing.Point(569, 197)
        Me.NbreBTextBox.Name = "NbreBTextBox"
        Me.NbreBTextBox.Size = New System.Drawing.Size(35, 20)
        Me.NbreBTextBox.TabIndex = 200
        '
        'TEmailS
        '
        Me.TEmailS.Location = New System.Drawing.Point(202, 226)
        Me.TEmailS.Name = "TEmailS"
        Me.TEmailS.Size = New System.Drawing.Size(244, 20)
        Me.TEmailS.TabIndex = 201
        '
        'TEmailC
        '
        Me.TEmailC.Location = New System.Drawing.Point(551, 226)
        Me.TEmailC.Name = "TEmailC"
        Me.TEmailC.Size = New System.Drawing.Size(244, 20)
        Me.TEmailC.TabIndex = 203
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(244, 398)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(395, 13)
        Me.Label4.TabIndex = 205
        Me.Label4.Text = "0 >> CRST   1 >> EXCL   2 >> 2B  3 >> NDRCT  4 >> ACH NDRCT  VENT DRCT"
        '
        'FDefaut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(951, 512)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.TEmailC)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.TEmailS)
        Me.Controls.Add(Me.NbreBTextBox)
        Me.Controls.Add(NbreBLabel)
        Me.Controls.Add(Me.PRCTextBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(PrintLabel1)
        Me.Controls.Add(Me.BordV)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CPays)
        Me.Controls.Add(Me.CDevise)
        Me.Controls.Add(Me.CClient)
        Me.Controls.Add(Me.CBanque)
        Me.Controls.Add(BanqueLabel)
        Me.Controls.Add(Me.BanqueTextBox)
        Me.Controls.Add(ClientLabel)
        Me.Controls.Add(Me.ClientTextBox)
        Me.Controls.Add(DeviseLabel)
        Me.Controls.Add(Me.DeviseTextBox)
        Me.Controls.Add(PaysLabel)
        Me.Controls.Add(Me.PaysTextBox)
        Me.Controls.Add(BordLabel)
        Me.Controls.Add(Me.BordA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FDefaut"
        Me.Text = "FDefaut"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BanqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeviseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PaysTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BordA As System.Windows.Forms.TextBox
    Friend WithEvents CBanque As System.Windows.Forms.ComboBox
    Friend WithEvents CClient As System.Windows.Forms.ComboBox
    Friend WithEvents CDevise As System.Windows.Forms.ComboBox
    Friend WithEvents CPays As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BordV As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PRCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NbreBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TEmailS As System.Windows.Forms.TextBox
    Friend WithEvents TEmailC As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
