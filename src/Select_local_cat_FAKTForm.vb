''' <summary>
''' Lists the local categories loaded for global_id_LMSZ and lets the user narrow them by typed
''' text. Clicking a cell stores that row's first-column value in select_local_category and closes
''' the form. The link opens LocKategForm and reloads the list afterwards.
''' </summary>
Public Class Select_local_cat_FAKTForm

    Private Sub Select_code_MSZ_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LOC_CATEGORYTableAdapter.FillBy1(Me.LocMSZ_DataSet.LOC_CATEGORY, global_id_LMSZ)

        TextBox1.Text = ""
        ' Emptying TextBox1 can raise TextChanged and set a match-all pattern, so the filter is
        ' then cleared to none.
        LOC_CATEGORYBindingSource.Filter = ""

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Quotes are doubled first so the literal stays valid; typing "ab" matches rows whose
        ' code, name or codeCategoryKMSZ contains "ab".
        LOC_CATEGORYBindingSource.Filter = "code like " + "'*" + EscapeLike(Replace(Trim(TextBox1.Text), "'", "''")) + "*' or name like '*" + EscapeLike(Replace(Trim(TextBox1.Text), "'", "''")) + "*'" + " or codeCategoryKMSZ like '*" + EscapeLike(Replace(Trim(TextBox1.Text), "'", "''")) + "*'"
    End Sub

    Private Sub LOC_CATEGORYDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LOC_CATEGORYDataGridView.CellContentClick
        ' Header clicks give row index -1.
        If e.RowIndex < 0 Then Exit Sub
        ' All spaces are stripped from the stored value.
        select_local_category = Replace(LOC_CATEGORYDataGridView.Item(0, LOC_CATEGORYDataGridView.CurrentCell.RowIndex).Value, " ", "")
        Me.Close()

    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        LocKategForm.ShowDialog()
        ' The list is reloaded so changes made in the dialog show up.
        LOC_CATEGORYTableAdapter.FillBy1(LocMSZ_DataSet.LOC_CATEGORY, global_id_LMSZ)

    End Sub

    Private Sub LOC_CATEGORYDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles LOC_CATEGORYDataGridView.CellFormatting
        ' Mono leaves the column's link text off the cells it makes for new rows.
        If e.ColumnIndex = Column1.Index Then e.Value = Column1.Text
    End Sub
End Class
