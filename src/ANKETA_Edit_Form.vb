''' <summary>
''' Edits the anketa rows loaded for the selected supplier, showing only those whose snils matches
''' gl_snils, and writes changes back through TableAdapterManager1. Add and delete work on the
''' database directly and then refill the table. The save item and Button1 commit pending edits and
''' close with DialogResult OK. Any close also attempts a commit and, if that fails, asks before
''' discarding.
''' </summary>
Public Class ANKETA_Edit_Form
    ''' <summary>
    ''' This handler runs on every close, including those started by the save handlers, so the
    ''' commit is attempted again there. Answering No cancels the close and keeps the unsaved edits.
    ''' </summary>
    Private Sub ANKETA_Form_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Validate and EndEdit push the pending cell and row edits into the dataset. Without
            ' them, the row being edited would be left out of UpdateAll.
            Me.Validate()
            Me.AnketaBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataSet)
        Catch ex As Exception
            If MessageBox.Show("Не удалось сохранить изменения: " & ex.Message & vbCrLf & "Закрыть без сохранения?", "Ошибка сохранения", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End Try

    End Sub
    Private Sub ANKETA_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' id_Postav must be set before the form opens, because CLng below cannot convert Nothing.
        If id_Postav Is Nothing Then
            MsgBox("Не выбран поставщик. Режим будет закрыт")
            Me.Close()
        Else
            Me.AnketaTableAdapter1.Fill(Me.DataSet.anketa, CLng(id_Postav))
            ' The whole supplier is loaded, and only the view is narrowed to the current snils.
            AnketaBindingSource.Filter = "snils = '" & gl_snils & "'"
        End If

    End Sub
    Private Sub AnketaBindingNavigatorSaveItem_Click_2(sender As System.Object, e As System.EventArgs) Handles AnketaBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            Me.AnketaBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataSet)
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("Не удалось сохранить изменения: " & ex.Message, "Ошибка сохранения", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        Add_anketa_form.ShowDialog()
        ' Refill so that rows added by the dialog appear in the grid.
        Me.AnketaTableAdapter1.Fill(Me.DataSet.anketa, CLng(id_Postav))
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        If Me.AnketaDataGridView.CurrentRow Is Nothing Then Exit Sub
        If MessageBox.Show("Вы действительно хотите удалить данную запись?", "Удаление застрахованного лица", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            ' The row is deleted in the database by its id, and the refill then removes it from
            ' the grid.
            AnketaTableAdapter1.Delete_n(CLng(Me.AnketaDataGridView.Item("id", Me.AnketaDataGridView.CurrentRow.Index).Value))
            AnketaTableAdapter1.Fill(Me.DataSet.anketa, CLng(id_Postav))
        End If
    End Sub
    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        AnketaDataGridView.BeginEdit(True)
    End Sub

    Private Sub AnketaDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AnketaDataGridView.CellContentClick
        ' Header clicks report a RowIndex of -1.
        If e.RowIndex < 0 Then Exit Sub
        ' Only the first column opens Doc_Form. It passes the row id as a string through
        ' global_id_anketa.
        If AnketaDataGridView.CurrentCell.ColumnIndex = 0 Then
            global_id_anketa = CStr(AnketaDataGridView.Item("id", AnketaDataGridView.CurrentRow.Index).Value)
            Doc_Form.ShowDialog()
        End If

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.Validate()
            Me.AnketaBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataSet)
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("Не удалось сохранить изменения: " & ex.Message, "Ошибка сохранения", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
