' Lists the checks of the current company and lets the user search, date-filter, edit and delete
' them. Rows come from QueryCheckTableAdapter into PrintCheckDataSet.QueryCheck and are shown
' through QueryCheckBindingSource. Every filter the form builds is restricted to the company code
' held in FrmPrintCheck.LblCompany.Tag. Editing passes values to FrmSaveCheck and sets CmdSave.Tag
' to "EDIT", which Action_Save later branches on. Action_Save and CmdDelete_Click run SQL through
' the shared mycommand and sqlcon objects, then reload the grid.
Imports System.Text.RegularExpressions
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class FrmCheck
    ''' <summary>
    ''' Loads the company's checks, then clears the search inputs so no search field or text is left
    ''' over from an earlier use of the form.
    ''' </summary>
    Private Sub FrmCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub
    Private Sub Load_Data()
        ' The filter is set before Fill, so the grid only ever shows the current company's rows.
        ' It also replaces any search or date filter that was set earlier.
        QueryCheckBindingSource.Filter = "cod_soc ='" & FrmPrintCheck.LblCompany.Tag & "'"
        Me.QueryCheckTableAdapter.Fill(Me.PrintCheckDataSet.QueryCheck)
    End Sub
    ''' <summary>
    ''' If TxtSearch held text, clearing it raises TxtSearch_TextChanged, and that handler calls
    ''' Load_Data a second time because the text is now empty.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    ''' <summary>
    ''' Only the "EDIT" branch does anything. It writes the edited check number and propcheck value
    ''' from FrmSaveCheck back to TblCheck, reloads the grid, and closes the dialog.
    ''' </summary>
    Sub Action_Save()
        Try
            Select Case FrmSaveCheck.CmdSave.Tag
                Case "ADD"
                Case "EDIT"
                    With mycommand
                        .Connection = sqlcon
                        ' The parameters are added in the same order as the ? placeholders
                        ' (numcheck, propcheck, idcheck). Positional placeholders are bound by
                        ' that order, not by the parameter names.
                        .CommandText = "Update TblCheck set numcheck=?,propcheck=? where idcheck=?"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@numcheck", FrmSaveCheck.TxtNumCheck.Text)
                        .Parameters.AddWithValue("@propcheck", FrmSaveCheck.TxtProp.Text)
                        ' The row id is taken from the grid's first selected cell, the same cell
                        ' CmdDelete_Click uses for its key.
                        .Parameters.AddWithValue("@idcheck", QueryCheckDataGridView.SelectedCells(0).Value)
                        .ExecuteNonQuery()
                        ' Clearing the parameters again leaves the shared command empty for the
                        ' next caller that reuses mycommand.
                        .Parameters.Clear()
                    End With
                    MessageBox.Show("Chèque modifié avec succès", "Chèques", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveCheck.Close()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs every 35 ms. Each tick repaints the title and advances ClassCon.GradientAngle, the
    ''' gradient's rotation angle in degrees.
    ''' </summary>
    Private Sub AnimationPendu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        ' Refresh paints the label right away using the current angle. The increment after it is
        ' therefore picked up on the next tick.
        EtiPendu.Refresh()
        ClassCon.GradientAngle += 1
    End Sub
    ''' <summary>
    ''' A new brush and font are built for every paint and disposed at the end. Paint runs on every
    ''' timer tick, so objects that were not disposed would pile up.
    ''' </summary>
    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim Mpend As New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        Dim Pinceau As New System.Drawing.Drawing2D.LinearGradientBrush(Mpend, Color.White, Color.Red, Drawing2D.LinearGradientMode.Vertical)
        ' The brush gradient rotates by ClassCon.GradientAngle, so the title's colors turn a little
        ' on every repaint.
        Pinceau.RotateTransform(ClassCon.GradientAngle)
        Dim police As New Font("Calibri", 38.0!, FontStyle.Bold)
        e.Graphics.DrawString("Chèques", police, Pinceau, 0.0!, 0.0!)
        police.Dispose()
        Pinceau.Dispose()
        e.Graphics.RotateTransform(-90)

    End Sub

    Private Sub FrmCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Stores the column name for the chosen search field in CmbSearchBy.Tag, and
    ''' TxtSearch_TextChanged puts that name into the filter. Fields 0, 2 and 4 force an exact match
    ''' and disable the partial-match buttons.
    ''' </summary>
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "idcheck"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 1
                CmbSearchBy.Tag = "ordercheck"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 2
                CmbSearchBy.Tag = "idbanc"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 3
                CmbSearchBy.Tag = "libbanc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 4
                CmbSearchBy.Tag = "iduser"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 5
                CmbSearchBy.Tag = "User_Login"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 6
                CmbSearchBy.Tag = "mntcheck"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 7
                CmbSearchBy.Tag = "numcheck"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 8
                CmbSearchBy.Tag = "propcheck"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 9
                CmbSearchBy.Tag = "placecheck"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the binding source filter on every keystroke. For example, with Tag "propcheck",
    ''' text ab'c, StartWith checked and company code X, the filter becomes: propcheck like 'ab''c%'
    ''' and cod_soc ='X'.
    ''' </summary>
    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        Try
            Dim valeur As String
            If TxtSearch.Text <> Nothing Then
                ' Each single quote is doubled so the typed value stays inside the filter's quoted
                ' literal.
                valeur = Regex.Replace(TxtSearch.Text, "'", "''")
                If CmbSearchBy.Text <> Nothing Then
                    ' Indexes 0, 2, 4 and 6 always use an equality test, whichever radio button is
                    ' checked. This includes mntcheck (6), even though its partial-match buttons
                    ' are enabled.
                    If CmbSearchBy.SelectedIndex = 0 Or CmbSearchBy.SelectedIndex = 2 Or CmbSearchBy.SelectedIndex = 4 Or CmbSearchBy.SelectedIndex = 6 Then
                        QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " = '" & valeur & "'" & " and cod_soc ='" & FrmPrintCheck.LblCompany.Tag & "'"
                    Else
                        If StartWithRadioButton.Checked = True Then
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '" & valeur & "%'" & " and cod_soc ='" & FrmPrintCheck.LblCompany.Tag & "'"
                        ElseIf ContainsRadioButton.Checked = True Then
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '%" & valeur & "%'" & " and cod_soc ='" & FrmPrintCheck.LblCompany.Tag & "'"
                        ElseIf ContainsExactRadioButton.Checked = True Then
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '" & valeur & "'" & " and cod_soc ='" & FrmPrintCheck.LblCompany.Tag & "'"
                        ElseIf EndWithRadioButton.Checked = True Then
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '%" & valeur & "'" & " and cod_soc ='" & FrmPrintCheck.LblCompany.Tag & "'"
                        End If
                    End If
                Else
                    ' With text typed but no field chosen, this message appears on every
                    ' keystroke.
                    MessageBox.Show("Sélectionner un champ de recherche", "Chèques", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                ' Empty search text restores the plain company filter and refills the table.
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    ''' <summary>
    ''' Shows only checks on the date picked in FrmFilterCheck.DTP1. The date is written as a short
    ''' date string in the current culture and compared with datecheck, then the table is refilled.
    ''' </summary>
    Sub Filter_Date()
        Dim date1 As Date = FrmFilterCheck.DTP1.Value
        QueryCheckBindingSource.Filter = "datecheck = '" & date1.ToShortDateString & "'" & " and cod_soc ='" & FrmPrintCheck.LblCompany.Tag & "'"
        Me.QueryCheckTableAdapter.Fill(Me.PrintCheckDataSet.QueryCheck)
    End Sub
    Sub Filter_2_Dates()
        Dim date1 As Date = FrmFilterCheck.DTP1.Value
        Dim date2 As Date = FrmFilterCheck.DTP2.Value
        ' Both ends of the range are inclusive: checks dated on DTP1's day, DTP2's day, and every
        ' day between are kept.
        QueryCheckBindingSource.Filter = "datecheck >= '" & date1.ToShortDateString & "' And datecheck <= '" & date2.ToShortDateString & "'" & " and cod_soc ='" & FrmPrintCheck.LblCompany.Tag & "'"
        Me.QueryCheckTableAdapter.Fill(Me.PrintCheckDataSet.QueryCheck)
    End Sub

    Private Sub CmdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdFilter.Click
        ' Opens the date filter dialog as modal, so this form waits until it closes.
        FrmFilterCheck.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on both Activated and Deactivate. Any exception from the memory call is swallowed so it
    ''' cannot disturb the focus change.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate, Me.Activated
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        ' editico.ico must exist in the application's startup folder, or creating the Icon throws.
        FrmSaveCheck.Icon = New System.Drawing.Icon(System.Windows.Forms.Application.StartupPath & "\editico.ico")
        With QueryCheckDataGridView
            ' Cells 7 and 8 of the selection are copied into the edit dialog as the check number
            ' and propcheck value.
            FrmSaveCheck.TxtNumCheck.Text = .SelectedCells(7).Value.ToString
            FrmSaveCheck.TxtProp.Text = .SelectedCells(8).Value.ToString
        End With
        ' The "EDIT" tag is what makes Action_Save run its update branch.
        FrmSaveCheck.CmdSave.Tag = "EDIT"
        FrmSaveCheck.Text = "Modifier"
        FrmSaveCheck.ShowDialog()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            ' Only a Yes answer deletes; No leaves the method without touching the database.
            If MsgBox("Etes-vous sûr que vous voulez supprimer le chèque ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Chèques") = MsgBoxResult.Yes Then
                With mycommand
                    .Connection = sqlcon
                    .CommandText = "Delete from TblCheck where idcheck=?"
                    .Parameters.Clear()
                    ' The key comes from the first selected cell, the same cell Action_Save uses
                    ' for updates.
                    .Parameters.AddWithValue("@idcheck", QueryCheckDataGridView.SelectedCells(0).Value)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With
                MsgBox("Chèque supprimé avec succès", MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "Chèques")
                Load_Data()
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' "de 0" means the binding source has no rows. Edit and delete are disabled then, so their
        ' handlers never read SelectedCells on an empty grid.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
        End If
    End Sub
End Class
