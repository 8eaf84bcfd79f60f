<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmActivation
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PicActivation = New System.Windows.Forms.PictureBox()
        Me.LblProductKey = New System.Windows.Forms.Label()
        Me.TxtProductKey = New System.Windows.Forms.TextBox()
        Me.PnlFoot = New System.Windows.Forms.Panel()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnValider = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PicActivation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlFoot.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.PicActivation)
        Me.Panel1.Controls.Add(Me.LblProductKey)
        Me.Panel1.Controls.Add(Me.TxtProductKey)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(380, 54)
        Me.Panel1.TabIndex = 0
        '
        'PicActivation
        '
        Me.PicActivation.Image = My.Resources.Resources.Activation32
        Me.PicActivation.Location = New System.Drawing.Point(6, 9)
        Me.PicActivation.Name = "PicActivation"
        Me.PicActivation.Size = New System.Drawing.Size(32, 32)
        Me.PicActivation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicActivation.TabIndex = 0
        Me.PicActivation.TabStop = False
        '
        'LblProductKey
        '
        Me.LblProductKey.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblProductKey.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblProductKey.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblProductKey.ForeColor = System.Drawing.Color.Black
        Me.LblProductKey.Location = New System.Drawing.Point(44, 14)
        Me.LblProductKey.Name = "LblProductKey"
        Me.LblProductKey.Size = New System.Drawing.Size(113, 21)
        Me.LblProductKey.TabIndex = 1
        Me.LblProductKey.Text = "&Clé de produit :"
        Me.LblProductKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtProductKey
        '
        Me.TxtProductKey.BackColor = System.Drawing.Color.White
        Me.TxtProductKey.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProductKey.ForeColor = System.Drawing.Color.Black
        Me.TxtProductKey.Location = New System.Drawing.Point(162, 14)
        Me.TxtProductKey.Name = "TxtProductKey"
        Me.TxtProductKey.Size = New System.Drawing.Size(205, 21)
        Me.TxtProductKey.TabIndex = 2
        Me.TxtProductKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PnlFoot
        '
        Me.PnlFoot.BackColor = System.Drawing.SystemColors.Control
        Me.PnlFoot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlFoot.Controls.Add(Me.BtnExit)
        Me.PnlFoot.Controls.Add(Me.BtnValider)
        Me.PnlFoot.Location = New System.Drawing.Point(7, 67)
        Me.PnlFoot.Name = "PnlFoot"
        Me.PnlFoot.Size = New System.Drawing.Size(380, 47)
        Me.PnlFoot.TabIndex = 1
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnExit.Image = My.Resources.Resources.exit16
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.Location = New System.Drawing.Point(190, 9)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(85, 25)
        Me.BtnExit.TabIndex = 1
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnValider
        '
        Me.BtnValider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnValider.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValider.Image = My.Resources.Resources.valider16
        Me.BtnValider.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnValider.Location = New System.Drawing.Point(99, 9)
        Me.BtnValider.Name = "BtnValider"
        Me.BtnValider.Size = New System.Drawing.Size(85, 25)
        Me.BtnValider.TabIndex = 0
        Me.BtnValider.Text = "&Activer"
        Me.BtnValider.UseVisualStyleBackColor = True
        '
        'FrmActivation
        '
        Me.AcceptButton = Me.BtnValider
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(394, 120)
        Me.Controls.Add(Me.PnlFoot)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmActivation"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Activation"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PicActivation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlFoot.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PicActivation As System.Windows.Forms.PictureBox
    Friend WithEvents LblProductKey As System.Windows.Forms.Label
    Friend WithEvents TxtProductKey As System.Windows.Forms.TextBox
    Friend WithEvents PnlFoot As System.Windows.Forms.Panel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnValider As System.Windows.Forms.Button
End Class
