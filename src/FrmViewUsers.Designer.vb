<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmViewUsers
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtCodeUser = New System.Windows.Forms.TextBox()
        Me.LblCodeUser = New System.Windows.Forms.Label()
        Me.TxtUsername = New System.Windows.Forms.TextBox()
        Me.LblUsername = New System.Windows.Forms.Label()
        Me.TxtType = New System.Windows.Forms.TextBox()
        Me.LblType = New System.Windows.Forms.Label()
        Me.LblNumberCount = New System.Windows.Forms.Label()
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TxtCodeUser)
        Me.GroupBox1.Controls.Add(Me.LblCodeUser)
        Me.GroupBox1.Controls.Add(Me.TxtUsername)
        Me.GroupBox1.Controls.Add(Me.LblUsername)
        Me.GroupBox1.Controls.Add(Me.TxtType)
        Me.GroupBox1.Controls.Add(Me.LblType)
        Me.GroupBox1.Controls.Add(Me.LblNumberCount)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(343, 124)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        '
        'TxtCodeUser
        '
        Me.TxtCodeUser.BackColor = System.Drawing.Color.White
        Me.TxtCodeUser.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtCodeUser.ForeColor = System.Drawing.Color.Black
        Me.TxtCodeUser.Location = New System.Drawing.Point(114, 13)
        Me.TxtCodeUser.Name = "TxtCodeUser"
        Me.TxtCodeUser.Size = New System.Drawing.Size(200, 22)
        Me.TxtCodeUser.TabIndex = 0
        Me.TxtCodeUser.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtCodeUser.ReadOnly = True
        '
        'LblCodeUser
        '
        Me.LblCodeUser.AutoSize = True
        Me.LblCodeUser.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodeUser.ForeColor = System.Drawing.Color.Black
        Me.LblCodeUser.Location = New System.Drawing.Point(6, 16)
        Me.LblCodeUser.Name = "LblCodeUser"
        Me.LblCodeUser.TabIndex = 100
        Me.LblCodeUser.Text = "&Code utilisateur"
        '
        'TxtUsername
        '
        Me.TxtUsername.BackColor = System.Drawing.Color.White
        Me.TxtUsername.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtUsername.ForeColor = System.Drawing.Color.Black
        Me.TxtUsername.Location = New System.Drawing.Point(114, 40)
        Me.TxtUsername.Name = "TxtUsername"
        Me.TxtUsername.Size = New System.Drawing.Size(200, 22)
        Me.TxtUsername.TabIndex = 1
        Me.TxtUsername.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtUsername.ReadOnly = True
        '
        'LblUsername
        '
        Me.LblUsername.AutoSize = True
        Me.LblUsername.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUsername.ForeColor = System.Drawing.Color.Black
        Me.LblUsername.Location = New System.Drawing.Point(6, 43)
        Me.LblUsername.Name = "LblUsername"
        Me.LblUsername.TabIndex = 101
        Me.LblUsername.Text = "&Nom d'utilisateur"
        '
        'TxtType
        '
        Me.TxtType.BackColor = System.Drawing.Color.White
        Me.TxtType.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtType.ForeColor = System.Drawing.Color.Black
        Me.TxtType.Location = New System.Drawing.Point(114, 67)
        Me.TxtType.Name = "TxtType"
        Me.TxtType.Size = New System.Drawing.Size(200, 22)
        Me.TxtType.TabIndex = 2
        Me.TxtType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtType.ReadOnly = True
        '
        'LblType
        '
        Me.LblType.AutoSize = True
        Me.LblType.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblType.ForeColor = System.Drawing.Color.Black
        Me.LblType.Location = New System.Drawing.Point(6, 70)
        Me.LblType.Name = "LblType"
        Me.LblType.TabIndex = 102
        Me.LblType.Text = "&Rôle"
        '
        'LblNumberCount
        '
        Me.LblNumberCount.AutoSize = True
        Me.LblNumberCount.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNumberCount.ForeColor = System.Drawing.Color.Black
        Me.LblNumberCount.Location = New System.Drawing.Point(114, 97)
        Me.LblNumberCount.Name = "LblNumberCount"
        Me.LblNumberCount.TabIndex = 3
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
        Me.CmdCancel.ControlText = "Fermer"
        Me.CmdCancel.CornerRadius = 20
        Me.CmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdCancel.DrawBlackTextBackground = True
        Me.CmdCancel.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCancel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCancel.ForeColor = System.Drawing.Color.Black
        Me.CmdCancel.Icon = My.Resources.Resources.exit32
        Me.CmdCancel.Location = New System.Drawing.Point(135, 139)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 20
        '
        'FrmViewUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(367, 243)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmViewUsers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCodeUser As System.Windows.Forms.TextBox
    Friend WithEvents LblCodeUser As System.Windows.Forms.Label
    Friend WithEvents TxtUsername As System.Windows.Forms.TextBox
    Friend WithEvents LblUsername As System.Windows.Forms.Label
    Friend WithEvents TxtType As System.Windows.Forms.TextBox
    Friend WithEvents LblType As System.Windows.Forms.Label
    Friend WithEvents LblNumberCount As System.Windows.Forms.Label
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
End Class
