''' <summary>
''' Takes the chosen path and the options into the shared module values, hides itself and shows
''' Import_FaktNazn_step2_Form. An empty path stops with a message. vedom is never set here, so it
''' keeps whatever value an earlier screen left in it.
''' </summary>
Public Class faktNazn_import_Form
    'импорт данных по документам, шаг 1: выбор файла

    Private Sub faktNazn_import_Form_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.MdiParent = Main_Parent
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If TextBox1.Text = "" Then
            MsgBox("Выберите файл для загрузки.")
            Exit Sub
        End If
        file = TextBox1.Text
        ' Any extension starting .xls, whatever its case, gives 1; anything else, such as .csv,
        ' gives 0.
        form_file = IIf(LCase(IO.Path.GetExtension(file)) Like ".xls*", 1, 0)
        arhiv = IIf(CheckBox1.Checked, 1, 0)
        Me.Visible = False
        Import_FaktNazn_step2_Form.Show()
    End Sub
End Class
