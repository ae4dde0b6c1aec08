''' <summary>
''' Loads the kl_ed_izm table into the grid so the user can pick a row; clicking a cell's content
''' stores that row's Kod value in select_ed_izm as text and closes the form.
''' </summary>
Public Class kl_ed_izm_Form
    Private Sub kl_ed_izm_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Kl_ed_izmTableAdapter.Fill(Me.DataSet.kl_ed_izm)

    End Sub

    Private Sub Kl_ed_izmDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Kl_ed_izmDataGridView.CellContentClick
        ' Header cells report RowIndex -1, so clicking them selects nothing and keeps the form
        ' open.
        If e.RowIndex < 0 Then Exit Sub
        select_ed_izm = CStr(Kl_ed_izmDataGridView.Item("Kod", Kl_ed_izmDataGridView.CurrentRow.Index).Value)
        Me.Close()
    End Sub

    Private Sub Kl_ed_izmDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Kl_ed_izmDataGridView.CellFormatting
        ' Mono leaves the column's link text off the cells it makes for new rows.
        If e.ColumnIndex = Column1.Index Then e.Value = Column1.Text
    End Sub
End Class
