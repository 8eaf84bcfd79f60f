<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveCompany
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
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cod_socTextBox = New System.Windows.Forms.TextBox()
        Me.Cod_socLabel = New System.Windows.Forms.Label()
        Me.Lib_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Lib_SocLabel = New System.Windows.Forms.Label()
        Me.Adr_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Adr_SocLabel = New System.Windows.Forms.Label()
        Me.TinTextBox = New System.Windows.Forms.TextBox()
        Me.TinLabel = New System.Windows.Forms.Label()
        Me.Tel_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Tel_SocLabel = New System.Windows.Forms.Label()
        Me.Fax_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Fax_SocLabel = New System.Windows.Forms.Label()
        Me.Mail_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Mail_SocLabel = New System.Windows.Forms.Label()
        Me.Resp_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Resp_SocLabel = New System.Windows.Forms.Label()
        Me.CmdSave = New CloudToolkitN6.CloudDesktopButton()
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Cod_socTextBox)
        Me.GroupBox1.Controls.Add(Me.Cod_socLabel)
        Me.GroupBox1.Controls.Add(Me.Lib_SocTextBox)
        Me.GroupBox1.Controls.Add(Me.Lib_SocLabel)
        Me.GroupBox1.Controls.Add(Me.Adr_SocTextBox)
        Me.GroupBox1.Controls.Add(Me.Adr_SocLabel)
        Me.GroupBox1.Controls.Add(Me.TinTextBox)
        Me.GroupBox1.Controls.Add(Me.TinLabel)
        Me.GroupBox1.Controls.Add(Me.Tel_SocTextBox)
        Me.GroupBox1.Controls.Add(Me.Tel_SocLabel)
        Me.GroupBox1.Controls.Add(Me.Fax_SocTextBox)
        Me.GroupBox1.Controls.Add(Me.Fax_SocLabel)
        Me.GroupBox1.Controls.Add(Me.Mail_SocTextBox)
        Me.GroupBox1.Controls.Add(Me.Mail_SocLabel)
        Me.GroupBox1.Controls.Add(Me.Resp_SocTextBox)
        Me.GroupBox1.Controls.Add(Me.Resp_SocLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(343, 232)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        '
        'Cod_socTextBox
        '
        Me.Cod_socTextBox.BackColor = System.Drawing.Color.White
        Me.Cod_socTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Cod_socTextBox.ForeColor = System.Drawing.Color.Black
        Me.Cod_socTextBox.Location = New System.Drawing.Point(114, 13)
        Me.Cod_socTextBox.MaxLength = 5
        Me.Cod_socTextBox.Name = "Cod_socTextBox"
        Me.Cod_socTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Cod_socTextBox.TabIndex = 0
        Me.Cod_socTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cod_socLabel
        '
        Me.Cod_socLabel.AutoSize = True
        Me.Cod_socLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_socLabel.ForeColor = System.Drawing.Color.Black
        Me.Cod_socLabel.Location = New System.Drawing.Point(6, 16)
        Me.Cod_socLabel.Name = "Cod_socLabel"
        Me.Cod_socLabel.TabIndex = 100
        Me.Cod_socLabel.Text = "&Code"
        '
        'Lib_SocTextBox
        '
        Me.Lib_SocTextBox.BackColor = System.Drawing.Color.White
        Me.Lib_SocTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Lib_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Lib_SocTextBox.Location = New System.Drawing.Point(114, 40)
        Me.Lib_SocTextBox.MaxLength = 255
        Me.Lib_SocTextBox.Name = "Lib_SocTextBox"
        Me.Lib_SocTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Lib_SocTextBox.TabIndex = 1
        Me.Lib_SocTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lib_SocLabel
        '
        Me.Lib_SocLabel.AutoSize = True
        Me.Lib_SocLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lib_SocLabel.ForeColor = System.Drawing.Color.Black
        Me.Lib_SocLabel.Location = New System.Drawing.Point(6, 43)
        Me.Lib_SocLabel.Name = "Lib_SocLabel"
        Me.Lib_SocLabel.TabIndex = 101
        Me.Lib_SocLabel.Text = "&Libellé"
        '
        'Adr_SocTextBox
        '
        Me.Adr_SocTextBox.BackColor = System.Drawing.Color.White
        Me.Adr_SocTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Adr_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Adr_SocTextBox.Location = New System.Drawing.Point(114, 67)
        Me.Adr_SocTextBox.MaxLength = 100
        Me.Adr_SocTextBox.Name = "Adr_SocTextBox"
        Me.Adr_SocTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Adr_SocTextBox.TabIndex = 2
        Me.Adr_SocTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adr_SocLabel
        '
        Me.Adr_SocLabel.AutoSize = True
        Me.Adr_SocLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adr_SocLabel.ForeColor = System.Drawing.Color.Black
        Me.Adr_SocLabel.Location = New System.Drawing.Point(6, 70)
        Me.Adr_SocLabel.Name = "Adr_SocLabel"
        Me.Adr_SocLabel.TabIndex = 102
        Me.Adr_SocLabel.Text = "&Adresse"
        '
        'TinTextBox
        '
        Me.TinTextBox.BackColor = System.Drawing.Color.White
        Me.TinTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TinTextBox.ForeColor = System.Drawing.Color.Black
        Me.TinTextBox.Location = New System.Drawing.Point(114, 94)
        Me.TinTextBox.MaxLength = 50
        Me.TinTextBox.Name = "TinTextBox"
        Me.TinTextBox.Size = New System.Drawing.Size(200, 22)
        Me.TinTextBox.TabIndex = 3
        Me.TinTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TinLabel
        '
        Me.TinLabel.AutoSize = True
        Me.TinLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TinLabel.ForeColor = System.Drawing.Color.Black
        Me.TinLabel.Location = New System.Drawing.Point(6, 97)
        Me.TinLabel.Name = "TinLabel"
        Me.TinLabel.TabIndex = 103
        Me.TinLabel.Text = "&M.F"
        '
        'Tel_SocTextBox
        '
        Me.Tel_SocTextBox.BackColor = System.Drawing.Color.White
        Me.Tel_SocTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Tel_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Tel_SocTextBox.Location = New System.Drawing.Point(114, 121)
        Me.Tel_SocTextBox.MaxLength = 50
        Me.Tel_SocTextBox.Name = "Tel_SocTextBox"
        Me.Tel_SocTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Tel_SocTextBox.TabIndex = 4
        Me.Tel_SocTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tel_SocLabel
        '
        Me.Tel_SocLabel.AutoSize = True
        Me.Tel_SocLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tel_SocLabel.ForeColor = System.Drawing.Color.Black
        Me.Tel_SocLabel.Location = New System.Drawing.Point(6, 124)
        Me.Tel_SocLabel.Name = "Tel_SocLabel"
        Me.Tel_SocLabel.TabIndex = 104
        Me.Tel_SocLabel.Text = "&Tel"
        '
        'Fax_SocTextBox
        '
        Me.Fax_SocTextBox.BackColor = System.Drawing.Color.White
        Me.Fax_SocTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Fax_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Fax_SocTextBox.Location = New System.Drawing.Point(114, 148)
        Me.Fax_SocTextBox.MaxLength = 50
        Me.Fax_SocTextBox.Name = "Fax_SocTextBox"
        Me.Fax_SocTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Fax_SocTextBox.TabIndex = 5
        Me.Fax_SocTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Fax_SocLabel
        '
        Me.Fax_SocLabel.AutoSize = True
        Me.Fax_SocLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fax_SocLabel.ForeColor = System.Drawing.Color.Black
        Me.Fax_SocLabel.Location = New System.Drawing.Point(6, 151)
        Me.Fax_SocLabel.Name = "Fax_SocLabel"
        Me.Fax_SocLabel.TabIndex = 105
        Me.Fax_SocLabel.Text = "&Fax"
        '
        'Mail_SocTextBox
        '
        Me.Mail_SocTextBox.BackColor = System.Drawing.Color.White
        Me.Mail_SocTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Mail_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Mail_SocTextBox.Location = New System.Drawing.Point(114, 175)
        Me.Mail_SocTextBox.MaxLength = 50
        Me.Mail_SocTextBox.Name = "Mail_SocTextBox"
        Me.Mail_SocTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Mail_SocTextBox.TabIndex = 6
        Me.Mail_SocTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Mail_SocLabel
        '
        Me.Mail_SocLabel.AutoSize = True
        Me.Mail_SocLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mail_SocLabel.ForeColor = System.Drawing.Color.Black
        Me.Mail_SocLabel.Location = New System.Drawing.Point(6, 178)
        Me.Mail_SocLabel.Name = "Mail_SocLabel"
        Me.Mail_SocLabel.TabIndex = 106
        Me.Mail_SocLabel.Text = "&E-mail"
        '
        'Resp_SocTextBox
        '
        Me.Resp_SocTextBox.BackColor = System.Drawing.Color.White
        Me.Resp_SocTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Resp_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Resp_SocTextBox.Location = New System.Drawing.Point(114, 202)
        Me.Resp_SocTextBox.MaxLength = 50
        Me.Resp_SocTextBox.Name = "Resp_SocTextBox"
        Me.Resp_SocTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Resp_SocTextBox.TabIndex = 7
        Me.Resp_SocTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Resp_SocLabel
        '
        Me.Resp_SocLabel.AutoSize = True
        Me.Resp_SocLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resp_SocLabel.ForeColor = System.Drawing.Color.Black
        Me.Resp_SocLabel.Location = New System.Drawing.Point(6, 205)
        Me.Resp_SocLabel.Name = "Resp_SocLabel"
        Me.Resp_SocLabel.TabIndex = 107
        Me.Resp_SocLabel.Text = "&Responsable"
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
        Me.CmdSave.Icon = My.Resources.Resources.valider16
        Me.CmdSave.Location = New System.Drawing.Point(83, 247)
        Me.CmdSave.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(96, 96)
        Me.CmdSave.TabIndex = 20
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
        Me.CmdCancel.Icon = My.Resources.Resources.cancel32
        Me.CmdCancel.Location = New System.Drawing.Point(187, 247)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 21
        '
        'FrmSaveCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(367, 351)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdSave)
        Me.Controls.Add(Me.CmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSaveCompany"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Cod_socTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cod_socLabel As System.Windows.Forms.Label
    Friend WithEvents Lib_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lib_SocLabel As System.Windows.Forms.Label
    Friend WithEvents Adr_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Adr_SocLabel As System.Windows.Forms.Label
    Friend WithEvents TinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TinLabel As System.Windows.Forms.Label
    Friend WithEvents Tel_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel_SocLabel As System.Windows.Forms.Label
    Friend WithEvents Fax_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fax_SocLabel As System.Windows.Forms.Label
    Friend WithEvents Mail_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mail_SocLabel As System.Windows.Forms.Label
    Friend WithEvents Resp_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Resp_SocLabel As System.Windows.Forms.Label
    Friend WithEvents CmdSave As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
End Class
