<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCheck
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
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCheck))
        Me.QueryCheckBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.QueryCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintCheckDataSet = New PrintCheck.PrintCheckDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.CmdAdd = New System.Windows.Forms.ToolStripButton()
        Me.CmdEdit = New System.Windows.Forms.ToolStripButton()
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
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.CmdFilter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.QueryCheckDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numcheck = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.propcheck = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.placecheck = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GBoxRecherche = New System.Windows.Forms.GroupBox()
        Me.EndWithRadioButton = New System.Windows.Forms.RadioButton()
        Me.ContainsExactRadioButton = New System.Windows.Forms.RadioButton()
        Me.ContainsRadioButton = New System.Windows.Forms.RadioButton()
        Me.StartWithRadioButton = New System.Windows.Forms.RadioButton()
        Me.TxtSearch = New System.Windows.Forms.ComboBox()
        Me.LblSearchList = New System.Windows.Forms.Label()
        Me.LblSearchBy = New System.Windows.Forms.Label()
        Me.CmbSearchBy = New System.Windows.Forms.ComboBox()
        Me.PnlHead = New System.Windows.Forms.Panel()
        Me.EtiPendu = New System.Windows.Forms.PictureBox()
        Me.PicBank = New System.Windows.Forms.PictureBox()
        Me.TimerAffichage = New System.Windows.Forms.Timer(Me.components)
        Me.QueryCheckTableAdapter = New PrintCheck.PrintCheckDataSetTableAdapters.QueryCheckTableAdapter()
        Me.TableAdapterManager = New PrintCheck.PrintCheckDataSetTableAdapters.TableAdapterManager()
        CType(Me.QueryCheckBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QueryCheckBindingNavigator.SuspendLayout()
        CType(Me.QueryCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintCheckDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QueryCheckDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBoxRecherche.SuspendLayout()
        Me.PnlHead.SuspendLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QueryCheckBindingNavigator
        '
        Me.QueryCheckBindingNavigator.AddNewItem = Nothing
        Me.QueryCheckBindingNavigator.BindingSource = Me.QueryCheckBindingSource
        Me.QueryCheckBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.QueryCheckBindingNavigator.CountItemFormat = "de {0}"
        Me.QueryCheckBindingNavigator.DeleteItem = Nothing
        Me.QueryCheckBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.QueryCheckBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdAdd, Me.CmdEdit, Me.CmdDelete, Me.ToolStripSeparator1, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.CmdRefresh, Me.CmdFilter, Me.ToolStripSeparator2, Me.CmdExit})
        Me.QueryCheckBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.QueryCheckBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.QueryCheckBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.QueryCheckBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.QueryCheckBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.QueryCheckBindingNavigator.Name = "QueryCheckBindingNavigator"
        Me.QueryCheckBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.QueryCheckBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.QueryCheckBindingNavigator.Size = New System.Drawing.Size(898, 39)
        Me.QueryCheckBindingNavigator.TabIndex = 0
        Me.QueryCheckBindingNavigator.Text = "BindingNavigator1"
        '
        'QueryCheckBindingSource
        '
        Me.QueryCheckBindingSource.DataMember = "QueryCheck"
        Me.QueryCheckBindingSource.DataSource = Me.PrintCheckDataSet
        '
        'PrintCheckDataSet
        '
        Me.PrintCheckDataSet.DataSetName = "PrintCheckDataSet"
        Me.PrintCheckDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 36)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'CmdAdd
        '
        Me.CmdAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdAdd.Enabled = False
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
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
        'CmdFilter
        '
        Me.CmdFilter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdFilter.Image = My.Resources.Resources.filter32
        Me.CmdFilter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdFilter.Name = "CmdFilter"
        Me.CmdFilter.Size = New System.Drawing.Size(36, 36)
        Me.CmdFilter.Text = "Filtrage"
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
        'QueryCheckDataGridView
        '
        Me.QueryCheckDataGridView.AllowUserToAddRows = False
        Me.QueryCheckDataGridView.AllowUserToDeleteRows = False
        Me.QueryCheckDataGridView.AutoGenerateColumns = False
        Me.QueryCheckDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.QueryCheckDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QueryCheckDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.QueryCheckDataGridView.ColumnHeadersHeight = 25
        Me.QueryCheckDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.numcheck, Me.propcheck, Me.placecheck, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.QueryCheckDataGridView.DataSource = Me.QueryCheckBindingSource
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.QueryCheckDataGridView.DefaultCellStyle = DataGridViewCellStyle35
        Me.QueryCheckDataGridView.Location = New System.Drawing.Point(6, 160)
        Me.QueryCheckDataGridView.MultiSelect = False
        Me.QueryCheckDataGridView.Name = "QueryCheckDataGridView"
        Me.QueryCheckDataGridView.ReadOnly = True
        Me.QueryCheckDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.QueryCheckDataGridView.RowHeadersWidth = 25
        Me.QueryCheckDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QueryCheckDataGridView.Size = New System.Drawing.Size(886, 335)
        Me.QueryCheckDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idcheck"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.ToolTipText = "Code"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "mntcheck"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.Format = "N3"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn2.HeaderText = "Montant"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.ToolTipText = "Montant"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ordercheck"
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn3.HeaderText = "À l'ordre de"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.ToolTipText = "À l'ordre de"
        Me.DataGridViewTextBoxColumn3.Width = 160
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "idbanc"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Code"
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "libbanc"
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn5.HeaderText = "Banque"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Banque"
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "iduser"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.ToolTipText = "Code"
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "User_Login"
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn7.HeaderText = "Utilisateur"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Utilisateur"
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 90
        '
        'numcheck
        '
        Me.numcheck.DataPropertyName = "numcheck"
        Me.numcheck.HeaderText = "N° chèque"
        Me.numcheck.Name = "numcheck"
        Me.numcheck.ReadOnly = True
        Me.numcheck.ToolTipText = "N° chèque"
        Me.numcheck.Width = 90
        '
        'propcheck
        '
        Me.propcheck.DataPropertyName = "propcheck"
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.propcheck.DefaultCellStyle = DataGridViewCellStyle40
        Me.propcheck.HeaderText = "Propriétaire"
        Me.propcheck.Name = "propcheck"
        Me.propcheck.ReadOnly = True
        Me.propcheck.ToolTipText = "Propriétaire"
        Me.propcheck.Width = 140
        '
        'placecheck
        '
        Me.placecheck.DataPropertyName = "placecheck"
        Me.placecheck.HeaderText = "Lieu"
        Me.placecheck.Name = "placecheck"
        Me.placecheck.ReadOnly = True
        Me.placecheck.ToolTipText = "Lieu"
        Me.placecheck.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "datecheck"
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle41.Format = "d"
        DataGridViewCellStyle41.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn8.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.ToolTipText = "Date"
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "heurecheck"
        DataGridViewCellStyle42.Format = "t"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn9.HeaderText = "Heure"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.ToolTipText = "Heure"
        Me.DataGridViewTextBoxColumn9.Width = 50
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
        Me.GBoxRecherche.Location = New System.Drawing.Point(682, 40)
        Me.GBoxRecherche.Name = "GBoxRecherche"
        Me.GBoxRecherche.Size = New System.Drawing.Size(210, 115)
        Me.GBoxRecherche.TabIndex = 674
        Me.GBoxRecherche.TabStop = False
        Me.GBoxRecherche.Text = "Recherche"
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
        Me.StartWithRadioButton.UseVisualStyleBackColor = False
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
        Me.CmbSearchBy.Items.AddRange(New Object() {"Code Chèque", "À l'ordre de", "Code Banque", "Banque", "Code Utilisateur", "Utilisateur", "Montant", "N° chèque", "Propriétaire", "Lieu"})
        Me.CmbSearchBy.Location = New System.Drawing.Point(5, 36)
        Me.CmbSearchBy.MaxDropDownItems = 9
        Me.CmbSearchBy.Name = "CmbSearchBy"
        Me.CmbSearchBy.Size = New System.Drawing.Size(200, 22)
        Me.CmbSearchBy.TabIndex = 15
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.SystemColors.HotTrack
        Me.PnlHead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlHead.Controls.Add(Me.EtiPendu)
        Me.PnlHead.Controls.Add(Me.PicBank)
        Me.PnlHead.Location = New System.Drawing.Point(6, 48)
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(673, 107)
        Me.PnlHead.TabIndex = 673
        '
        'EtiPendu
        '
        Me.EtiPendu.BackColor = System.Drawing.Color.Transparent
        Me.EtiPendu.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiPendu.Location = New System.Drawing.Point(217, 18)
        Me.EtiPendu.Name = "EtiPendu"
        Me.EtiPendu.Size = New System.Drawing.Size(293, 70)
        Me.EtiPendu.TabIndex = 650
        Me.EtiPendu.TabStop = False
        '
        'PicBank
        '
        Me.PicBank.BackColor = System.Drawing.Color.Transparent
        Me.PicBank.Image = My.Resources.Resources.check96
        Me.PicBank.Location = New System.Drawing.Point(568, 3)
        Me.PicBank.Name = "PicBank"
        Me.PicBank.Size = New System.Drawing.Size(96, 96)
        Me.PicBank.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBank.TabIndex = 649
        Me.PicBank.TabStop = False
        '
        'TimerAffichage
        '
        Me.TimerAffichage.Enabled = True
        Me.TimerAffichage.Interval = 35
        '
        'QueryCheckTableAdapter
        '
        Me.QueryCheckTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.TblBancTableAdapter = Nothing
        Me.TableAdapterManager.TblCheckTableAdapter = Nothing
        Me.TableAdapterManager.TblLogoTableAdapter = Nothing
        Me.TableAdapterManager.TblSocieteTableAdapter = Nothing
        Me.TableAdapterManager.TblUserTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = PrintCheck.PrintCheckDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FrmCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 500)
        Me.Controls.Add(Me.GBoxRecherche)
        Me.Controls.Add(Me.PnlHead)
        Me.Controls.Add(Me.QueryCheckDataGridView)
        Me.Controls.Add(Me.QueryCheckBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCheck"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Chèques"
        CType(Me.QueryCheckBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QueryCheckBindingNavigator.ResumeLayout(False)
        Me.QueryCheckBindingNavigator.PerformLayout()
        CType(Me.QueryCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintCheckDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QueryCheckDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBoxRecherche.ResumeLayout(False)
        Me.GBoxRecherche.PerformLayout()
        Me.PnlHead.ResumeLayout(False)
        Me.PnlHead.PerformLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintCheckDataSet As PrintCheck.PrintCheckDataSet
    Friend WithEvents QueryCheckBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QueryCheckTableAdapter As PrintCheck.PrintCheckDataSetTableAdapters.QueryCheckTableAdapter
    Friend WithEvents TableAdapterManager As PrintCheck.PrintCheckDataSetTableAdapters.TableAdapterManager
    Friend WithEvents QueryCheckBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QueryCheckDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CmdAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents GBoxRecherche As System.Windows.Forms.GroupBox
    Friend WithEvents EndWithRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ContainsExactRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ContainsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents StartWithRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TxtSearch As System.Windows.Forms.ComboBox
    Friend WithEvents LblSearchList As System.Windows.Forms.Label
    Friend WithEvents LblSearchBy As System.Windows.Forms.Label
    Friend WithEvents CmbSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents EtiPendu As System.Windows.Forms.PictureBox
    Friend WithEvents PicBank As System.Windows.Forms.PictureBox
    Friend WithEvents TimerAffichage As System.Windows.Forms.Timer
    Friend WithEvents CmdFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numcheck As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents propcheck As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents placecheck As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
