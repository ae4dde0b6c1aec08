''' <summary>
''' Lets the user pick a period: the grid is filled from kl_period_pred on load, and clicking a
''' cell's content saves the second column's value to Kl_period_pred and closes the form.
''' </summary>
Public Class select_period_Form

    Private Sub select_period_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kl_period_predTableAdapter.Fill(Me.DataSet.kl_period_pred)

    End Sub

    Private Sub Kl_period_predDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Kl_period_predDataGridView.CellContentClick
        ' Header cells report a row index of -1, so clicks there select nothing.
        If e.RowIndex < 0 Then Exit Sub
        Kl_period_pred = CStr(Kl_period_predDataGridView.Item(1, Kl_period_predDataGridView.CurrentCell.RowIndex).Value)
        Me.Close()
    End Sub

    Private Sub Kl_period_predDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Kl_period_predDataGridView.CellFormatting
        ' Mono leaves the column's link text off the cells it makes for new rows.
        If e.ColumnIndex = Column1.Index Then e.Value = Column1.Text
    End Sub
End Class
