''' <summary>
''' On load, checks for duplicating local recipient categories and shows an error if any exist;
''' otherwise it closes and opens the export form.
''' </summary>
Public Class Kontrol_Kategory_Form
    Private Sub Kontrol_Kategory_Form_Load(sender As System.Object, e As EventArgs) Handles MyBase.Load
        Me.LOC_CATEGORYTableAdapter.FillBy(Me.LocMSZ_DataSet.LOC_CATEGORY)
        ' Any row returned by FillBy counts as a duplicate.
        If Me.LOC_CATEGORYBindingSource.Count > 0 Then
            MessageBox.Show("Обнаружены взаимодублирующие локальные категории получателей МСЗ. Устраните дублирование категорий и повторите выгрузку", "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
            export_locMSZ_Form.Show()
        End If
    End Sub
End Class
