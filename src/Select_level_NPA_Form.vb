''' <summary>
''' Loads the kl_spr_uroven table into the grid when the form opens. Clicking a link cell in a data
''' row saves that row's second-column value as a string in select_level_NPA and closes the form.
''' </summary>
Public Class Select_level_NPA_Form

    Private Sub Select_level_NPA_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kl_spr_urovenTableAdapter.Fill(Me.DataSet.kl_spr_uroven)

    End Sub


    Private Sub Kl_spr_urovenDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Kl_spr_urovenDataGridView.CellContentClick
        ' Header clicks report row index -1, and Item(1, -1) would throw.
        If e.RowIndex < 0 Then Return
        select_level_NPA = CStr(Kl_spr_urovenDataGridView.Item(1, e.RowIndex).Value)
        Me.Close()
    End Sub

    Private Sub Kl_spr_urovenDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Kl_spr_urovenDataGridView.CellFormatting
        ' Mono leaves the column's link text off the cells it makes for new rows.
        If e.ColumnIndex = Column1.Index Then e.Value = Column1.Text
    End Sub
End Class
