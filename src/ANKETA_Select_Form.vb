''' <summary>
''' Lists the questionnaire rows of the supplier held in Egisso_Modul.id_postav. The user can
''' search, add, delete and edit them, and can pick one row to return to the caller. Load fills the
''' table for that supplier. Add and delete go straight to the table adapter and then refill the
''' table, while grid edits stay in the DataSet until the save button or closing sends them through
''' TableAdapterManager1. Clicking a cell's content copies that row into the fakt_ variables, sets
''' DialogResult to OK and closes, so the caller reads those variables once the dialog returns.
''' </summary>
Public Class ANKETA_Select_Form

    Private Sub ANKETA_Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Validate commits the cell being edited before EndEdit pushes the row; save errors on
            ' closing are reported and the user may keep the form open.
            Me.Validate()
            Me.AnketaBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataSet)
        Catch ex As Exception
            If MessageBox.Show("Не удалось сохранить изменения: " & ex.Message & vbCrLf & "Закрыть без сохранения?", "ОШИБКА!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                ' Answering No cancels the close so the unsaved edits stay on screen; Yes lets the
                ' form close and drops them.
                e.Cancel = True
            End If
        End Try
    End Sub

    Private Sub ANKETA_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Every fill is keyed by this supplier id, so without it there is nothing to show and the
        ' form closes at once.
        If Egisso_Modul.id_postav Is Nothing Then
            MsgBox("Не выбран поставщик. Режим будет закрыт")
            Me.Close()
        Else
            Try
                Me.AnketaTableAdapter1.Fill(Me.DataSet.anketa, Egisso_Modul.id_postav)
            Catch ex As Exception
                MessageBox.Show("Не удалось загрузить данные: " & ex.Message, "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub AnketaBindingNavigatorSaveItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnketaBindingNavigatorSaveItem.Click
        Try
            ' Same commit sequence as on closing, but a failure here is only reported.
            Me.Validate()
            Me.AnketaBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataSet)
        Catch ex As Exception
            MessageBox.Show("Не удалось сохранить изменения: " & ex.Message, "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Add_anketa_form.ShowDialog()
        ' Refills whatever the add dialog returned, so a record it inserted appears in the grid.
        Me.AnketaTableAdapter1.Fill(Me.DataSet.anketa, Egisso_Modul.id_postav)
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If AnketaDataGridView.CurrentRow Is Nothing Then Exit Sub
        If MessageBox.Show("Вы действительно хотите удалить данную запись?", "Удаление застрахованного лица", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            ' Deletes by the row's id directly in the database, bypassing the DataSet; the refill
            ' then removes it from the grid.
            Me.AnketaTableAdapter1.Delete_n(AnketaDataGridView.Item("id", AnketaDataGridView.CurrentRow.Index).Value)
            Me.AnketaTableAdapter1.Fill(Me.DataSet.anketa, Egisso_Modul.id_postav)
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' SNILS must start with the typed text, while the joined surname, name and patronymic only
        ' need to contain it. For example, typing "ив" gives snils like 'ИВ*' or full name like
        ' '*ИВ*'. Quotes are doubled so they stay inside the filter literal.
        Me.AnketaBindingSource.Filter = "(snils) like '" + EscapeLike(Replace(UCase(TextBox1.Text), "'", "''")) + "*' or (fa  + ' ' +  im + ' ' + ot) like '*" + EscapeLike(Replace(UCase(TextBox1.Text), "'", "''")) + "*'"
    End Sub

    Private Sub AnketaDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AnketaDataGridView.CellContentClick
        ' Header clicks arrive with RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.OK
        fakt_id_anketa = CInt(AnketaDataGridView("id", AnketaDataGridView.CurrentCell.RowIndex).Value)
        Try
            ' CStr throws on a database null, so a row without SNILS ends in the Catch with an
            ' empty string. The name fields use Convert.ToString, which yields an empty string for
            ' a null instead.
            fakt_snils = CStr(AnketaDataGridView("SNILS", AnketaDataGridView.CurrentCell.RowIndex).Value)
        Catch ex As Exception
            MessageBox.Show("Ошибка! Выбрано застрахованное лицо без СНИЛС.", "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            fakt_snils = ""
        End Try
        fakt_fam = Convert.ToString(AnketaDataGridView("fa", AnketaDataGridView.CurrentCell.RowIndex).Value)
        fakt_im = Convert.ToString(AnketaDataGridView("im", AnketaDataGridView.CurrentCell.RowIndex).Value)
        fakt_ot = Convert.ToString(AnketaDataGridView("ot", AnketaDataGridView.CurrentCell.RowIndex).Value)
        fakt_dr = CStr(AnketaDataGridView("dr", AnketaDataGridView.CurrentCell.RowIndex).Value)

        ' DialogResult was set above, so the caller sees OK, and FormClosing still saves any
        ' pending edits.
        Me.Close()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AnketaDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles AnketaDataGridView.CellFormatting
        ' Mono leaves the column's link text off the cells it makes for new rows.
        If e.ColumnIndex = Column2.Index Then e.Value = Column2.Text
    End Sub
End Class
