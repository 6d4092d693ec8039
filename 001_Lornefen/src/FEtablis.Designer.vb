<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FEtablis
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
        Dim CapitalLabel As System.Windows.Forms.Label
        Dim CompteLabel As System.Windows.Forms.Label
        Dim ICELabel As System.Windows.Forms.Label
        Dim IFLabel As System.Windows.Forms.Label
        Dim RCLabel As System.Windows.Forms.Label
        Dim CNSSLabel As System.Windows.Forms.Label
        Dim PatenteLabel As System.Windows.Forms.Label
        Dim NumautoriseLabel As System.Windows.Forms.Label
        Dim FaxeLabel As System.Windows.Forms.Label
        Dim TéléphoneLabel As System.Windows.Forms.Label
        Dim VilleLabel As System.Windows.Forms.Label
        Dim AdresseLabel As System.Windows.Forms.Label
        Dim NometabLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FEtablis))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CapitalTextBox = New System.Windows.Forms.TextBox()
        Me.CompteTextBox = New System.Windows.Forms.TextBox()
        Me.ICETextBox = New System.Windows.Forms.TextBox()
        Me.IFTextBox = New System.Windows.Forms.TextBox()
        Me.RCTextBox = New System.Windows.Forms.TextBox()
        Me.CNSSTextBox = New System.Windows.Forms.TextBox()
        Me.PatenteTextBox = New System.Windows.Forms.TextBox()
        Me.NumautoriseTextBox = New System.Windows.Forms.TextBox()
        Me.FaxeTextBox = New System.Windows.Forms.TextBox()
        Me.TéléphoneTextBox = New System.Windows.Forms.TextBox()
        Me.VilleTextBox = New System.Windows.Forms.TextBox()
        Me.AdresseTextBox = New System.Windows.Forms.TextBox()
        Me.NometabTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        CapitalLabel = New System.Windows.Forms.Label()
        CompteLabel = New System.Windows.Forms.Label()
        ICELabel = New System.Windows.Forms.Label()
        IFLabel = New System.Windows.Forms.Label()
        RCLabel = New System.Windows.Forms.Label()
        CNSSLabel = New System.Windows.Forms.Label()
        PatenteLabel = New System.Windows.Forms.Label()
        NumautoriseLabel = New System.Windows.Forms.Label()
        FaxeLabel = New System.Windows.Forms.Label()
        TéléphoneLabel = New System.Windows.Forms.Label()
        VilleLabel = New System.Windows.Forms.Label()
        AdresseLabel = New System.Windows.Forms.Label()
        NometabLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CapitalLabel
        '
        CapitalLabel.AutoSize = True
        CapitalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CapitalLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        CapitalLabel.Location = New System.Drawing.Point(89, 508)
        CapitalLabel.Name = "CapitalLabel"
        CapitalLabel.Size = New System.Drawing.Size(70, 20)
        CapitalLabel.TabIndex = 52
        CapitalLabel.Text = "Capital:"
        '
        'CompteLabel
        '
        CompteLabel.AutoSize = True
        CompteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CompteLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        CompteLabel.Location = New System.Drawing.Point(77, 404)
        CompteLabel.Name = "CompteLabel"
        CompteLabel.Size = New System.Drawing.Size(76, 20)
        CompteLabel.TabIndex = 50
        CompteLabel.Text = "Compte:"
        '
        'ICELabel
        '
        ICELabel.AutoSize = True
        ICELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ICELabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        ICELabel.Location = New System.Drawing.Point(121, 356)
        ICELabel.Name = "ICELabel"
        ICELabel.Size = New System.Drawing.Size(44, 20)
        ICELabel.TabIndex = 48
        ICELabel.Text = "ICE:"
        '
        'IFLabel
        '
        IFLabel.AutoSize = True
        IFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IFLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        IFLabel.Location = New System.Drawing.Point(475, 304)
        IFLabel.Name = "IFLabel"
        IFLabel.Size = New System.Drawing.Size(31, 20)
        IFLabel.TabIndex = 46
        IFLabel.Text = "IF:"
        '
        'RCLabel
        '
        RCLabel.AutoSize = True
        RCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RCLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        RCLabel.Location = New System.Drawing.Point(290, 301)
        RCLabel.Name = "RCLabel"
        RCLabel.Size = New System.Drawing.Size(39, 20)
        RCLabel.TabIndex = 44
        RCLabel.Text = "RC:"
        '
        'CNSSLabel
        '
        CNSSLabel.AutoSize = True
        CNSSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNSSLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        CNSSLabel.Location = New System.Drawing.Point(89, 465)
        CNSSLabel.Name = "CNSSLabel"
        CNSSLabel.Size = New System.Drawing.Size(62, 20)
        CNSSLabel.TabIndex = 42
        CNSSLabel.Text = "CNSS:"
        '
        'PatenteLabel
        '
        PatenteLabel.AutoSize = True
        PatenteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PatenteLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        PatenteLabel.Location = New System.Drawing.Point(65, 301)
        PatenteLabel.Name = "PatenteLabel"
        PatenteLabel.Size = New System.Drawing.Size(77, 20)
        PatenteLabel.TabIndex = 40
        PatenteLabel.Text = "Patente:"
        '
        'NumautoriseLabel
        '
        NumautoriseLabel.AutoSize = True
        NumautoriseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumautoriseLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        NumautoriseLabel.Location = New System.Drawing.Point(13, 252)
        NumautoriseLabel.Name = "NumautoriseLabel"
        NumautoriseLabel.Size = New System.Drawing.Size(152, 20)
        NumautoriseLabel.TabIndex = 38
        NumautoriseLabel.Text = "Num Autorisation:"
        '
        'FaxeLabel
        '
        FaxeLabel.AutoSize = True
        FaxeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FaxeLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        FaxeLabel.Location = New System.Drawing.Point(386, 203)
        FaxeLabel.Name = "FaxeLabel"
        FaxeLabel.Size = New System.Drawing.Size(43, 20)
        FaxeLabel.TabIndex = 36
        FaxeLabel.Text = "Fax:"
        '
        'TéléphoneLabel
        '
        TéléphoneLabel.AutoSize = True
        TéléphoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TéléphoneLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        TéléphoneLabel.Location = New System.Drawing.Point(69, 203)
        TéléphoneLabel.Name = "TéléphoneLabel"
        TéléphoneLabel.Size = New System.Drawing.Size(98, 20)
        TéléphoneLabel.TabIndex = 34
        TéléphoneLabel.Text = "Téléphone:"
        '
        'VilleLabel
        '
        VilleLabel.AutoSize = True
        VilleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VilleLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        VilleLabel.Location = New System.Drawing.Point(77, 154)
        VilleLabel.Name = "VilleLabel"
        VilleLabel.Size = New System.Drawing.Size(48, 20)
        VilleLabel.TabIndex = 32
        VilleLabel.Text = "Ville:"
        '
        'AdresseLabel
        '
        AdresseLabel.AutoSize = True
        AdresseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AdresseLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        AdresseLabel.Location = New System.Drawing.Point(67, 107)
        AdresseLabel.Name = "AdresseLabel"
        AdresseLabel.Size = New System.Drawing.Size(80, 20)
        AdresseLabel.TabIndex = 30
        AdresseLabel.Text = "Adresse:"
        '
        'NometabLabel
        '
        NometabLabel.AutoSize = True
        NometabLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NometabLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        NometabLabel.Location = New System.Drawing.Point(67, 63)
        NometabLabel.Name = "NometabLabel"
        NometabLabel.Size = New System.Drawing.Size(75, 20)
        NometabLabel.TabIndex = 28
        NometabLabel.Text = "Société:"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.Location = New System.Drawing.Point(786, 495)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(165, 113)
        Me.Button1.TabIndex = 28
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(CapitalLabel)
        Me.GroupBox1.Controls.Add(Me.CapitalTextBox)
        Me.GroupBox1.Controls.Add(CompteLabel)
        Me.GroupBox1.Controls.Add(Me.CompteTextBox)
        Me.GroupBox1.Controls.Add(ICELabel)
        Me.GroupBox1.Controls.Add(Me.ICETextBox)
        Me.GroupBox1.Controls.Add(IFLabel)
        Me.GroupBox1.Controls.Add(Me.IFTextBox)
        Me.GroupBox1.Controls.Add(RCLabel)
        Me.GroupBox1.Controls.Add(Me.RCTextBox)
        Me.GroupBox1.Controls.Add(CNSSLabel)
        Me.GroupBox1.Controls.Add(Me.CNSSTextBox)
        Me.GroupBox1.Controls.Add(PatenteLabel)
        Me.GroupBox1.Controls.Add(Me.PatenteTextBox)
        Me.GroupBox1.Controls.Add(NumautoriseLabel)
        Me.GroupBox1.Controls.Add(Me.NumautoriseTextBox)
        Me.GroupBox1.Controls.Add(FaxeLabel)
        Me.GroupBox1.Controls.Add(Me.FaxeTextBox)
        Me.GroupBox1.Controls.Add(TéléphoneLabel)
        Me.GroupBox1.Controls.Add(Me.TéléphoneTextBox)
        Me.GroupBox1.Controls.Add(VilleLabel)
        Me.GroupBox1.Controls.Add(Me.VilleTextBox)
        Me.GroupBox1.Controls.Add(AdresseLabel)
        Me.GroupBox1.Controls.Add(Me.AdresseTextBox)
        Me.GroupBox1.Controls.Add(NometabLabel)
        Me.GroupBox1.Controls.Add(Me.NometabTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(100, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(643, 590)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        '
        'CapitalTextBox
        '
        Me.CapitalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.CapitalTextBox.Location = New System.Drawing.Point(174, 508)
        Me.CapitalTextBox.Name = "CapitalTextBox"
        Me.CapitalTextBox.Size = New System.Drawing.Size(245, 26)
        Me.CapitalTextBox.TabIndex = 53
        '
        'CompteTextBox
        '
        Me.CompteTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.CompteTextBox.Location = New System.Drawing.Point(174, 404)
        Me.CompteTextBox.Name = "CompteTextBox"
        Me.CompteTextBox.Size = New System.Drawing.Size(435, 26)
        Me.CompteTextBox.TabIndex = 51
        '
        'ICETextBox
        '
        Me.ICETextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ICETextBox.Location = New System.Drawing.Point(174, 353)
        Me.ICETextBox.Name = "ICETextBox"
        Me.ICETextBox.Size = New System.Drawing.Size(435, 26)
        Me.ICETextBox.TabIndex = 49
        '
        'IFTextBox
        '
        Me.IFTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.IFTextBox.Location = New System.Drawing.Point(509, 301)
        Me.IFTextBox.Name = "IFTextBox"
        Me.IFTextBox.Size = New System.Drawing.Size(100, 26)
        Me.IFTextBox.TabIndex = 47
        '
        'RCTextBox
        '
        Me.RCTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RCTextBox.Location = New System.Drawing.Point(334, 298)
        Me.RCTextBox.Name = "RCTextBox"
        Me.RCTextBox.Size = New System.Drawing.Size(100, 26)
        Me.RCTextBox.TabIndex = 45
        '
        'CNSSTextBox
        '
        Me.CNSSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.CNSSTextBox.Location = New System.Drawing.Point(174, 459)
        Me.CNSSTextBox.Name = "CNSSTextBox"
        Me.CNSSTextBox.Size = New System.Drawing.Size(245, 26)
        Me.CNSSTextBox.TabIndex = 43
        '
        'PatenteTextBox
        '
        Me.PatenteTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.PatenteTextBox.Location = New System.Drawing.Point(174, 298)
        Me.PatenteTextBox.Name = "PatenteTextBox"
        Me.PatenteTextBox.Size = New System.Drawing.Size(100, 26)
        Me.PatenteTextBox.TabIndex = 41
        '
        'NumautoriseTextBox
        '
        Me.NumautoriseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.NumautoriseTextBox.Location = New System.Drawing.Point(174, 249)
        Me.NumautoriseTextBox.Name = "NumautoriseTextBox"
        Me.NumautoriseTextBox.Size = New System.Drawing.Size(435, 26)
        Me.NumautoriseTextBox.TabIndex = 39
        '
        'FaxeTextBox
        '
        Me.FaxeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.FaxeTextBox.Location = New System.Drawing.Point(440, 200)
        Me.FaxeTextBox.Name = "FaxeTextBox"
        Me.FaxeTextBox.Size = New System.Drawing.Size(169, 26)
        Me.FaxeTextBox.TabIndex = 37
        '
        'TéléphoneTextBox
        '
        Me.TéléphoneTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.TéléphoneTextBox.Location = New System.Drawing.Point(174, 200)
        Me.TéléphoneTextBox.Name = "TéléphoneTextBox"
        Me.TéléphoneTextBox.Size = New System.Drawing.Size(169, 26)
        Me.TéléphoneTextBox.TabIndex = 35
        '
        'VilleTextBox
        '
        Me.VilleTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.VilleTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.VilleTextBox.Location = New System.Drawing.Point(174, 151)
        Me.VilleTextBox.Name = "VilleTextBox"
        Me.VilleTextBox.Size = New System.Drawing.Size(435, 26)
        Me.VilleTextBox.TabIndex = 33
        '
        'AdresseTextBox
        '
        Me.AdresseTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AdresseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.AdresseTextBox.Location = New System.Drawing.Point(174, 101)
        Me.AdresseTextBox.Name = "AdresseTextBox"
        Me.AdresseTextBox.Size = New System.Drawing.Size(435, 26)
        Me.AdresseTextBox.TabIndex = 31
        '
        'NometabTextBox
        '
        Me.NometabTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NometabTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.NometabTextBox.Location = New System.Drawing.Point(174, 57)
        Me.NometabTextBox.Name = "NometabTextBox"
        Me.NometabTextBox.Size = New System.Drawing.Size(435, 26)
        Me.NometabTextBox.TabIndex = 29
        '
        'Button2
        '
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.Location = New System.Drawing.Point(786, 358)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(186, 75)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Modifier"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FEtablis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaGreen
        Me.ClientSize = New System.Drawing.Size(1047, 632)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "FEtablis"
        Me.Text = "FEtablis"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents CapitalTextBox As System.Windows.Forms.TextBox
    Public WithEvents CompteTextBox As System.Windows.Forms.TextBox
    Public WithEvents ICETextBox As System.Windows.Forms.TextBox
    Public WithEvents IFTextBox As System.Windows.Forms.TextBox
    Public WithEvents RCTextBox As System.Windows.Forms.TextBox
    Public WithEvents CNSSTextBox As System.Windows.Forms.TextBox
    Public WithEvents PatenteTextBox As System.Windows.Forms.TextBox
    Public WithEvents NumautoriseTextBox As System.Windows.Forms.TextBox
    Public WithEvents FaxeTextBox As System.Windows.Forms.TextBox
    Public WithEvents TéléphoneTextBox As System.Windows.Forms.TextBox
    Public WithEvents VilleTextBox As System.Windows.Forms.TextBox
    Public WithEvents AdresseTextBox As System.Windows.Forms.TextBox
    Public WithEvents NometabTextBox As System.Windows.Forms.TextBox
End Class
