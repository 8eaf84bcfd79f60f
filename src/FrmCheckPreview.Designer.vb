<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCheckPreview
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
        Me.LblMontant = New System.Windows.Forms.Label()
        Me.LblMontantLetter1 = New System.Windows.Forms.Label()
        Me.LblMontantLetter2 = New System.Windows.Forms.Label()
        Me.LblOrder = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TxtDate = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblMontant
        '
        Me.LblMontant.AutoEllipsis = True
        Me.LblMontant.BackColor = System.Drawing.Color.White
        Me.LblMontant.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMontant.Location = New System.Drawing.Point(454, 22)
        Me.LblMontant.Name = "LblMontant"
        Me.LblMontant.Size = New System.Drawing.Size(148, 20)
        Me.LblMontant.TabIndex = 8
        Me.LblMontant.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMontantLetter1
        '
        Me.LblMontantLetter1.AutoEllipsis = True
        Me.LblMontantLetter1.BackColor = System.Drawing.Color.White
        Me.LblMontantLetter1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMontantLetter1.Location = New System.Drawing.Point(22, 101)
        Me.LblMontantLetter1.Name = "LblMontantLetter1"
        Me.LblMontantLetter1.Size = New System.Drawing.Size(578, 20)
        Me.LblMontantLetter1.TabIndex = 9
        Me.LblMontantLetter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMontantLetter2
        '
        Me.LblMontantLetter2.AutoEllipsis = True
        Me.LblMontantLetter2.BackColor = System.Drawing.Color.White
        Me.LblMontantLetter2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMontantLetter2.Location = New System.Drawing.Point(22, 128)
        Me.LblMontantLetter2.Name = "LblMontantLetter2"
        Me.LblMontantLetter2.Size = New System.Drawing.Size(578, 20)
        Me.LblMontantLetter2.TabIndex = 10
        Me.LblMontantLetter2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblOrder
        '
        Me.LblOrder.AutoEllipsis = True
        Me.LblOrder.BackColor = System.Drawing.Color.White
        Me.LblOrder.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOrder.Location = New System.Drawing.Point(22, 155)
        Me.LblOrder.Name = "LblOrder"
        Me.LblOrder.Size = New System.Drawing.Size(578, 20)
        Me.LblOrder.TabIndex = 11
        Me.LblOrder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.Image = My.Resources.Resources.exit32
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(509, 266)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(102, 45)
        Me.BtnExit.TabIndex = 7
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.Color.LightBlue
        Me.BtnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrint.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.Image = My.Resources.Resources.print32
        Me.BtnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnPrint.Location = New System.Drawing.Point(395, 266)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(108, 45)
        Me.BtnPrint.TabIndex = 6
        Me.BtnPrint.Text = "&Imprimer"
        Me.BtnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.chequepreview
        Me.PictureBox1.Location = New System.Drawing.Point(11, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(600, 250)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'TxtDate
        '
        Me.TxtDate.AutoEllipsis = True
        Me.TxtDate.BackColor = System.Drawing.Color.White
        Me.TxtDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDate.Location = New System.Drawing.Point(22, 199)
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.Size = New System.Drawing.Size(578, 20)
        Me.TxtDate.TabIndex = 12
        Me.TxtDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmCheckPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(622, 316)
        Me.Controls.Add(Me.TxtDate)
        Me.Controls.Add(Me.LblOrder)
        Me.Controls.Add(Me.LblMontantLetter2)
        Me.Controls.Add(Me.LblMontantLetter1)
        Me.Controls.Add(Me.LblMontant)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCheckPreview"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Aperçu"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblMontant As System.Windows.Forms.Label
    Friend WithEvents LblMontantLetter1 As System.Windows.Forms.Label
    Friend WithEvents LblMontantLetter2 As System.Windows.Forms.Label
    Friend WithEvents LblOrder As System.Windows.Forms.Label
    Friend WithEvents TxtDate As System.Windows.Forms.Label
End Class
