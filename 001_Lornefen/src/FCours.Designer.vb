<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCours
    Inherits System.Windows.Forms.Form

    'La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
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
		Me.components = New System.ComponentModel.Container
		Me.Button2 = New System.Windows.Forms.Button
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.Label2 = New System.Windows.Forms.Label
		Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
		Me.Label1 = New System.Windows.Forms.Label
		Me.Button1 = New System.Windows.Forms.Button
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
		Me.WebBrowser2 = New System.Windows.Forms.WebBrowser
		Me.TextBox2 = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		'
		'Button2
		'
		Me.Button2.Image = My.Resources.Resources.Fermer
		Me.Button2.Location = New System.Drawing.Point(992, 64)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(57, 53)
		Me.Button2.TabIndex = 15
		Me.Button2.UseVisualStyleBackColor = True
		'
		'Timer1
		'
		Me.Timer1.Interval = 200
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Gold
		Me.Label2.Location = New System.Drawing.Point(16, 61)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(268, 31)
		Me.Label2.TabIndex = 14
		Me.Label2.Text = "Version Janvier 2019"
		'
		'ProgressBar1
		'
		Me.ProgressBar1.Location = New System.Drawing.Point(537, 19)
		Me.ProgressBar1.Name = "ProgressBar1"
		Me.ProgressBar1.Size = New System.Drawing.Size(564, 39)
		Me.ProgressBar1.TabIndex = 13
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonFace
		Me.Label1.Location = New System.Drawing.Point(16, 19)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(501, 31)
		Me.Label1.TabIndex = 12
		Me.Label1.Text = "Patientez SVP téléchargement du cours "
		'
		'Button1
		'
		Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Button1.Location = New System.Drawing.Point(1016, 253)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(77, 39)
		Me.Button1.TabIndex = 11
		Me.Button1.Text = "Quitter"
		Me.Button1.UseVisualStyleBackColor = True
		Me.Button1.Visible = False
		'
		'TextBox1
		'
		Me.TextBox1.Location = New System.Drawing.Point(320, 228)
		Me.TextBox1.MaxLength = 327670
		Me.TextBox1.Multiline = True
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New System.Drawing.Size(352, 229)
		Me.TextBox1.TabIndex = 10
		Me.TextBox1.Visible = False
		'
		'WebBrowser1
		'
		Me.WebBrowser1.Location = New System.Drawing.Point(34, 123)
		Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser1.Name = "WebBrowser1"
		Me.WebBrowser1.ScriptErrorsSuppressed = True
		Me.WebBrowser1.Size = New System.Drawing.Size(280, 416)
		Me.WebBrowser1.TabIndex = 9
		Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
		'
		'WebBrowser2
		'
		Me.WebBrowser2.Location = New System.Drawing.Point(451, 73)
		Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser2.Name = "WebBrowser2"
		Me.WebBrowser2.ScriptErrorsSuppressed = True
		Me.WebBrowser2.Size = New System.Drawing.Size(230, 110)
		Me.WebBrowser2.TabIndex = 16
		Me.WebBrowser2.Url = New System.Uri("https://fr.investing.com/currencies/eur-mad", System.UriKind.Absolute)
		'
		'TextBox2
		'
		Me.TextBox2.Location = New System.Drawing.Point(699, 89)
		Me.TextBox2.Multiline = True
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Size = New System.Drawing.Size(273, 294)
		Me.TextBox2.TabIndex = 17
		'
		'FCours
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.MediumAquamarine
		Me.ClientSize = New System.Drawing.Size(1105, 513)
		Me.Controls.Add(Me.TextBox2)
		Me.Controls.Add(Me.WebBrowser2)
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.ProgressBar1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.TextBox1)
		Me.Controls.Add(Me.WebBrowser1)
		Me.Name = "FCours"
		Me.Text = "FCours"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
