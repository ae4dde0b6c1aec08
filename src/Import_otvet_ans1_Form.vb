Imports System.Data.OleDb
Imports System.Xml
Imports System.Xml.Linq

Public Class Import_otvet_ans1_Form
    ''' <summary>
    ''' Runs one SQL statement by overwriting the table adapter's insert command text and calling
    ''' Insert, so both the DELETE and the multi-row INSERT built by Button1_Click go through here.
    ''' A failing statement shows its message and increments err, which Button1_Click checks after
    ''' all files to choose the closing message; the failure does not stop the import.
    ''' </summary>
    Public Sub insert_zapros(zapros As String)
        AnketaTableAdapter.Adapter.InsertCommand.CommandText = zapros

        Try
            AnketaTableAdapter.Insert()
        Catch ex As Exception
            err = err + 1
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal, for example O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function sql_str(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim str_zapr_help_del As String
        Dim str_zapr_help As String
        Dim open_file As String
        Dim nrow_max As Integer ' максимум строк
        Dim nrow As Integer 'счетчик строки
        Dim fam As String
        Dim im As String
        Dim ot As String
        Dim dr As String
        Dim pol As String
        Dim snils As String
        Dim rezult As String
        ' Nothing is imported unless the user confirms the dialog; several files may be chosen and
        ' each is processed in turn with its own counters.
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            nrow_max = 0
            str_zapr_help = ""
            str_zapr_help_del = ""

            Dim xml_settings As New XmlReaderSettings()
            ' DTDs are parsed, but with no resolver set, external DTD files and entities are not
            ' fetched.
            xml_settings.DtdProcessing = DtdProcessing.Parse
            xml_settings.XmlResolver = Nothing

            For Each open_file In OpenFileDialog1.FileNames
                Dim xdoc As XDocument
                xdoc = Nothing

                Using reader As XmlReader = XmlReader.Create(open_file, xml_settings)
                    xdoc = XDocument.Load(reader)
                End Using
                Dim xelem As XElement
                nrow_max = 0
                nrow = 0

                ' First pass counts only records whose status is confirmed, because only those are
                ' written; the count tells the second pass when the last partial batch ends.
                For Each xelem In xdoc.Elements("ФайлПФР").Elements("Валидация_ответ")
                    If xelem.Element("РезультатВалидации").Element("Статус").Value = "СНИЛС ПОДТВЕРЖДЕН" Then
                        nrow_max = nrow_max + 1
                    End If
                Next

                ProgressBar1.Maximum = nrow_max
                For Each xelem In xdoc.Elements("ФайлПФР").Elements("Валидация_ответ")
                    ProgressBar1.Value = nrow
                    Application.DoEvents()

                    fam = sql_str(xelem.Element("Фамилия").Value)
                    im = sql_str(xelem.Element("Имя").Value)
                    ' The patronymic may be missing: converting an absent element to String gives
                    ' Nothing, which becomes an empty string, while the other fields need their
                    ' elements to exist.
                    ot = sql_str(If(CStr(xelem.Element("Отчество")), ""))
                    dr = sql_str(xelem.Element("ДатаРождения").Value)
                    pol = sql_str(xelem.Element("Пол").Value)
                    rezult = xelem.Element("РезультатВалидации").Element("Статус").Value
                    snils = ""
                    ' Records with any other status are skipped and do not advance nrow.
                    If rezult = "СНИЛС ПОДТВЕРЖДЕН" Then
                        snils = sql_str(xelem.Element("СНИЛС").Value)
                        nrow = nrow + 1
                        ' Confirmed records are grouped into batches of up to 100. Each batch
                        ' first deletes rows with the same SNILS values, then inserts all its rows
                        ' with one multi-row VALUES statement, so importing a record again
                        ' replaces its row instead of adding a second one.
                        Select Case nrow
                            Case 1
                                str_zapr_help = "insert into anketa(SNILS, fa, im, ot, dr, pol, id_postav) values('" + snils + "', '" + fam + "', '" + im + "', '" + ot + "', '" + dr + "', '" + pol + "', " + id_postav + ") "
                                str_zapr_help_del = "delete from anketa where snils in ('" + snils + "'"
                                ' Covers a file whose only confirmed record is this one, or a
                                ' final batch of exactly one record.
                                If nrow = nrow_max Then
                                    insert_zapros(str_zapr_help_del + ")")
                                    insert_zapros(str_zapr_help)
                                    nrow = 0
                                    ProgressBar1.Value = nrow_max
                                    Application.DoEvents()
                                End If
                            Case 100
                                str_zapr_help = str_zapr_help + ", ('" + snils + "', '" + fam + "', '" + im + "', '" + ot + "', '" + dr + "', '" + pol + "', " + id_postav + ") "
                                str_zapr_help_del = str_zapr_help_del + ", '" + snils + "'"
                                insert_zapros(str_zapr_help_del + ")")
                                insert_zapros(str_zapr_help)
                                nrow = 0
                                ' nrow_max now counts the confirmed records still to come, so the
                                ' end test in the other cases finds the last partial batch; with
                                ' 250 confirmed records, batches flush at 100, at 100 again, and
                                ' then when nrow reaches 50.
                                nrow_max = nrow_max - 100
                                Application.DoEvents()
                            Case Else
                                str_zapr_help = str_zapr_help + ", ('" + snils + "', '" + fam + "', '" + im + "', '" + ot + "', '" + dr + "', '" + pol + "', " + id_postav + ") "
                                str_zapr_help_del = str_zapr_help_del + ", '" + snils + "'"
                                ' Flushes a final batch of 2 to 99 records.
                                If nrow_max = nrow Then
                                    insert_zapros(str_zapr_help_del + ")")
                                    insert_zapros(str_zapr_help)
                                    nrow = 0
                                    ProgressBar1.Value = nrow_max
                                    Application.DoEvents()
                                End If
                        End Select

                    End If
                Next
            Next
            ' err is not reset in this method, so any failure counted before this import also
            ' leads to the error branch.
            If err > 0 Then
                error_zag.Show()
                MsgBox("Загрузка завершена с ошибками.")
            Else
                MsgBox("Загрузка завершена успешно.")
            End If
            Me.Close()
        End If
    End Sub
End Class
