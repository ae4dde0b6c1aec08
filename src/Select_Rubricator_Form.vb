''' <summary>
''' Lets the user pick a rubricator code: the grid is filled from kl_rubricator on load, typing
''' narrows rows whose kod or name contains the text, and clicking a cell's content saves the second
''' column's value, without dots, to select_rubricator and closes the form.
''' </summary>
Public Class Select_Rubricator_Form

    Private Sub Select_Rubricator_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kl_rubricatorTableAdapter.Fill(Me.DataSet.kl_rubricator)

        TextBox1.Text = ""
        Kl_rubricatorBindingSource.Filter = ""
    End Sub

    Private Sub Kl_rubricatorDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Kl_rubricatorDataGridView.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        ' Reads the current cell's row rather than e.RowIndex; a value such as 01.02 is saved as
        ' 0102.
        select_rubricator = Replace(CStr(Kl_rubricatorDataGridView.Item(1, Kl_rubricatorDataGridView.CurrentCell.RowIndex).Value), ".", "")
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Apostrophes are doubled so the typed text stays inside the filter's quoted literals.
        Dim search As String = EscapeLike(Replace(Trim(TextBox1.Text), "'", "''"))
        Kl_rubricatorBindingSource.Filter = "kod like '*" & search & "*' or name like '*" & search & "*'"
    End Sub

    Private Sub Kl_rubricatorDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Kl_rubricatorDataGridView.CellFormatting
        ' Mono leaves the column's link text off the cells it makes for new rows.
        If e.ColumnIndex = Column1.Index Then e.Value = Column1.Text
    End Sub
End Class
