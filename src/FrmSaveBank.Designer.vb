<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveBank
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSaveBank))
        Me.TxtLibelle = New System.Windows.Forms.TextBox()
        Me.LblLibelle = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicMandatoryField2 = New System.Windows.Forms.PictureBox()
        Me.PicPrimaryKey1 = New System.Windows.Forms.PictureBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtSharpNumber = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtOrderY = New System.Windows.Forms.TextBox()
        Me.TxtOrderX = New System.Windows.Forms.TextBox()
        Me.TxtLetterY = New System.Windows.Forms.TextBox()
        Me.TxtLetterX = New System.Windows.Forms.TextBox()
        Me.TxtSharpY = New System.Windows.Forms.TextBox()
        Me.TxtSharpX = New System.Windows.Forms.TextBox()
        Me.TxtMntY = New System.Windows.Forms.TextBox()
        Me.TxtMntX = New System.Windows.Forms.TextBox()
        Me.LinkDefaultSettings = New System.Windows.Forms.LinkLabel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCodeBanc = New System.Windows.Forms.Label()
        Me.LblType = New System.Windows.Forms.Label()
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton()
        Me.CmdSave = New CloudToolkitN6.CloudDesktopButton()
        Me.TxtDateY = New System.Windows.Forms.TextBox()
        Me.TxtDateX = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtLibelle
        '
        Me.TxtLibelle.BackColor = System.Drawing.Color.White
        Me.TxtLibelle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLibelle.ForeColor = System.Drawing.Color.Black
        Me.TxtLibelle.Location = New System.Drawing.Point(114, 41)
        Me.TxtLibelle.MaxLength = 50
        Me.TxtLibelle.Name = "TxtLibelle"
        Me.TxtLibelle.Size = New System.Drawing.Size(200, 22)
        Me.TxtLibelle.TabIndex = 1
        Me.TxtLibelle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblLibelle
        '
        Me.LblLibelle.AutoSize = True
        Me.LblLibelle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLibelle.ForeColor = System.Drawing.Color.Black
        Me.LblLibelle.Location = New System.Drawing.Point(6, 44)
        Me.LblLibelle.Name = "LblLibelle"
        Me.LblLibelle.Size = New System.Drawing.Size(45, 14)
        Me.LblLibelle.TabIndex = 23
        Me.LblLibelle.Text = "&Libellé"
        '
        'PicMandatoryField2
        '
        Me.PicMandatoryField2.Image = CType(resources.GetObject("PicMandatoryField2.Image"), System.Drawing.Image)
        Me.PicMandatoryField2.Location = New System.Drawing.Point(319, 44)
        Me.PicMandatoryField2.Name = "PicMandatoryField2"
        Me.PicMandatoryField2.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField2.TabIndex = 672
        Me.PicMandatoryField2.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField2, "Champ obligatoire")
        '
        'PicPrimaryKey1
        '
        Me.PicPrimaryKey1.Image = CType(resources.GetObject("PicPrimaryKey1.Image"), System.Drawing.Image)
        Me.PicPrimaryKey1.Location = New System.Drawing.Point(92, 17)
        Me.PicPrimaryKey1.Name = "PicPrimaryKey1"
        Me.PicPrimaryKey1.Size = New System.Drawing.Size(16, 16)
        Me.PicPrimaryKey1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicPrimaryKey1.TabIndex = 629
        Me.PicPrimaryKey1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicPrimaryKey1, "Clé primaire")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TxtDateY)
        Me.GroupBox1.Controls.Add(Me.TxtDateX)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.PictureBox6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TxtSharpNumber)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtOrderY)
        Me.GroupBox1.Controls.Add(Me.TxtOrderX)
        Me.GroupBox1.Controls.Add(Me.TxtLetterY)
        Me.GroupBox1.Controls.Add(Me.TxtLetterX)
        Me.GroupBox1.Controls.Add(Me.TxtSharpY)
        Me.GroupBox1.Controls.Add(Me.TxtSharpX)
        Me.GroupBox1.Controls.Add(Me.TxtMntY)
        Me.GroupBox1.Controls.Add(Me.TxtMntX)
        Me.GroupBox1.Controls.Add(Me.LinkDefaultSettings)
        Me.GroupBox1.Controls.Add(Me.PictureBox10)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.PictureBox7)
        Me.GroupBox1.Controls.Add(Me.PictureBox8)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.PictureBox5)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TxtCodeBanc)
        Me.GroupBox1.Controls.Add(Me.TxtLibelle)
        Me.GroupBox1.Controls.Add(Me.LblLibelle)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField2)
        Me.GroupBox1.Controls.Add(Me.PicPrimaryKey1)
        Me.GroupBox1.Controls.Add(Me.LblType)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(343, 255)
        Me.GroupBox1.TabIndex = 674
        Me.GroupBox1.TabStop = False
        '
        'TxtSharpNumber
        '
        Me.TxtSharpNumber.Location = New System.Drawing.Point(138, 203)
        Me.TxtSharpNumber.MaxLength = 2
        Me.TxtSharpNumber.Name = "TxtSharpNumber"
        Me.TxtSharpNumber.Size = New System.Drawing.Size(66, 20)
        Me.TxtSharpNumber.TabIndex = 708
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 206)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 14)
        Me.Label5.TabIndex = 707
        Me.Label5.Text = "&Nombre"
        '
        'TxtOrderY
        '
        Me.TxtOrderY.Location = New System.Drawing.Point(248, 149)
        Me.TxtOrderY.MaxLength = 5
        Me.TxtOrderY.Name = "TxtOrderY"
        Me.TxtOrderY.Size = New System.Drawing.Size(66, 20)
        Me.TxtOrderY.TabIndex = 706
        '
        'TxtOrderX
        '
        Me.TxtOrderX.Location = New System.Drawing.Point(138, 149)
        Me.TxtOrderX.MaxLength = 5
        Me.TxtOrderX.Name = "TxtOrderX"
        Me.TxtOrderX.Size = New System.Drawing.Size(66, 20)
        Me.TxtOrderX.TabIndex = 705
        '
        'TxtLetterY
        '
        Me.TxtLetterY.Location = New System.Drawing.Point(248, 122)
        Me.TxtLetterY.MaxLength = 5
        Me.TxtLetterY.Name = "TxtLetterY"
        Me.TxtLetterY.Size = New System.Drawing.Size(66, 20)
        Me.TxtLetterY.TabIndex = 704
        '
        'TxtLetterX
        '
        Me.TxtLetterX.Location = New System.Drawing.Point(138, 122)
        Me.TxtLetterX.MaxLength = 5
        Me.TxtLetterX.Name = "TxtLetterX"
        Me.TxtLetterX.Size = New System.Drawing.Size(66, 20)
        Me.TxtLetterX.TabIndex = 703
        '
        'TxtSharpY
        '
        Me.TxtSharpY.Location = New System.Drawing.Point(248, 95)
        Me.TxtSharpY.MaxLength = 5
        Me.TxtSharpY.Name = "TxtSharpY"
        Me.TxtSharpY.Size = New System.Drawing.Size(66, 20)
        Me.TxtSharpY.TabIndex = 702
        '
        'TxtSharpX
        '
        Me.TxtSharpX.Location = New System.Drawing.Point(138, 95)
        Me.TxtSharpX.MaxLength = 5
        Me.TxtSharpX.Name = "TxtSharpX"
        Me.TxtSharpX.Size = New System.Drawing.Size(66, 20)
        Me.TxtSharpX.TabIndex = 701
        '
        'TxtMntY
        '
        Me.TxtMntY.Location = New System.Drawing.Point(248, 68)
        Me.TxtMntY.MaxLength = 5
        Me.TxtMntY.Name = "TxtMntY"
        Me.TxtMntY.Size = New System.Drawing.Size(66, 20)
        Me.TxtMntY.TabIndex = 700
        '
        'TxtMntX
        '
        Me.TxtMntX.Location = New System.Drawing.Point(138, 68)
        Me.TxtMntX.MaxLength = 5
        Me.TxtMntX.Name = "TxtMntX"
        Me.TxtMntX.Size = New System.Drawing.Size(66, 20)
        Me.TxtMntX.TabIndex = 699
        '
        'LinkDefaultSettings
        '
        Me.LinkDefaultSettings.AutoSize = True
        Me.LinkDefaultSettings.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkDefaultSettings.Location = New System.Drawing.Point(6, 233)
        Me.LinkDefaultSettings.Name = "LinkDefaultSettings"
        Me.LinkDefaultSettings.Size = New System.Drawing.Size(239, 13)
        Me.LinkDefaultSettings.TabIndex = 698
        Me.LinkDefaultSettings.TabStop = True
        Me.LinkDefaultSettings.Text = "Initialisation des paramètres de mise en page"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.arrow_y32
        Me.PictureBox10.Location = New System.Drawing.Point(224, 150)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 697
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.arrow_x32
        Me.PictureBox11.Location = New System.Drawing.Point(114, 150)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 696
        Me.PictureBox11.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.arrow_y32
        Me.PictureBox7.Location = New System.Drawing.Point(224, 123)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 692
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.arrow_x32
        Me.PictureBox8.Location = New System.Drawing.Point(114, 123)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 691
        Me.PictureBox8.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.arrow_y32
        Me.PictureBox4.Location = New System.Drawing.Point(224, 96)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 687
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.arrow_x32
        Me.PictureBox5.Location = New System.Drawing.Point(114, 96)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 686
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.arrow_y32
        Me.PictureBox3.Location = New System.Drawing.Point(224, 68)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 682
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.arrow_x32
        Me.PictureBox2.Location = New System.Drawing.Point(114, 68)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 681
        Me.PictureBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 14)
        Me.Label4.TabIndex = 676
        Me.Label4.Text = "&Ordre XY"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 14)
        Me.Label3.TabIndex = 675
        Me.Label3.Text = "&Lettre 2 XY"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 14)
        Me.Label2.TabIndex = 674
        Me.Label2.Text = "&Lettre 1 XY"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 14)
        Me.Label1.TabIndex = 673
        Me.Label1.Text = "&Montant XY"
        '
        'TxtCodeBanc
        '
        Me.TxtCodeBanc.BackColor = System.Drawing.Color.White
        Me.TxtCodeBanc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCodeBanc.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtCodeBanc.ForeColor = System.Drawing.Color.Black
        Me.TxtCodeBanc.Location = New System.Drawing.Point(114, 13)
        Me.TxtCodeBanc.Name = "TxtCodeBanc"
        Me.TxtCodeBanc.Size = New System.Drawing.Size(200, 23)
        Me.TxtCodeBanc.TabIndex = 8
        Me.TxtCodeBanc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblType
        '
        Me.LblType.AutoSize = True
        Me.LblType.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblType.ForeColor = System.Drawing.Color.Black
        Me.LblType.Location = New System.Drawing.Point(6, 17)
        Me.LblType.Name = "LblType"
        Me.LblType.Size = New System.Drawing.Size(79, 14)
        Me.LblType.TabIndex = 23
        Me.LblType.Text = "&Code Banque"
        '
        'CmdCancel
        '
        Me.CmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdCancel.AnimationSpeed = 5
        Me.CmdCancel.BackColor = System.Drawing.Color.Transparent
        Me.CmdCancel.BackgroundOpacity = 100
        Me.CmdCancel.BackgroundOpacity_MouseDown = 250
        Me.CmdCancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCancel.BorderOpacity = 170
        Me.CmdCancel.BorderWidth = 3
        Me.CmdCancel.ControlText = "Annuler"
        Me.CmdCancel.CornerRadius = 20
        Me.CmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdCancel.DrawBlackTextBackground = True
        Me.CmdCancel.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCancel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCancel.ForeColor = System.Drawing.Color.Black
        Me.CmdCancel.Icon = CType(resources.GetObject("CmdCancel.Icon"), System.Drawing.Bitmap)
        Me.CmdCancel.Location = New System.Drawing.Point(189, 270)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 22
        '
        'CmdSave
        '
        Me.CmdSave.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdSave.AnimationSpeed = 5
        Me.CmdSave.BackColor = System.Drawing.Color.Transparent
        Me.CmdSave.BackgroundOpacity = 100
        Me.CmdSave.BackgroundOpacity_MouseDown = 250
        Me.CmdSave.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSave.BorderOpacity = 170
        Me.CmdSave.BorderWidth = 2
        Me.CmdSave.ControlText = "Enregistrer"
        Me.CmdSave.CornerRadius = 20
        Me.CmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdSave.DrawBlackTextBackground = True
        Me.CmdSave.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSave.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSave.ForeColor = System.Drawing.Color.Black
        Me.CmdSave.Icon = CType(resources.GetObject("CmdSave.Icon"), System.Drawing.Bitmap)
        Me.CmdSave.Location = New System.Drawing.Point(85, 270)
        Me.CmdSave.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(96, 96)
        Me.CmdSave.TabIndex = 21
        '
        'TxtDateY
        '
        Me.TxtDateY.Location = New System.Drawing.Point(248, 176)
        Me.TxtDateY.MaxLength = 5
        Me.TxtDateY.Name = "TxtDateY"
        Me.TxtDateY.Size = New System.Drawing.Size(66, 20)
        Me.TxtDateY.TabIndex = 713
        '
        'TxtDateX
        '
        Me.TxtDateX.Location = New System.Drawing.Point(138, 176)
        Me.TxtDateX.MaxLength = 5
        Me.TxtDateX.Name = "TxtDateX"
        Me.TxtDateX.Size = New System.Drawing.Size(66, 20)
        Me.TxtDateX.TabIndex = 712
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.arrow_y32
        Me.PictureBox1.Location = New System.Drawing.Point(224, 177)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 711
        Me.PictureBox1.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.arrow_x32
        Me.PictureBox6.Location = New System.Drawing.Point(114, 177)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 710
        Me.PictureBox6.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 14)
        Me.Label6.TabIndex = 709
        Me.Label6.Text = "&Date XY"
        '
        'FrmSaveBank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(367, 374)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSaveBank"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents LblLibelle As System.Windows.Forms.Label
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdSave As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents TxtLibelle As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCodeBanc As System.Windows.Forms.Label
    Friend WithEvents PicMandatoryField2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicPrimaryKey1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblType As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkDefaultSettings As System.Windows.Forms.LinkLabel
    Friend WithEvents TxtMntX As System.Windows.Forms.TextBox
    Friend WithEvents TxtOrderX As System.Windows.Forms.TextBox
    Friend WithEvents TxtLetterY As System.Windows.Forms.TextBox
    Friend WithEvents TxtLetterX As System.Windows.Forms.TextBox
    Friend WithEvents TxtSharpY As System.Windows.Forms.TextBox
    Friend WithEvents TxtSharpX As System.Windows.Forms.TextBox
    Friend WithEvents TxtMntY As System.Windows.Forms.TextBox
    Friend WithEvents TxtOrderY As System.Windows.Forms.TextBox
    Friend WithEvents TxtSharpNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtDateY As System.Windows.Forms.TextBox
    Friend WithEvents TxtDateX As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
