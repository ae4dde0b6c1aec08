Public Class Main_Parent

    Private Sub КонтрольДанныхToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles КонтрольДанныхToolStripMenuItem.Click
        KontrolForm.Show()
    End Sub

    Private Sub ОбновлениеБДToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОбновлениеБДToolStripMenuItem.Click
        Version_Form.Show()
    End Sub

End Class
