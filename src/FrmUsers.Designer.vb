<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUsers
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUsers))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.EndWithRadioButton = New System.Windows.Forms.RadioButton()
        Me.ContainsExactRadioButton = New System.Windows.Forms.RadioButton()
        Me.ContainsRadioButton = New System.Windows.Forms.RadioButton()
        Me.StartWithRadioButton = New System.Windows.Forms.RadioButton()
        Me.GBoxRecherche = New System.Windows.Forms.GroupBox()
        Me.TxtSearch = New System.Windows.Forms.ComboBox()
        Me.LblSearchList = New System.Windows.Forms.Label()
        Me.LblSearchBy = New System.Windows.Forms.Label()
        Me.CmbSearchBy = New System.Windows.Forms.ComboBox()
        Me.PnlHead = New System.Windows.Forms.Panel()
        Me.EtiPendu = New System.Windows.Forms.PictureBox()
        Me.PicArticle = New System.Windows.Forms.PictureBox()
        Me.TblUserBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TblUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintCheckDataSet = New PrintCheck.PrintCheckDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.CmdAdd = New System.Windows.Forms.ToolStripButton()
        Me.CmdEdit = New System.Windows.Forms.ToolStripButton()
        Me.CmdChangePass = New System.Windows.Forms.ToolStripButton()
        Me.CmdDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdInfos = New System.Windows.Forms.ToolStripButton()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.TblUserDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.User_Login = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ty_pe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimerAffichage = New System.Windows.Forms.Timer(Me.components)
        Me.TblUserTableAdapter = New PrintCheck.PrintCheckDataSetTableAdapters.TblUserTableAdapter()
        Me.TableAdapterManager = New PrintCheck.PrintCheckDataSetTableAdapters.TableAdapterManager()
        Me.GBoxRecherche.SuspendLayout()
        Me.PnlHead.SuspendLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicArticle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblUserBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblUserBindingNavigator.SuspendLayout()
        CType(Me.TblUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintCheckDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblUserDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EndWithRadioButton
        '
        Me.EndWithRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.EndWithRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.EndWithRadioButton.FlatAppearance.BorderSize = 0
        Me.EndWithRadioButton.ForeColor = System.Drawing.Color.White
        Me.EndWithRadioButton.Location = New System.Drawing.Point(182, 60)
        Me.EndWithRadioButton.Name = "EndWithRadioButton"
        Me.EndWithRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.EndWithRadioButton.TabIndex = 703
        Me.EndWithRadioButton.Text = ">"
        Me.EndWithRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.EndWithRadioButton, "Finissant par")
        Me.EndWithRadioButton.UseVisualStyleBackColor = False
        '
        'ContainsExactRadioButton
        '
        Me.ContainsExactRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.ContainsExactRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContainsExactRadioButton.FlatAppearance.BorderSize = 0
        Me.ContainsExactRadioButton.ForeColor = System.Drawing.Color.White
        Me.ContainsExactRadioButton.Location = New System.Drawing.Point(158, 60)
        Me.ContainsExactRadioButton.Name = "ContainsExactRadioButton"
        Me.ContainsExactRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.ContainsExactRadioButton.TabIndex = 702
        Me.ContainsExactRadioButton.Text = "="
        Me.ContainsExactRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.ContainsExactRadioButton, "Contenant exactement")
        Me.ContainsExactRadioButton.UseVisualStyleBackColor = False
        '
        'ContainsRadioButton
        '
        Me.ContainsRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.ContainsRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContainsRadioButton.Checked = True
        Me.ContainsRadioButton.FlatAppearance.BorderSize = 0
        Me.ContainsRadioButton.ForeColor = System.Drawing.Color.White
        Me.ContainsRadioButton.Location = New System.Drawing.Point(134, 60)
        Me.ContainsRadioButton.Name = "ContainsRadioButton"
        Me.ContainsRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.ContainsRadioButton.TabIndex = 701
        Me.ContainsRadioButton.TabStop = True
        Me.ContainsRadioButton.Text = "[]"
        Me.ContainsRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.ContainsRadioButton, "Contenant")
        Me.ContainsRadioButton.UseVisualStyleBackColor = False
        '
        'StartWithRadioButton
        '
        Me.StartWithRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.StartWithRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.StartWithRadioButton.FlatAppearance.BorderSize = 0
        Me.StartWithRadioButton.ForeColor = System.Drawing.Color.White
        Me.StartWithRadioButton.Location = New System.Drawing.Point(110, 60)
        Me.StartWithRadioButton.Name = "StartWithRadioButton"
        Me.StartWithRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.StartWithRadioButton.TabIndex = 700
        Me.StartWithRadioButton.Text = "<"
        Me.StartWithRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.StartWithRadioButton, "Commençant par")
        Me.StartWithRadioButton.UseVisualStyleBackColor = False
        '
        'GBoxRecherche
        '
        Me.GBoxRecherche.Controls.Add(Me.EndWithRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.ContainsExactRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.ContainsRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.StartWithRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.TxtSearch)
        Me.GBoxRecherche.Controls.Add(Me.LblSearchList)
        Me.GBoxRecherche.Controls.Add(Me.LblSearchBy)
        Me.GBoxRecherche.Controls.Add(Me.CmbSearchBy)
        Me.GBoxRecherche.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBoxRecherche.Location = New System.Drawing.Point(386, 40)
        Me.GBoxRecherche.Name = "GBoxRecherche"
        Me.GBoxRecherche.Size = New System.Drawing.Size(210, 115)
        Me.GBoxRecherche.TabIndex = 670
        Me.GBoxRecherche.TabStop = False
        Me.GBoxRecherche.Text = "Recherche"
        '
        'TxtSearch
        '
        Me.TxtSearch.BackColor = System.Drawing.Color.White
        Me.TxtSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TxtSearch.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtSearch.ForeColor = System.Drawing.Color.Black
        Me.TxtSearch.FormattingEnabled = True
        Me.TxtSearch.Location = New System.Drawing.Point(5, 86)
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Size = New System.Drawing.Size(200, 22)
        Me.TxtSearch.TabIndex = 696
        '
        'LblSearchList
        '
        Me.LblSearchList.AutoSize = True
        Me.LblSearchList.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblSearchList.ForeColor = System.Drawing.Color.Black
        Me.LblSearchList.Location = New System.Drawing.Point(6, 67)
        Me.LblSearchList.Name = "LblSearchList"
        Me.LblSearchList.Size = New System.Drawing.Size(63, 14)
        Me.LblSearchList.TabIndex = 74
        Me.LblSearchList.Text = "&Recherche"
        '
        'LblSearchBy
        '
        Me.LblSearchBy.AutoSize = True
        Me.LblSearchBy.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblSearchBy.ForeColor = System.Drawing.Color.Black
        Me.LblSearchBy.Location = New System.Drawing.Point(6, 17)
        Me.LblSearchBy.Name = "LblSearchBy"
        Me.LblSearchBy.Size = New System.Drawing.Size(84, 14)
        Me.LblSearchBy.TabIndex = 72
        Me.LblSearchBy.Text = "&Recherche par"
        '
        'CmbSearchBy
        '
        Me.CmbSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSearchBy.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.CmbSearchBy.FormattingEnabled = True
        Me.CmbSearchBy.Items.AddRange(New Object() {"Code utilisateur", "Nom d'utilisateur", "Mot de passe", "Rôle"})
        Me.CmbSearchBy.Location = New System.Drawing.Point(5, 36)
        Me.CmbSearchBy.Name = "CmbSearchBy"
        Me.CmbSearchBy.Size = New System.Drawing.Size(200, 22)
        Me.CmbSearchBy.TabIndex = 15
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.SystemColors.HotTrack
        Me.PnlHead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlHead.Controls.Add(Me.EtiPendu)
        Me.PnlHead.Controls.Add(Me.PicArticle)
        Me.PnlHead.Location = New System.Drawing.Point(6, 48)
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(374, 107)
        Me.PnlHead.TabIndex = 669
        '
        'EtiPendu
        '
        Me.EtiPendu.BackColor = System.Drawing.Color.Transparent
        Me.EtiPendu.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiPendu.Location = New System.Drawing.Point(4, 18)
        Me.EtiPendu.Name = "EtiPendu"
        Me.EtiPendu.Size = New System.Drawing.Size(259, 70)
        Me.EtiPendu.TabIndex = 650
        Me.EtiPendu.TabStop = False
        '
        'PicArticle
        '
        Me.PicArticle.BackColor = System.Drawing.Color.Transparent
        Me.PicArticle.Image = My.Resources.Resources.users96
        Me.PicArticle.Location = New System.Drawing.Point(268, 3)
        Me.PicArticle.Name = "PicArticle"
        Me.PicArticle.Size = New System.Drawing.Size(96, 96)
        Me.PicArticle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicArticle.TabIndex = 649
        Me.PicArticle.TabStop = False
        '
        'TblUserBindingNavigator
        '
        Me.TblUserBindingNavigator.AddNewItem = Nothing
        Me.TblUserBindingNavigator.BindingSource = Me.TblUserBindingSource
        Me.TblUserBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblUserBindingNavigator.CountItemFormat = "de {0}"
        Me.TblUserBindingNavigator.DeleteItem = Nothing
        Me.TblUserBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblUserBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdAdd, Me.CmdEdit, Me.CmdChangePass, Me.CmdDelete, Me.ToolStripSeparator1, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.CmdInfos, Me.CmdRefresh, Me.ToolStripSeparator2, Me.CmdExit})
        Me.TblUserBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblUserBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblUserBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblUserBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblUserBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblUserBindingNavigator.Name = "TblUserBindingNavigator"
        Me.TblUserBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblUserBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TblUserBindingNavigator.Size = New System.Drawing.Size(603, 39)
        Me.TblUserBindingNavigator.TabIndex = 694
        Me.TblUserBindingNavigator.Text = "BindingNavigator1"
        '
        'TblUserBindingSource
        '
        Me.TblUserBindingSource.AllowNew = True
        Me.TblUserBindingSource.DataMember = "TblUser"
        Me.TblUserBindingSource.DataSource = Me.PrintCheckDataSet
        Me.TblUserBindingSource.Filter = ""
        '
        'PrintCheckDataSet
        '
        Me.PrintCheckDataSet.DataSetName = "PrintCheckDataSet"
        Me.PrintCheckDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.Color.Black
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 36)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'CmdAdd
        '
        Me.CmdAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdAdd.Image = My.Resources.Resources.add32
        Me.CmdAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdAdd.Name = "CmdAdd"
        Me.CmdAdd.Size = New System.Drawing.Size(36, 36)
        Me.CmdAdd.Text = "Ajouter nouveau"
        '
        'CmdEdit
        '
        Me.CmdEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdEdit.Image = My.Resources.Resources.edit32
        Me.CmdEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(36, 36)
        Me.CmdEdit.Text = "Modifier"
        '
        'CmdChangePass
        '
        Me.CmdChangePass.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdChangePass.Image = My.Resources.Resources.changepass32
        Me.CmdChangePass.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdChangePass.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdChangePass.Name = "CmdChangePass"
        Me.CmdChangePass.Size = New System.Drawing.Size(36, 36)
        Me.CmdChangePass.Text = "Changer mot de passe"
        '
        'CmdDelete
        '
        Me.CmdDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdDelete.Image = My.Resources.Resources.remove32
        Me.CmdDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdDelete.Name = "CmdDelete"
        Me.CmdDelete.Size = New System.Drawing.Size(36, 36)
        Me.CmdDelete.Text = "Supprimer"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.first32
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.preview32
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.next32
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.last32
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'CmdInfos
        '
        Me.CmdInfos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdInfos.Image = My.Resources.Resources.info32
        Me.CmdInfos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdInfos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdInfos.Name = "CmdInfos"
        Me.CmdInfos.Size = New System.Drawing.Size(36, 36)
        Me.CmdInfos.Text = "Infos"
        '
        'CmdRefresh
        '
        Me.CmdRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdRefresh.Image = My.Resources.Resources.refresh32
        Me.CmdRefresh.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(36, 36)
        Me.CmdRefresh.Text = "Actualiser"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'CmdExit
        '
        Me.CmdExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdExit.Image = My.Resources.Resources.exit32
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(36, 36)
        Me.CmdExit.Text = "Quitter"
        '
        'TblUserDataGridView
        '
        Me.TblUserDataGridView.AllowUserToAddRows = False
        Me.TblUserDataGridView.AllowUserToDeleteRows = False
        Me.TblUserDataGridView.AutoGenerateColumns = False
        Me.TblUserDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblUserDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblUserDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TblUserDataGridView.ColumnHeadersHeight = 25
        Me.TblUserDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.User_Login, Me.DataGridViewTextBoxColumn3, Me.Ty_pe})
        Me.TblUserDataGridView.DataSource = Me.TblUserBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TblUserDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.TblUserDataGridView.Location = New System.Drawing.Point(6, 160)
        Me.TblUserDataGridView.MultiSelect = False
        Me.TblUserDataGridView.Name = "TblUserDataGridView"
        Me.TblUserDataGridView.ReadOnly = True
        Me.TblUserDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.TblUserDataGridView.RowHeadersWidth = 25
        Me.TblUserDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblUserDataGridView.Size = New System.Drawing.Size(590, 225)
        Me.TblUserDataGridView.TabIndex = 694
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDUser"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Code utilisateur"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.ToolTipText = "Code utilisateur"
        Me.DataGridViewTextBoxColumn1.Width = 150
        '
        'User_Login
        '
        Me.User_Login.DataPropertyName = "User_Login"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.User_Login.DefaultCellStyle = DataGridViewCellStyle2
        Me.User_Login.HeaderText = "Nom d'utilisateur"
        Me.User_Login.Name = "User_Login"
        Me.User_Login.ReadOnly = True
        Me.User_Login.ToolTipText = "Nom d'utilisateur"
        Me.User_Login.Width = 140
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle3.NullValue = "*******"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.HeaderText = "Mot de passe"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.ToolTipText = "Mot de passe"
        Me.DataGridViewTextBoxColumn3.Width = 140
        '
        'Ty_pe
        '
        Me.Ty_pe.DataPropertyName = "Ty_pe"
        Me.Ty_pe.HeaderText = "Type"
        Me.Ty_pe.Name = "Ty_pe"
        Me.Ty_pe.ReadOnly = True
        Me.Ty_pe.ToolTipText = "Type"
        Me.Ty_pe.Width = 116
        '
        'TimerAffichage
        '
        Me.TimerAffichage.Enabled = True
        Me.TimerAffichage.Interval = 35
        '
        'TblUserTableAdapter
        '
        Me.TblUserTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TblBancTableAdapter = Nothing
        Me.TableAdapterManager.TblCheckTableAdapter = Nothing
        Me.TableAdapterManager.TblLogoTableAdapter = Nothing
        Me.TableAdapterManager.TblSocieteTableAdapter = Nothing
        Me.TableAdapterManager.TblUserTableAdapter = Me.TblUserTableAdapter
        Me.TableAdapterManager.UpdateOrder = PrintCheck.PrintCheckDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FrmUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(603, 390)
        Me.Controls.Add(Me.TblUserDataGridView)
        Me.Controls.Add(Me.TblUserBindingNavigator)
        Me.Controls.Add(Me.GBoxRecherche)
        Me.Controls.Add(Me.PnlHead)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmUsers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestion d'utilisateurs"
        Me.GBoxRecherche.ResumeLayout(False)
        Me.GBoxRecherche.PerformLayout()
        Me.PnlHead.ResumeLayout(False)
        Me.PnlHead.PerformLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicArticle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblUserBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblUserBindingNavigator.ResumeLayout(False)
        Me.TblUserBindingNavigator.PerformLayout()
        CType(Me.TblUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintCheckDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblUserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents GBoxRecherche As System.Windows.Forms.GroupBox
    Friend WithEvents LblSearchList As System.Windows.Forms.Label
    Friend WithEvents LblSearchBy As System.Windows.Forms.Label
    Friend WithEvents CmbSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents PicArticle As System.Windows.Forms.PictureBox
    Friend WithEvents TxtSearch As System.Windows.Forms.ComboBox
    Friend WithEvents EndWithRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ContainsExactRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ContainsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents StartWithRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PrintCheckDataSet As PrintCheck.PrintCheckDataSet
    Friend WithEvents TblUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblUserTableAdapter As PrintCheck.PrintCheckDataSetTableAdapters.TblUserTableAdapter
    Friend WithEvents TableAdapterManager As PrintCheck.PrintCheckDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblUserBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblUserDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CmdAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdInfos As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents EtiPendu As System.Windows.Forms.PictureBox
    Friend WithEvents TimerAffichage As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdChangePass As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents User_Login As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ty_pe As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
