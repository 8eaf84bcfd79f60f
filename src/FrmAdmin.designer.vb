<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAdmin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAdmin))
        Me.LinkProductKey = New System.Windows.Forms.LinkLabel()
        Me.LblDBLocation = New System.Windows.Forms.Label()
        Me.LinkDatabase = New System.Windows.Forms.LinkLabel()
        Me.TxtTitle = New System.Windows.Forms.Label()
        Me.LblVersion = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RDBLetter = New System.Windows.Forms.RadioButton()
        Me.RDBNumber = New System.Windows.Forms.RadioButton()
        Me.LinkMessage = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkReset = New System.Windows.Forms.LinkLabel()
        Me.LinkSharedDB = New System.Windows.Forms.LinkLabel()
        Me.LinkCreateDB = New System.Windows.Forms.LinkLabel()
        Me.LinkSauveParam = New System.Windows.Forms.LinkLabel()
        Me.LinkShortCut = New System.Windows.Forms.LinkLabel()
        Me.AutoUpdateCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtStartupPath = New System.Windows.Forms.TextBox()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LinkProductKey
        '
        Me.LinkProductKey.AutoSize = True
        Me.LinkProductKey.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LinkProductKey.Location = New System.Drawing.Point(12, 9)
        Me.LinkProductKey.Name = "LinkProductKey"
        Me.LinkProductKey.Size = New System.Drawing.Size(96, 17)
        Me.LinkProductKey.TabIndex = 0
        Me.LinkProductKey.TabStop = True
        Me.LinkProductKey.Text = "Clé de produit"
        '
        'LblDBLocation
        '
        Me.LblDBLocation.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDBLocation.Location = New System.Drawing.Point(13, 88)
        Me.LblDBLocation.Name = "LblDBLocation"
        Me.LblDBLocation.Size = New System.Drawing.Size(618, 46)
        Me.LblDBLocation.TabIndex = 9
        Me.LblDBLocation.Text = "Emplacement de la base de données"
        '
        'LinkDatabase
        '
        Me.LinkDatabase.AutoSize = True
        Me.LinkDatabase.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkDatabase.Location = New System.Drawing.Point(12, 60)
        Me.LinkDatabase.Name = "LinkDatabase"
        Me.LinkDatabase.Size = New System.Drawing.Size(232, 17)
        Me.LinkDatabase.TabIndex = 10
        Me.LinkDatabase.TabStop = True
        Me.LinkDatabase.Text = "Emplacement de la base de données"
        '
        'TxtTitle
        '
        Me.TxtTitle.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtTitle.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TxtTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitle.ForeColor = System.Drawing.Color.Black
        Me.TxtTitle.Location = New System.Drawing.Point(0, 440)
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Size = New System.Drawing.Size(643, 27)
        Me.TxtTitle.TabIndex = 11
        Me.TxtTitle.Text = "Title"
        Me.TxtTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblVersion
        '
        Me.LblVersion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVersion.ForeColor = System.Drawing.Color.Red
        Me.LblVersion.Location = New System.Drawing.Point(13, 37)
        Me.LblVersion.Name = "LblVersion"
        Me.LblVersion.Size = New System.Drawing.Size(200, 17)
        Me.LblVersion.TabIndex = 12
        Me.LblVersion.Text = "Version"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 143)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "SplashScreen timeout :"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.NumericUpDown1.Location = New System.Drawing.Point(145, 141)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDown1.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(13, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "SplashScreen timeout :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(201, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 15)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "seconde(s)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(13, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 15)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Montant décimal :"
        '
        'RDBLetter
        '
        Me.RDBLetter.AutoSize = True
        Me.RDBLetter.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RDBLetter.Location = New System.Drawing.Point(145, 169)
        Me.RDBLetter.Name = "RDBLetter"
        Me.RDBLetter.Size = New System.Drawing.Size(60, 19)
        Me.RDBLetter.TabIndex = 16
        Me.RDBLetter.TabStop = True
        Me.RDBLetter.Text = "Lettres"
        Me.RDBLetter.UseVisualStyleBackColor = True
        '
        'RDBNumber
        '
        Me.RDBNumber.AutoSize = True
        Me.RDBNumber.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RDBNumber.Location = New System.Drawing.Point(216, 169)
        Me.RDBNumber.Name = "RDBNumber"
        Me.RDBNumber.Size = New System.Drawing.Size(66, 19)
        Me.RDBNumber.TabIndex = 17
        Me.RDBNumber.TabStop = True
        Me.RDBNumber.Text = "Chiffres"
        Me.RDBNumber.UseVisualStyleBackColor = True
        '
        'LinkMessage
        '
        Me.LinkMessage.AutoSize = True
        Me.LinkMessage.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LinkMessage.Location = New System.Drawing.Point(13, 199)
        Me.LinkMessage.Name = "LinkMessage"
        Me.LinkMessage.Size = New System.Drawing.Size(191, 17)
        Me.LinkMessage.TabIndex = 18
        Me.LinkMessage.TabStop = True
        Me.LinkMessage.Text = "Activer le message du chèque"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox1.Image = My.Resources.Resources.Logo_Priteno_new
        Me.PictureBox1.Location = New System.Drawing.Point(0, 255)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(643, 185)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'LinkReset
        '
        Me.LinkReset.AutoSize = True
        Me.LinkReset.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkReset.Location = New System.Drawing.Point(505, 60)
        Me.LinkReset.Name = "LinkReset"
        Me.LinkReset.Size = New System.Drawing.Size(81, 17)
        Me.LinkReset.TabIndex = 36
        Me.LinkReset.TabStop = True
        Me.LinkReset.Text = "Réinitialiser"
        '
        'LinkSharedDB
        '
        Me.LinkSharedDB.AutoSize = True
        Me.LinkSharedDB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkSharedDB.Location = New System.Drawing.Point(285, 60)
        Me.LinkSharedDB.Name = "LinkSharedDB"
        Me.LinkSharedDB.Size = New System.Drawing.Size(169, 17)
        Me.LinkSharedDB.TabIndex = 35
        Me.LinkSharedDB.TabStop = True
        Me.LinkSharedDB.Text = "Base de données partagée"
        '
        'LinkCreateDB
        '
        Me.LinkCreateDB.AutoSize = True
        Me.LinkCreateDB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkCreateDB.Location = New System.Drawing.Point(355, 196)
        Me.LinkCreateDB.Name = "LinkCreateDB"
        Me.LinkCreateDB.Size = New System.Drawing.Size(231, 17)
        Me.LinkCreateDB.TabIndex = 39
        Me.LinkCreateDB.TabStop = True
        Me.LinkCreateDB.Text = "Créer une nouvelle base de données"
        '
        'LinkSauveParam
        '
        Me.LinkSauveParam.AutoSize = True
        Me.LinkSauveParam.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LinkSauveParam.Location = New System.Drawing.Point(13, 226)
        Me.LinkSauveParam.Name = "LinkSauveParam"
        Me.LinkSauveParam.Size = New System.Drawing.Size(278, 17)
        Me.LinkSauveParam.TabIndex = 40
        Me.LinkSauveParam.TabStop = True
        Me.LinkSauveParam.Text = "Sauvegarder les paramètres de l'application"
        '
        'LinkShortCut
        '
        Me.LinkShortCut.AutoSize = True
        Me.LinkShortCut.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LinkShortCut.Location = New System.Drawing.Point(355, 226)
        Me.LinkShortCut.Name = "LinkShortCut"
        Me.LinkShortCut.Size = New System.Drawing.Size(204, 17)
        Me.LinkShortCut.TabIndex = 41
        Me.LinkShortCut.TabStop = True
        Me.LinkShortCut.Text = "Créer un raccourci sur le bureau"
        '
        'AutoUpdateCheckBox
        '
        Me.AutoUpdateCheckBox.AutoSize = True
        Me.AutoUpdateCheckBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.AutoUpdateCheckBox.Location = New System.Drawing.Point(358, 167)
        Me.AutoUpdateCheckBox.Name = "AutoUpdateCheckBox"
        Me.AutoUpdateCheckBox.Size = New System.Drawing.Size(242, 19)
        Me.AutoUpdateCheckBox.TabIndex = 42
        Me.AutoUpdateCheckBox.Text = "Installation automatique des mises à jour"
        Me.AutoUpdateCheckBox.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(201, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 15)
        Me.Label2.TabIndex = 913
        Me.Label2.Text = "Chemin de démarrage :"
        '
        'TxtStartupPath
        '
        Me.TxtStartupPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "str_startup_path", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtStartupPath.Enabled = False
        Me.TxtStartupPath.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TxtStartupPath.Location = New System.Drawing.Point(343, 9)
        Me.TxtStartupPath.Name = "TxtStartupPath"
        Me.TxtStartupPath.Size = New System.Drawing.Size(269, 23)
        Me.TxtStartupPath.TabIndex = 914
        Me.TxtStartupPath.Text = My.MySettings.Default.str_startup_path
        '
        'FrmAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(643, 467)
        Me.Controls.Add(Me.TxtStartupPath)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AutoUpdateCheckBox)
        Me.Controls.Add(Me.LinkShortCut)
        Me.Controls.Add(Me.LinkSauveParam)
        Me.Controls.Add(Me.LinkCreateDB)
        Me.Controls.Add(Me.LinkReset)
        Me.Controls.Add(Me.LinkSharedDB)
        Me.Controls.Add(Me.LinkMessage)
        Me.Controls.Add(Me.RDBNumber)
        Me.Controls.Add(Me.RDBLetter)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblVersion)
        Me.Controls.Add(Me.LinkDatabase)
        Me.Controls.Add(Me.LblDBLocation)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkProductKey)
        Me.Controls.Add(Me.TxtTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAdmin"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Administration"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkProductKey As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblDBLocation As System.Windows.Forms.Label
    Friend WithEvents LinkDatabase As System.Windows.Forms.LinkLabel
    Friend WithEvents TxtTitle As System.Windows.Forms.Label
    Friend WithEvents LblVersion As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RDBLetter As System.Windows.Forms.RadioButton
    Friend WithEvents RDBNumber As System.Windows.Forms.RadioButton
    Friend WithEvents LinkMessage As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkReset As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkSharedDB As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkCreateDB As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkSauveParam As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkShortCut As System.Windows.Forms.LinkLabel
    Friend WithEvents AutoUpdateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TxtStartupPath As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
