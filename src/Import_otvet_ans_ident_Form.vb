' Reads XML reply files chosen in a dialog; each Идентификация_ответ under ФайлПФР that is
' identified stores its returned СНИЛС against the request through AnketaTableAdapter, and any
' other is recorded as a failure. Each file is walked twice, first to count replies for the
' progress bar, then to process them. All replies are logged per file; failures also go to an
' error CSV and to datat for error_zag's grid, and ANKETA_Form's data is refilled at the end.
Imports System.IO
Imports System.Environment
Imports System.Data.SqlClient
Imports System.Text
Imports System.Xml.Linq

Public Class Import_otvet_ans_ident_Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If (OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Dim err As Integer = 0
            ' Seven columns are created, but failure rows below supply six values, so Пояснение
            ' stays without a value.
            datat = New DataTable
            datat.Columns.Add("Снилс", GetType(String))
            datat.Columns.Add("Фамилия", GetType(String))
            datat.Columns.Add("Имя", GetType(String))
            datat.Columns.Add("Отчество", GetType(String))
            datat.Columns.Add("ДатаРождения", GetType(String))
            datat.Columns.Add("Статус", GetType(String))
            datat.Columns.Add("Пояснение", GetType(String))
            Dim familia, imya, otch, data_rog, snils As String


            For Each sPath As String In OpenFileDialog1.FileNames
                Dim xdoc As XDocument = Nothing
                Dim xCount1, mesto, rayon, oblast, statut As String

                xdoc = XDocument.Load(sPath)
                Dim xe1, xe2 As XElement
                Dim znach1 As Integer = 0, znach2 As Integer = 0
                ' Counting first fixes the bar's Maximum; with 4 replies the second pass moves
                ' Value from 1 to 4.
                For Each xe1 In xdoc.Elements("ФайлПФР").Elements("Идентификация_ответ")
                    znach1 += 1
                Next
                ProgressBar1.Maximum = znach1
                For Each xe2 In xdoc.Elements("ФайлПФР").Elements("Идентификация_ответ")
                    znach2 += 1
                    ProgressBar1.Value = znach2
                    ' DoEvents keeps the form repainting during the loop.
                    Application.DoEvents()
                    ' Every element read here but Отчество, including the МестоРождения parts, must be present,
                    ' or .Value on Nothing throws.
                    xCount1 = xe2.Element("ИдентификаторЗапроса").Value
                    familia = xe2.Element("Фамилия").Value
                    imya = xe2.Element("Имя").Value
                    ' CStr on a missing Отчество returns Nothing, which If replaces with an empty
                    ' string.
                    otch = If(CStr(xe2.Element("Отчество")), "")
                    data_rog = xe2.Element("ДатаРождения").Value
                    mesto = xe2.Element("МестоРождения").Element("ГородРождения").Value
                    rayon = xe2.Element("МестоРождения").Element("РайонРождения").Value
                    oblast = xe2.Element("МестоРождения").Element("ОбластьРождения").Value
                    statut = xe2.Element("РезультатИдентификации").Element("Статус").Value
                    snils = ""
                    ' Only an identified reply supplies a СНИЛС; otherwise snils stays empty, so
                    ' failure rows and log lines have an empty first column.
                    If statut = "ИДЕНТИФИЦИРОВАН" Then
                        snils = xe2.Element("РезультатИдентификации").Element("СНИЛС").Value
                        Try
                            ' The adapter receives the returned СНИЛС and the request identifier;
                            ' any exception, database ones included, shows the same message and
                            ' leaves the sub, skipping the summary, the refill and the close.
                            AnketaTableAdapter.UpdateIdentifikacia(snils, xCount1)
                        Catch ex As Exception

                            MessageBox.Show("Ошибка в формате ответа. Идентификаторы в ответе не соответствуют идентификаторам в запросе.", "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                            Exit Sub
                        End Try

                    Else
                        datat.Rows.Add(snils, familia, imya, otch, data_rog, statut)
                        ' The error log sits beside the input as sPath plus _error_log.csv, in
                        ' Windows-1251 with semicolons and a bare carriage return per line, and
                        ' grows on each run.
                        System.IO.File.AppendAllText(sPath & "_error_log.csv", snils & ";" & familia & ";" & imya & ";" & otch & ";" & data_rog & ";" & statut & vbCr, Encoding.GetEncoding(1251))
                        err = 1
                    End If

                    ' Each reply, identified or not, is appended here with six fields.
                    System.IO.File.AppendAllText(sPath & "_log.csv", snils & ";" & familia & ";" & imya & ";" & otch & ";" & data_rog & ";" & statut & vbCr, Encoding.GetEncoding(1251))

                Next xe2
            Next sPath


            ' err becomes 1 after the first unidentified reply in any selected file.
            If err = 1 Then
                error_zag.DataGridView1.DataSource = datat
                error_zag.Show()
                MsgBox("Загрузка завершена." & vbNewLine & "Лог файл с ошибками выложен.")
            Else
                MsgBox("Загрузка завершена.")
            End If


            ' ANKETA_Form's adapter fills this form's DataSet.anketa, with id_postav as its extra
            ' argument, before this form closes and ANKETA_Form is shown.
            ANKETA_Form.AnketaTableAdapter1.Fill(Me.DataSet.anketa, id_postav)
            Me.Close()
            ANKETA_Form.Show()
        End If
    End Sub

    Private Sub Import_otvet_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
