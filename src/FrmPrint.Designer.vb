<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrint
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrint))
        Me.ActivOrderCheckBox = New System.Windows.Forms.CheckBox()
        Me.CmbPrinters = New System.Windows.Forms.ComboBox()
        Me.GrbPrinter = New System.Windows.Forms.GroupBox()
        Me.LinkDownloadBanksList = New System.Windows.Forms.LinkLabel()
        Me.LinkAdmin = New System.Windows.Forms.LinkLabel()
        Me.LinkUpdates = New System.Windows.Forms.LinkLabel()
        Me.LinkCompany = New System.Windows.Forms.LinkLabel()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.ActivDateCheckBox = New System.Windows.Forms.CheckBox()
        Me.TxtOrder = New System.Windows.Forms.TextBox()
        Me.GrbPrinter.SuspendLayout()
        Me.SuspendLayout()
        '
        'ActivOrderCheckBox
        '
        Me.ActivOrderCheckBox.AutoSize = True
        Me.ActivOrderCheckBox.Location = New System.Drawing.Point(12, 80)
        Me.ActivOrderCheckBox.Name = "ActivOrderCheckBox"
        Me.ActivOrderCheckBox.Size = New System.Drawing.Size(119, 17)
        Me.ActivOrderCheckBox.TabIndex = 0
        Me.ActivOrderCheckBox.Text = "Activer 'À l'ordre de'"
        Me.ActivOrderCheckBox.UseVisualStyleBackColor = True
        '
        'CmbPrinters
        '
        Me.CmbPrinters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPrinters.FormattingEnabled = True
        Me.CmbPrinters.Location = New System.Drawing.Point(7, 22)
        Me.CmbPrinters.Name = "CmbPrinters"
        Me.CmbPrinters.Size = New System.Drawing.Size(269, 21)
        Me.CmbPrinters.TabIndex = 1
        '
        'GrbPrinter
        '
        Me.GrbPrinter.Controls.Add(Me.CmbPrinters)
        Me.GrbPrinter.Location = New System.Drawing.Point(12, 12)
        Me.GrbPrinter.Name = "GrbPrinter"
        Me.GrbPrinter.Size = New System.Drawing.Size(283, 55)
        Me.GrbPrinter.TabIndex = 2
        Me.GrbPrinter.TabStop = False
        Me.GrbPrinter.Text = "Imprimante"
        '
        'LinkDownloadBanksList
        '
        Me.LinkDownloadBanksList.AutoSize = True
        Me.LinkDownloadBanksList.Enabled = False
        Me.LinkDownloadBanksList.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkDownloadBanksList.Location = New System.Drawing.Point(16, 193)
        Me.LinkDownloadBanksList.Name = "LinkDownloadBanksList"
        Me.LinkDownloadBanksList.Size = New System.Drawing.Size(213, 13)
        Me.LinkDownloadBanksList.TabIndex = 33
        Me.LinkDownloadBanksList.TabStop = True
        Me.LinkDownloadBanksList.Text = "Ajouter la liste des banques tunisiennes"
        '
        'LinkAdmin
        '
        Me.LinkAdmin.AutoSize = True
        Me.LinkAdmin.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkAdmin.Location = New System.Drawing.Point(16, 243)
        Me.LinkAdmin.Name = "LinkAdmin"
        Me.LinkAdmin.Size = New System.Drawing.Size(83, 13)
        Me.LinkAdmin.TabIndex = 35
        Me.LinkAdmin.TabStop = True
        Me.LinkAdmin.Tag = ""
        Me.LinkAdmin.Text = "Administration"
        '
        'LinkUpdates
        '
        Me.LinkUpdates.AutoSize = True
        Me.LinkUpdates.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkUpdates.Location = New System.Drawing.Point(16, 218)
        Me.LinkUpdates.Name = "LinkUpdates"
        Me.LinkUpdates.Size = New System.Drawing.Size(65, 13)
        Me.LinkUpdates.TabIndex = 42
        Me.LinkUpdates.TabStop = True
        Me.LinkUpdates.Tag = ""
        Me.LinkUpdates.Text = "Mise à Jour"
        '
        'LinkCompany
        '
        Me.LinkCompany.AutoSize = True
        Me.LinkCompany.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkCompany.Location = New System.Drawing.Point(16, 168)
        Me.LinkCompany.Name = "LinkCompany"
        Me.LinkCompany.Size = New System.Drawing.Size(44, 13)
        Me.LinkCompany.TabIndex = 40
        Me.LinkCompany.TabStop = True
        Me.LinkCompany.Tag = ""
        Me.LinkCompany.Text = "Société"
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnExit.Image = Global.PrintCheck.My.Resources.Resources.exit16
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(200, 267)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(95, 25)
        Me.BtnExit.TabIndex = 34
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'ActivDateCheckBox
        '
        Me.ActivDateCheckBox.AutoSize = True
        Me.ActivDateCheckBox.Checked = Global.PrintCheck.My.MySettings.Default.bl_activ_date
        Me.ActivDateCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.PrintCheck.My.MySettings.Default, "bl_activ_date", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ActivDateCheckBox.Location = New System.Drawing.Point(12, 140)
        Me.ActivDateCheckBox.Name = "ActivDateCheckBox"
        Me.ActivDateCheckBox.Size = New System.Drawing.Size(94, 17)
        Me.ActivDateCheckBox.TabIndex = 43
        Me.ActivDateCheckBox.Text = "Activer la date"
        Me.ActivDateCheckBox.UseVisualStyleBackColor = True
        '
        'TxtOrder
        '
        Me.TxtOrder.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.PrintCheck.My.MySettings.Default, "order_check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtOrder.Enabled = False
        Me.TxtOrder.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxtOrder.Location = New System.Drawing.Point(19, 106)
        Me.TxtOrder.Name = "TxtOrder"
        Me.TxtOrder.Size = New System.Drawing.Size(269, 25)
        Me.TxtOrder.TabIndex = 32
        Me.TxtOrder.Text = Global.PrintCheck.My.MySettings.Default.order_check
        '
        'FrmPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(307, 302)
        Me.Controls.Add(Me.ActivDateCheckBox)
        Me.Controls.Add(Me.LinkUpdates)
        Me.Controls.Add(Me.LinkCompany)
        Me.Controls.Add(Me.LinkAdmin)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LinkDownloadBanksList)
        Me.Controls.Add(Me.TxtOrder)
        Me.Controls.Add(Me.GrbPrinter)
        Me.Controls.Add(Me.ActivOrderCheckBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPrint"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Paramètres"
        Me.GrbPrinter.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ActivOrderCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CmbPrinters As System.Windows.Forms.ComboBox
    Friend WithEvents GrbPrinter As System.Windows.Forms.GroupBox
    Friend WithEvents TxtOrder As System.Windows.Forms.TextBox
    Friend WithEvents LinkDownloadBanksList As System.Windows.Forms.LinkLabel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LinkAdmin As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkUpdates As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkCompany As System.Windows.Forms.LinkLabel
    Friend WithEvents ActivDateCheckBox As System.Windows.Forms.CheckBox
End Class
