<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFilterCheck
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
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.LblDate1 = New System.Windows.Forms.Label()
        Me.ChkTwoDates = New System.Windows.Forms.CheckBox()
        Me.DTP2 = New System.Windows.Forms.DateTimePicker()
        Me.LblDate2 = New System.Windows.Forms.Label()
        Me.CmdFilter = New CloudToolkitN6.CloudDesktopButton()
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.DTP1)
        Me.GroupBox1.Controls.Add(Me.LblDate1)
        Me.GroupBox1.Controls.Add(Me.ChkTwoDates)
        Me.GroupBox1.Controls.Add(Me.DTP2)
        Me.GroupBox1.Controls.Add(Me.LblDate2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(343, 97)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        '
        'DTP1
        '
        Me.DTP1.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.DTP1.Location = New System.Drawing.Point(114, 13)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.Size = New System.Drawing.Size(200, 22)
        Me.DTP1.TabIndex = 0
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'LblDate1
        '
        Me.LblDate1.AutoSize = True
        Me.LblDate1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDate1.ForeColor = System.Drawing.Color.Black
        Me.LblDate1.Location = New System.Drawing.Point(6, 16)
        Me.LblDate1.Name = "LblDate1"
        Me.LblDate1.TabIndex = 100
        Me.LblDate1.Text = "&Date / Du"
        '
        'ChkTwoDates
        '
        Me.ChkTwoDates.AutoSize = True
        Me.ChkTwoDates.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTwoDates.ForeColor = System.Drawing.Color.Black
        Me.ChkTwoDates.Location = New System.Drawing.Point(114, 43)
        Me.ChkTwoDates.Name = "ChkTwoDates"
        Me.ChkTwoDates.TabIndex = 1
        Me.ChkTwoDates.Text = "&Entre deux dates"
        '
        'DTP2
        '
        Me.DTP2.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.DTP2.Location = New System.Drawing.Point(114, 67)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.Size = New System.Drawing.Size(200, 22)
        Me.DTP2.TabIndex = 2
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP2.Enabled = False
        '
        'LblDate2
        '
        Me.LblDate2.AutoSize = True
        Me.LblDate2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDate2.ForeColor = System.Drawing.Color.Black
        Me.LblDate2.Location = New System.Drawing.Point(6, 70)
        Me.LblDate2.Name = "LblDate2"
        Me.LblDate2.TabIndex = 102
        Me.LblDate2.Text = "&Au"
        '
        'CmdFilter
        '
        Me.CmdFilter.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdFilter.AnimationSpeed = 5
        Me.CmdFilter.BackColor = System.Drawing.Color.Transparent
        Me.CmdFilter.BackgroundOpacity = 100
        Me.CmdFilter.BackgroundOpacity_MouseDown = 250
        Me.CmdFilter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdFilter.BorderOpacity = 170
        Me.CmdFilter.BorderWidth = 2
        Me.CmdFilter.ControlText = "Filtrer"
        Me.CmdFilter.CornerRadius = 20
        Me.CmdFilter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdFilter.DrawBlackTextBackground = True
        Me.CmdFilter.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdFilter.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdFilter.ForeColor = System.Drawing.Color.Black
        Me.CmdFilter.Icon = My.Resources.Resources.filter32
        Me.CmdFilter.Location = New System.Drawing.Point(83, 112)
        Me.CmdFilter.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdFilter.Name = "CmdFilter"
        Me.CmdFilter.Size = New System.Drawing.Size(96, 96)
        Me.CmdFilter.TabIndex = 20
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
        Me.CmdCancel.Location = New System.Drawing.Point(187, 112)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 21
        '
        'FrmFilterCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(367, 216)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdFilter)
        Me.Controls.Add(Me.CmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmFilterCheck"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Filtrage"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblDate1 As System.Windows.Forms.Label
    Friend WithEvents ChkTwoDates As System.Windows.Forms.CheckBox
    Friend WithEvents DTP2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblDate2 As System.Windows.Forms.Label
    Friend WithEvents CmdFilter As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
End Class
