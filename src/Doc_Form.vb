Public Class Doc_Form

    Private Sub DocBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles DocBindingNavigatorSaveItem.Click
        ' Set before EndEdit so the binding copies the questionnaire id into a new row.
        Id_anketaTextBox.Text = global_id_anketa
        Me.Validate()
        Me.DocBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FaktNaznDataSet)
        Me.Close()
    End Sub

    Private Sub Doc_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DocTableAdapter.Fill(Me.FaktNaznDataSet.doc, global_id_anketa)
        ' The dialog is shown again for each person; Mono leaves the boxes showing the last one's values.
        Me.DocBindingSource.ResetBindings(False)

        'создаем запись, если таковой нет в БД
        If DocBindingSource.Count = 0 Then
            DocBindingSource.AddNew()
        End If

        'выбор закладки контрола
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' The row is removed here rather than by the navigator, whose own handler Mono runs
        ' after this one; the update then sends the deletion to the database.
        Me.DocBindingSource.RemoveCurrent()
        Me.Validate()
        Me.DocBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FaktNaznDataSet)
        Me.Close()
    End Sub

End Class
