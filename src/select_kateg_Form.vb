''' <summary>
''' Fills the kl_msz grid on load and narrows it as the user types, matching the text anywhere in
''' kod or name. Clicking a link cell in a data row saves that row's second-column value, with its
''' spaces stripped, in select_kateg and closes the form.
''' </summary>
Public Class select_kateg_Form

    Private Sub Kl_mszBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Kl_mszBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub

    Private Sub select_kateg_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kl_mszTableAdapter.Fill(Me.DataSet.kl_msz)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Doubling single quotes stops typed text from ending the filter's string literal, so O'Ne
        ' becomes O''Ne.
        Dim s As String = EscapeLike(Replace(Trim(TextBox1.Text), "'", "''"))
        Kl_mszBindingSource.Filter = "kod like '*" + s + "*' or name like '*" + s + "*'"
    End Sub

    Private Sub Kl_mszDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Kl_mszDataGridView.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        ' Removes every space, not only the outer ones, so "12 3 " becomes "123".
        select_kateg = Replace(CStr(Kl_mszDataGridView.Item(1, e.RowIndex).Value), " ", "")
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        My.Forms.LocKategForm.ShowDialog()
    End Sub

    Private Sub Kl_mszDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Kl_mszDataGridView.CellFormatting
        ' Mono leaves the column's link text off the cells it makes for new rows.
        If e.ColumnIndex = Column1.Index Then e.Value = Column1.Text
    End Sub
End Class
