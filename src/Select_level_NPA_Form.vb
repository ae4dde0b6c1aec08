Public Class Select_level_NPA_Form

    Private Sub Select_level_NPA_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kl_spr_urovenTableAdapter.Fill(Me.DataSet.kl_spr_uroven)

    End Sub


    Private Sub Kl_spr_urovenDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Kl_spr_urovenDataGridView.CellContentClick
        ' Column 1 is kod, after the link column; clicking content in any column selects the row.
        select_level_NPA = CStr(Kl_spr_urovenDataGridView.Item(1, Kl_spr_urovenDataGridView.CurrentCell.RowIndex).Value)
        Me.Close()
    End Sub
End Class
