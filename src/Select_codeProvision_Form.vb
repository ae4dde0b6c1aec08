''' <summary>
''' Fills the table of provision forms from the database on load. Clicking a cell's content in a
''' data row stores that row's second column in select_form and closes the window. Header clicks
''' come with row -1 and are ignored.
''' </summary>
Public Class Select_codeProvision_Form
    'выбор формы предоставления

    Private Sub Select_codeProvision_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kl_formaTableAdapter.Fill(Me.DataSet.kl_forma)
    End Sub

    Private Sub Kl_formaDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Kl_formaDataGridView.CellFormatting
        ' Mono leaves the column's link text off the cells it makes for new rows.
        If e.ColumnIndex = Column1.Index Then e.Value = Column1.Text
    End Sub

    Private Sub Kl_formaDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Kl_formaDataGridView.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        select_form = CStr(Kl_formaDataGridView.Item(1, Kl_formaDataGridView.CurrentCell.RowIndex).Value)
        Me.Close()
    End Sub
End Class
