Public Class LocKategForm

    Private Sub LocKategForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.LOC_CATEGORYTableAdapter.Fill(Me.LocMSZ_DataSet.LOC_CATEGORY)

    End Sub

    Private Sub LOC_CATEGORYBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.LOC_CATEGORYBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.LocMSZ_DataSet)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.LOC_CATEGORYBindingSource.AddNew()
        ' Mono's AddNew leaves Position on the old row; the new row is the last.
        Me.LOC_CATEGORYBindingSource.MoveLast()
        ' The new GUID reaches the row only through the bound text box; the text boxes write to
        ' the row as they change, since Mono's EndEdit does not take their text.
        Me.IDTextBox.Text = Guid.NewGuid.ToString

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        select_kateg_Form.ShowDialog()
        ' select_kateg is copied however the dialog was closed.
        Me.CodeCategoryKMSZTextBox.Text = select_kateg
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If Me.IDTextBox.Text = "" Then
            MessageBox.Show("Для добавления новой записи нажмите кнопку ""Новая категория""", "Предупреждение", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' The local code is the region prefix, the provider code and the standard category
            ' code joined with no separator, and it is rebuilt on every save.
            Dim str As String = global_re & global_kod_postav & Me.CodeCategoryKMSZTextBox.Text

            Me.CodeTextBox.Text = str

            Try
                Me.Validate()
                Me.LOC_CATEGORYBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.LocMSZ_DataSet)
            Catch ex As Exception
                MessageBox.Show("Ошибка! " & ex.Message, "Ошибка сохранения данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End Try

            ' This reload runs only after a successful save; ClearBeforeFill empties the table first,
            ' so unsaved rows and edits would be dropped.
            Me.LOC_CATEGORYTableAdapter.Fill(Me.LocMSZ_DataSet.LOC_CATEGORY)
        End If


    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            Me.LOC_CATEGORYBindingSource.RemoveCurrent()
            Me.LOC_CATEGORYBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.LocMSZ_DataSet)
            Me.LOC_CATEGORYTableAdapter.Fill(Me.LocMSZ_DataSet.LOC_CATEGORY)

        Catch ex As Exception
            ' Only the removed row comes back; other unsaved edits stay.
            For Each row As DataRow In Me.LocMSZ_DataSet.LOC_CATEGORY.Select("", "", DataViewRowState.Deleted)
                row.RejectChanges()
            Next
            MessageBox.Show("Ошибка! Не удалось удалить запись" & vbCrLf & ex.Message, "Ошибка удаления данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked = True Then
            Me.CodeTextBox.Enabled = True
        Else
            Me.CodeTextBox.Enabled = False
        End If
    End Sub
End Class
