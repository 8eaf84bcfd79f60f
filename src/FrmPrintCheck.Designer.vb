<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintCheck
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrintCheck))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtPlace = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtProp = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtNumCheck = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtMontantLetter = New System.Windows.Forms.Label()
        Me.TxtOrder = New System.Windows.Forms.TextBox()
        Me.TxtMontant = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CmbBanc = New System.Windows.Forms.ComboBox()
        Me.TblBancBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintCheckDataSet = New PrintCheckDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PicBetaActivation = New System.Windows.Forms.PictureBox()
        Me.LinkActivate = New System.Windows.Forms.LinkLabel()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.PrintCheck = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.CmdSettings = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdUsers = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdBanc = New System.Windows.Forms.ToolStripButton()
        Me.CmdCheck = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdAbout = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblUsername = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblRole = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TxtTitle = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TxtCopyright = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PnlTitle = New System.Windows.Forms.Panel()
        Me.PicPanelTitle = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TblBancTableAdapter = New PrintCheck.PrintCheckDataSetTableAdapters.TblBancTableAdapter()
        Me.BtnPreviewCheck = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.PicBeta = New System.Windows.Forms.PictureBox()
        Me.LblCompany = New System.Windows.Forms.Label()
        Me.TblSocieteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LblDateTime = New System.Windows.Forms.Label()
        Me.TblSocieteTableAdapter = New PrintCheck.PrintCheckDataSetTableAdapters.TblSocieteTableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintCheckDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBetaActivation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.PnlTitle.SuspendLayout()
        CType(Me.PicPanelTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.DTP1)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TxtPlace)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TxtProp)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TxtNumCheck)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TxtMontantLetter)
        Me.Panel1.Controls.Add(Me.TxtOrder)
        Me.Panel1.Controls.Add(Me.TxtMontant)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.CmbBanc)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(12, 178)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(750, 184)
        Me.Panel1.TabIndex = 1
        '
        'DTP1
        '
        Me.DTP1.Enabled = False
        Me.DTP1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.DTP1.Location = New System.Drawing.Point(472, 148)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.Size = New System.Drawing.Size(269, 25)
        Me.DTP1.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(377, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 17)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "&Date :"
        '
        'TxtPlace
        '
        Me.TxtPlace.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "str_place", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtPlace.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxtPlace.Location = New System.Drawing.Point(95, 148)
        Me.TxtPlace.Name = "TxtPlace"
        Me.TxtPlace.Size = New System.Drawing.Size(269, 25)
        Me.TxtPlace.TabIndex = 6
        Me.TxtPlace.Text = My.MySettings.Default.str_place
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 17)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "&Lieu :"
        '
        'TxtProp
        '
        Me.TxtProp.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxtProp.Location = New System.Drawing.Point(472, 117)
        Me.TxtProp.Name = "TxtProp"
        Me.TxtProp.Size = New System.Drawing.Size(269, 25)
        Me.TxtProp.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(377, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "&Propriétaire :"
        '
        'TxtNumCheck
        '
        Me.TxtNumCheck.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxtNumCheck.Location = New System.Drawing.Point(95, 117)
        Me.TxtNumCheck.Name = "TxtNumCheck"
        Me.TxtNumCheck.Size = New System.Drawing.Size(269, 25)
        Me.TxtNumCheck.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 17)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "&N° chèque :"
        '
        'TxtMontantLetter
        '
        Me.TxtMontantLetter.AutoEllipsis = True
        Me.TxtMontantLetter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtMontantLetter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMontantLetter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMontantLetter.Location = New System.Drawing.Point(95, 39)
        Me.TxtMontantLetter.Name = "TxtMontantLetter"
        Me.TxtMontantLetter.Size = New System.Drawing.Size(646, 40)
        Me.TxtMontantLetter.TabIndex = 7
        Me.TxtMontantLetter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtOrder
        '
        Me.TxtOrder.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxtOrder.Location = New System.Drawing.Point(95, 86)
        Me.TxtOrder.Name = "TxtOrder"
        Me.TxtOrder.Size = New System.Drawing.Size(269, 25)
        Me.TxtOrder.TabIndex = 2
        '
        'TxtMontant
        '
        Me.TxtMontant.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxtMontant.Location = New System.Drawing.Point(95, 8)
        Me.TxtMontant.Name = "TxtMontant"
        Me.TxtMontant.Size = New System.Drawing.Size(646, 25)
        Me.TxtMontant.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "&À l'ordre de :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "&Lettre :"
        '
        'CmbBanc
        '
        Me.CmbBanc.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblBancBindingSource, "idbanc", True))
        Me.CmbBanc.DataSource = Me.TblBancBindingSource
        Me.CmbBanc.DisplayMember = "libbanc"
        Me.CmbBanc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBanc.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CmbBanc.FormattingEnabled = True
        Me.CmbBanc.Location = New System.Drawing.Point(472, 86)
        Me.CmbBanc.Name = "CmbBanc"
        Me.CmbBanc.Size = New System.Drawing.Size(269, 25)
        Me.CmbBanc.TabIndex = 3
        Me.CmbBanc.ValueMember = "libbanc"
        '
        'TblBancBindingSource
        '
        Me.TblBancBindingSource.DataMember = "TblBanc"
        Me.TblBancBindingSource.DataSource = Me.PrintCheckDataSet
        '
        'PrintCheckDataSet
        '
        Me.PrintCheckDataSet.DataSetName = "PrintCheckDataSet"
        Me.PrintCheckDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "&Montant :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label4.Location = New System.Drawing.Point(377, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "&Banque :"
        '
        'PicBetaActivation
        '
        Me.PicBetaActivation.Image = My.Resources.Resources.Activation32
        Me.PicBetaActivation.Location = New System.Drawing.Point(92, 85)
        Me.PicBetaActivation.Name = "PicBetaActivation"
        Me.PicBetaActivation.Size = New System.Drawing.Size(32, 32)
        Me.PicBetaActivation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBetaActivation.TabIndex = 8
        Me.PicBetaActivation.TabStop = False
        Me.PicBetaActivation.Visible = False
        '
        'LinkActivate
        '
        Me.LinkActivate.AutoSize = True
        Me.LinkActivate.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LinkActivate.Location = New System.Drawing.Point(130, 93)
        Me.LinkActivate.Name = "LinkActivate"
        Me.LinkActivate.Size = New System.Drawing.Size(216, 17)
        Me.LinkActivate.TabIndex = 2
        Me.LinkActivate.TabStop = True
        Me.LinkActivate.Text = "Version d'essai, Activer l'application"
        Me.LinkActivate.Visible = False
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.Color.LightBlue
        Me.BtnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrint.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.Image = My.Resources.Resources.print32
        Me.BtnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnPrint.Location = New System.Drawing.Point(554, 368)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(108, 77)
        Me.BtnPrint.TabIndex = 9
        Me.BtnPrint.Text = "&Imprimer"
        Me.BtnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'PrintCheck
        '
        Me.PrintCheck.DocumentName = "Priteno Chèque"
        Me.PrintCheck.OriginAtMargins = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(398, 298)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdSettings, Me.ToolStripSeparator1, Me.CmdUsers, Me.ToolStripSeparator4, Me.CmdBanc, Me.CmdCheck, Me.ToolStripSeparator2, Me.CmdExit, Me.ToolStripSeparator3, Me.CmdAbout})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip2.Size = New System.Drawing.Size(774, 39)
        Me.ToolStrip2.TabIndex = 830
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'CmdSettings
        '
        Me.CmdSettings.Image = My.Resources.Resources.settings32
        Me.CmdSettings.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdSettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdSettings.Name = "CmdSettings"
        Me.CmdSettings.Size = New System.Drawing.Size(102, 36)
        Me.CmdSettings.Text = "Paramètres"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'CmdUsers
        '
        Me.CmdUsers.Image = My.Resources.Resources.users32
        Me.CmdUsers.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdUsers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdUsers.Name = "CmdUsers"
        Me.CmdUsers.Size = New System.Drawing.Size(153, 36)
        Me.CmdUsers.Text = "Gestion d'utilisateurs"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'CmdBanc
        '
        Me.CmdBanc.Image = My.Resources.Resources.bank32
        Me.CmdBanc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdBanc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdBanc.Name = "CmdBanc"
        Me.CmdBanc.Size = New System.Drawing.Size(88, 36)
        Me.CmdBanc.Text = "Banques"
        '
        'CmdCheck
        '
        Me.CmdCheck.Image = My.Resources.Resources.cheque32
        Me.CmdCheck.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdCheck.Name = "CmdCheck"
        Me.CmdCheck.Size = New System.Drawing.Size(89, 36)
        Me.CmdCheck.Text = "Chèques"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator2.Visible = False
        '
        'CmdExit
        '
        Me.CmdExit.Image = My.Resources.Resources.exit32
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(80, 36)
        Me.CmdExit.Text = "Quitter"
        Me.CmdExit.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'CmdAbout
        '
        Me.CmdAbout.Image = My.Resources.Resources.about32
        Me.CmdAbout.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdAbout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdAbout.Name = "CmdAbout"
        Me.CmdAbout.Size = New System.Drawing.Size(91, 36)
        Me.CmdAbout.Text = "À propos"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3, Me.LblUsername, Me.ToolStripStatusLabel4, Me.LblRole, Me.TxtTitle, Me.TxtCopyright})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 455)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(774, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 831
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel3.Image = My.Resources.Resources.users32
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(128, 17)
        Me.ToolStripStatusLabel3.Text = "&Nom d'utilisateur : "
        '
        'LblUsername
        '
        Me.LblUsername.BackColor = System.Drawing.Color.Transparent
        Me.LblUsername.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUsername.ForeColor = System.Drawing.Color.Red
        Me.LblUsername.Name = "LblUsername"
        Me.LblUsername.Size = New System.Drawing.Size(42, 17)
        Me.LblUsername.Text = "admin"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(44, 17)
        Me.ToolStripStatusLabel4.Text = "&Type : "
        '
        'LblRole
        '
        Me.LblRole.BackColor = System.Drawing.Color.Transparent
        Me.LblRole.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRole.ForeColor = System.Drawing.Color.Red
        Me.LblRole.Name = "LblRole"
        Me.LblRole.Size = New System.Drawing.Size(93, 17)
        Me.LblRole.Text = "Administrateur"
        '
        'TxtTitle
        '
        Me.TxtTitle.BackColor = System.Drawing.Color.Transparent
        Me.TxtTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Size = New System.Drawing.Size(390, 17)
        Me.TxtTitle.Spring = True
        Me.TxtTitle.Text = "Title et Version"
        Me.TxtTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCopyright
        '
        Me.TxtCopyright.BackColor = System.Drawing.Color.Transparent
        Me.TxtCopyright.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCopyright.ForeColor = System.Drawing.Color.Red
        Me.TxtCopyright.Name = "TxtCopyright"
        Me.TxtCopyright.Size = New System.Drawing.Size(62, 17)
        Me.TxtCopyright.Text = "Copyright"
        Me.TxtCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlTitle
        '
        Me.PnlTitle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PnlTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlTitle.Controls.Add(Me.PicPanelTitle)
        Me.PnlTitle.Controls.Add(Me.LinkActivate)
        Me.PnlTitle.Controls.Add(Me.PicBetaActivation)
        Me.PnlTitle.Location = New System.Drawing.Point(12, 50)
        Me.PnlTitle.Name = "PnlTitle"
        Me.PnlTitle.Size = New System.Drawing.Size(451, 122)
        Me.PnlTitle.TabIndex = 0
        '
        'PicPanelTitle
        '
        Me.PicPanelTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.PicPanelTitle.Image = My.Resources.Resources.logoprintcheck1
        Me.PicPanelTitle.Location = New System.Drawing.Point(0, 0)
        Me.PicPanelTitle.Name = "PicPanelTitle"
        Me.PicPanelTitle.Size = New System.Drawing.Size(449, 83)
        Me.PicPanelTitle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPanelTitle.TabIndex = 9
        Me.PicPanelTitle.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TblBancTableAdapter
        '
        Me.TblBancTableAdapter.ClearBeforeFill = True
        '
        'BtnPreviewCheck
        '
        Me.BtnPreviewCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPreviewCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnPreviewCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPreviewCheck.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreviewCheck.Image = My.Resources.Resources.previewdoc32
        Me.BtnPreviewCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnPreviewCheck.Location = New System.Drawing.Point(454, 368)
        Me.BtnPreviewCheck.Name = "BtnPreviewCheck"
        Me.BtnPreviewCheck.Size = New System.Drawing.Size(94, 77)
        Me.BtnPreviewCheck.TabIndex = 8
        Me.BtnPreviewCheck.Text = "&Aperçu"
        Me.BtnPreviewCheck.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPreviewCheck.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.Image = My.Resources.Resources.exit32
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(668, 368)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(94, 77)
        Me.BtnExit.TabIndex = 10
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'PicBeta
        '
        Me.PicBeta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBeta.Location = New System.Drawing.Point(469, 50)
        Me.PicBeta.Name = "PicBeta"
        Me.PicBeta.Size = New System.Drawing.Size(293, 122)
        Me.PicBeta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBeta.TabIndex = 834
        Me.PicBeta.TabStop = False
        '
        'LblCompany
        '
        Me.LblCompany.BackColor = System.Drawing.Color.White
        Me.LblCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCompany.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblSocieteBindingSource, "cod_soc", True))
        Me.LblCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Lib_Soc", True))
        Me.LblCompany.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCompany.ForeColor = System.Drawing.Color.Blue
        Me.LblCompany.Location = New System.Drawing.Point(12, 368)
        Me.LblCompany.Name = "LblCompany"
        Me.LblCompany.Size = New System.Drawing.Size(436, 36)
        Me.LblCompany.TabIndex = 838
        Me.LblCompany.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TblSocieteBindingSource
        '
        Me.TblSocieteBindingSource.DataMember = "TblSociete"
        Me.TblSocieteBindingSource.DataSource = Me.PrintCheckDataSet
        '
        'LblDateTime
        '
        Me.LblDateTime.BackColor = System.Drawing.Color.White
        Me.LblDateTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblDateTime.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDateTime.Location = New System.Drawing.Point(12, 409)
        Me.LblDateTime.Name = "LblDateTime"
        Me.LblDateTime.Size = New System.Drawing.Size(436, 36)
        Me.LblDateTime.TabIndex = 837
        Me.LblDateTime.Text = "Date and Time"
        Me.LblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TblSocieteTableAdapter
        '
        Me.TblSocieteTableAdapter.ClearBeforeFill = True
        '
        'FrmPrintCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(774, 477)
        Me.Controls.Add(Me.LblCompany)
        Me.Controls.Add(Me.LblDateTime)
        Me.Controls.Add(Me.PicBeta)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnPreviewCheck)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PnlTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmPrintCheck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintCheckDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBetaActivation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.PnlTitle.ResumeLayout(False)
        Me.PnlTitle.PerformLayout()
        CType(Me.PicPanelTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PnlTitle As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents CmbBanc As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtMontantLetter As System.Windows.Forms.Label
    Friend WithEvents TxtOrder As System.Windows.Forms.TextBox
    Friend WithEvents TxtMontant As System.Windows.Forms.TextBox
    Friend WithEvents PrintCheck As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblUsername As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblRole As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TxtTitle As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TxtCopyright As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CmdSettings As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdUsers As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdBanc As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdCheck As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PrintCheckDataSet As PrintCheckDataSet
    Friend WithEvents TblBancBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBancTableAdapter As PrintCheck.PrintCheckDataSetTableAdapters.TblBancTableAdapter
    Friend WithEvents BtnPreviewCheck As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdAbout As System.Windows.Forms.ToolStripButton
    Friend WithEvents PicBeta As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LinkActivate As System.Windows.Forms.LinkLabel
    Friend WithEvents PicBetaActivation As System.Windows.Forms.PictureBox
    Friend WithEvents TxtProp As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtNumCheck As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PicPanelTitle As System.Windows.Forms.PictureBox
    Friend WithEvents LblCompany As System.Windows.Forms.Label
    Friend WithEvents LblDateTime As System.Windows.Forms.Label
    Friend WithEvents TblSocieteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSocieteTableAdapter As PrintCheck.PrintCheckDataSetTableAdapters.TblSocieteTableAdapter
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtPlace As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker

End Class
