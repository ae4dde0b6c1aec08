Public Class error_zag
    'ответы, не прошедшие сверку

    Private Sub error_zag_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DataGridView1.DataSource = datat
    End Sub
End Class
