' Reads XML reply files chosen in a dialog; each Валидация_ответ under ФайлПФР either marks its
' request validated through AnketaTableAdapter or is recorded as a failure. Each file is walked
' twice, first to count replies for the progress bar, then to process them. All replies go to a
' per-file log CSV; failures also go to an error CSV and to datat, which error_zag's grid shows if
' any failed.
Imports System.IO
Imports System.Environment
Imports System.Data.SqlClient
Imports System.Text
Imports System.Xml.Linq

Public Class Import_otvet_ans_Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If (OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Dim err As Integer = 0
            ' datat is rebuilt on every click, so the grid shows only this run's failures; its
            ' column order matches the values passed to Rows.Add.
            datat = New DataTable
            datat.Columns.Add("Снилс", GetType(String))
            datat.Columns.Add("Фамилия", GetType(String))
            datat.Columns.Add("Имя", GetType(String))
            datat.Columns.Add("Отчество", GetType(String))
            datat.Columns.Add("ДатаРождения", GetType(String))
            datat.Columns.Add("Статус", GetType(String))
            datat.Columns.Add("Пояснение", GetType(String))
            Dim familia, imya, otch, data_rog, statut, oshibka, oshibka_opis As String


            For Each sPath As String In OpenFileDialog1.FileNames
                Dim xdoc As XDocument = Nothing
                Dim xCount1 As String

                xdoc = XDocument.Load(sPath)
                Dim xe1, xe2 As XElement
                Dim znach1 As Integer = 0, znach2 As Integer = 0
                ' Counting first fixes the bar's Maximum: with 3 replies it is 3, and the second
                ' pass sets Value to 1, 2, then 3.
                For Each xe1 In xdoc.Elements("ФайлПФР").Elements("Валидация_ответ")
                    znach1 += 1
                Next
                ProgressBar1.Maximum = znach1
                For Each xe2 In xdoc.Elements("ФайлПФР").Elements("Валидация_ответ")
                    znach2 += 1
                    ProgressBar1.Value = znach2
                    ' DoEvents lets the bar repaint while the loop runs.
                    Application.DoEvents()
                    ' Each element read here, except Отчество, must exist; Element returns Nothing for
                    ' a missing one and .Value then throws.
                    xCount1 = xe2.Element("ИдентификаторЗапроса").Value
                    ' oshibka receives the СНИЛС text, the first field of the table and both logs.
                    oshibka = xe2.Element("СНИЛС").Value
                    familia = xe2.Element("Фамилия").Value
                    imya = xe2.Element("Имя").Value
                    ' CStr on a missing element gives Nothing instead of throwing, and If turns
                    ' that into an empty string.
                    otch = If(CStr(xe2.Element("Отчество")), "")
                    data_rog = xe2.Element("ДатаРождения").Value
                    statut = xe2.Element("РезультатВалидации").Element("Статус").Value
                    ' The comparison is exact, so any other status text goes to the failure
                    ' branch.
                    If statut = "СНИЛС ПОДТВЕРЖДЕН" Then
                        Try
                            AnketaTableAdapter.UpdateValidacia(xCount1)
                        Catch ex As Common.DbException
                            MessageBox.Show("Ошибка базы данных при обработке записи " & xCount1 & " файла " & sPath & ":" & vbNewLine & ex.Message & vbNewLine & "Загрузка прервана, предыдущие записи уже обновлены.", "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                            Exit Sub
                        Catch ex As Exception
                            ' Both handlers leave the sub, skipping later replies and files, the
                            ' summary and Me.Close.
                            MessageBox.Show("Ошибка в формате ответа. Идентификаторы в ответе не соответствуют идентификаторам в запросе.", "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                            Exit Sub
                        End Try

                        oshibka_opis = ""
                    Else
                        oshibka_opis = xe2.Element("РезультатВалидации").Element("Пояснение").Value
                        datat.Rows.Add(oshibka, familia, imya, otch, data_rog, statut, oshibka_opis)
                        ' AppendAllText creates or extends the file beside the input, so
                        ' re-importing a file repeats its lines; fields are semicolon-separated in
                        ' Windows-1251, ended by a bare carriage return.
                        System.IO.File.AppendAllText(sPath & "_error_log.csv", oshibka & ";" & familia & ";" & imya & ";" & otch & ";" & data_rog & ";" & statut & ";" & oshibka_opis & vbCr, Encoding.GetEncoding(1251))
                        err = 1
                    End If

                    ' Every processed reply reaches this log; confirmed ones have an empty last
                    ' field.
                    System.IO.File.AppendAllText(sPath & "_log.csv", oshibka & ";" & familia & ";" & imya & ";" & otch & ";" & data_rog & ";" & statut & ";" & oshibka_opis & vbCr, Encoding.GetEncoding(1251))

                Next xe2
            Next sPath


            ' err stays 1 once any reply in any selected file has failed.
            If err = 1 Then
                error_zag.DataGridView1.DataSource = datat
                error_zag.Show()
                MsgBox("Загрузка завершена." & vbNewLine & "Лог файл с ошибками выложен.")
            Else
                MsgBox("Загрузка завершена.")
            End If
            ANKETA_Form.Show()

            Me.Close()
        End If
    End Sub
End Class
