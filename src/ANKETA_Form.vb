''' <summary>
''' Lets the user view, edit and export the rows of dataset.anketa that belong to id_postav, which
''' has to be set before the form loads. Edits pass from the grid through AnketaBindingSource into
''' the DataSet. TableAdapterManager1.UpdateAll writes them back on the save button, on closing and
''' before each XML export. Toolbar and menu actions run table adapter queries for id_postav and
''' then refill dataset.anketa, so the grid shows what was stored. The XML exports read a fresh
''' dataset.anketa_vig, split it into files of at most 10000 records in a chosen folder and then
''' advance number_export, while the CSV exports write grid rows into the application directory.
''' </summary>
Public Class ANKETA_Form

    Private Sub ANKETA_Form_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' This is reassigned on every activation, so the form is a child of Main_Parent whenever
        ' it gets focus.
        Me.MdiParent = Main_Parent
    End Sub

    ''' <summary>
    ''' Saves pending edits on close. On a save error the user is asked whether to close without saving.
    ''' </summary>
    Private Sub ANKETA_Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The steps run from the control outward: Validate, then the grid's EndEdit, then the
        ' binding source's EndEdit move the current cell into its DataRow. Only after that does
        ' UpdateAll send the added, changed and deleted rows to the database.
        Try
            Me.Validate()
            Me.AnketaDataGridView.EndEdit()
            Me.AnketaBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataSet)
        Catch ex As Exception
            ' Any exception from the commit steps or from UpdateAll lands here. Answering No sets
            ' e.Cancel, so the form stays open with its unsaved rows; Yes lets the close go ahead
            ' without writing them.
            If MessageBox.Show("Не удалось сохранить изменения: " & ex.Message & vbCrLf & "Закрыть без сохранения?", "Ошибка сохранения", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End Try

    End Sub

    Private Sub ANKETA_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Without id_postav there is nothing to fill by, so the user is told and the form closes
        ' itself before any Fill runs.
        If id_postav Is Nothing Then
            Dim result As MsgBoxResult
            result = MsgBox("Не выбран поставщик. Режим будет закрыт")
            Me.Close()
        Else
            ' Postav is loaded whole, while anketa gets only the rows for id_postav. Every later
            ' refill in this form repeats this same anketa Fill with the same parameter.
            Me.PostavTableAdapter1.Fill(Me.DataSet.Postav)
            Me.AnketaTableAdapter1.Fill(Me.DataSet.anketa, id_postav)
        End If
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs)
        If System.IO.File.Exists(My.Application.Info.DirectoryPath + "\Export.CSV") Then
            Dim otvet As Windows.Forms.DialogResult = MessageBox.Show("По пути " + My.Application.Info.DirectoryPath + "\Export.CSVобнаружен файл выгрзуки. Заменить данный файл новым?", "Заменить файл выгрузки?", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If otvet = DialogResult.Yes Then
                System.IO.File.Delete(My.Application.Info.DirectoryPath + "\Export.CSV")
                System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export.CSV", "СНИЛС;Фамилия;Имя;Отчество;Дата рождения;Пол;Город рождения;Район рождения;Область рождения;Страна рождения" & Chr(13), System.Text.Encoding.GetEncoding(1251))
                For Each row As Windows.Forms.DataGridViewRow In AnketaDataGridView.Rows
                    System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export.CSV", row.Cells(3).Value & ";" & row.Cells(4).Value & ";" & row.Cells(5).Value & ";" & row.Cells(6).Value & ";" & row.Cells(7).Value & ";" & row.Cells(8).Value & ";" & row.Cells(9).Value & ";" & row.Cells(10).Value & ";" & row.Cells(11).Value & ";" & row.Cells(12).Value & Chr(13), System.Text.Encoding.GetEncoding(1251))
                Next
                Dim result As MsgBoxResult

                result = MsgBox("Выгрузка " + My.Application.Info.DirectoryPath + "\Export.CSV завершена")
            End If
        Else
            System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export.CSV", "СНИЛС;Фамилия;Имя;Отчество;Дата рождения;Пол;Город рождения;Район рождения;Область рождения;Страна рождения" & Chr(13), System.Text.Encoding.GetEncoding(1251))
            For Each row As Windows.Forms.DataGridViewRow In AnketaDataGridView.Rows
                System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export.CSV", row.Cells(3).Value & ";" & row.Cells(4).Value & ";" & row.Cells(5).Value & ";" & row.Cells(6).Value & ";" & row.Cells(7).Value & ";" & row.Cells(8).Value & ";" & row.Cells(9).Value & ";" & row.Cells(10).Value & ";" & row.Cells(11).Value & ";" & row.Cells(12).Value & Chr(13), System.Text.Encoding.GetEncoding(1251))
            Next
            Dim result As MsgBoxResult
            result = MsgBox("Выгрузка " + My.Application.Info.DirectoryPath + "\Export.CSV завершена")
        End If
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs)
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub AnketaBindingNavigatorSaveItem_Click_2(sender As Object, e As EventArgs) Handles AnketaBindingNavigatorSaveItem.Click
        ' A failure is only reported: nothing in the DataSet is rejected here and the form stays
        ' open, so the user can correct the data and save again.
        Try
            Me.Validate()
            ' Mono's Validate() does nothing, so it does not end the grid's edit. EndEdit commits a box
            ' just ticked or unticked (or a cell just typed) before the save.
            Me.AnketaDataGridView.EndEdit()
            Me.AnketaBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataSet)
        Catch ex As Exception
            MessageBox.Show("Не удалось сохранить изменения: " & ex.Message, "Ошибка сохранения", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click_1(sender As Object, e As EventArgs)
    End Sub

    Private Sub ToolStripButton2_Click_1(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ' ShowDialog blocks until Add_anketa_form closes, so the refill right after it picks up
        ' whatever that form stored for id_postav.
        Add_anketa_form.ShowDialog()
        AnketaTableAdapter1.Fill(DataSet.anketa, id_postav)
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        ' With no current row there is no id to pass, so the handler returns before asking
        ' anything.
        If AnketaDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim otvet As Windows.Forms.DialogResult = MessageBox.Show("Вы действительно хотите удалить данную запись?", "Удаление застрахованного лица", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If otvet = DialogResult.Yes Then
            ' The key comes from the id column of the current row and goes to the adapter's
            ' Delete_n query. The grid is refilled afterwards because the row is not removed
            ' through the DataSet.
            AnketaTableAdapter1.Delete_n(AnketaDataGridView.Item("id", AnketaDataGridView.CurrentRow.Index).Value)
            AnketaTableAdapter1.Fill(DataSet.anketa, id_postav)
        End If
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        ' Passing True selects all text of the current cell when it enters edit mode, so typing
        ' replaces the old value.
        AnketaDataGridView.BeginEdit(True)
    End Sub

    Private Sub ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem.Click
        'Перед экспортом проверяем и сохраняем данные
        Try
            ' The save is tried first so that edits made in the grid reach the database before
            ' anketa_vig is read back from it. If the save throws, the export still goes on with
            ' what was already stored.
            Me.Validate()
            Me.AnketaDataGridView.EndEdit()
            Me.AnketaBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataSet)
        Catch ex As Exception
        End Try
        ' This is the upper bound of records per output file. Both the split and the value written
        ' to КоличествоЗаписейВфайле depend on it.
        Dim chislo_v_file As Integer = 10000 ' число записей в файле

        ' chnum is raised before each file is named, so the first file gets suffix 001, the second
        ' 002, and so on.
        Dim chnum As Integer = 0 ' номер файла
        Dim I As Integer = 0 ' счетчик записей 
        Dim result As MsgBoxResult

        Dim tempname As String ' имя файла
        Dim tempnum As String ' суффикс файла

        Dim xmlWr2 As System.Xml.XmlTextWriter

        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The exported records come from this fresh Fill of anketa_vig for id_postav, and Kol
            ' is the binding source count after it. The values themselves are read by row index
            ' from Anketa_vigDataGridView, so that grid has to list the same Kol rows in the same
            ' order.
            Anketa_vigTableAdapter1.Fill(DataSet.anketa_vig, id_postav)
            Dim Kol As Integer = Anketa_vigBindingSource.Count
            Dim chnum_stop2 As Integer
            ' Kol \ chislo_v_file is the number of full files. Example: Kol = 23000 gives
            ' chnum_stop = 2 and chnum_stop2 = 3000.
            Dim chnum_stop As Integer = Kol \ chislo_v_file
            chnum_stop2 = Kol - chnum_stop * chislo_v_file

            ' When Kol is 0, no file is created, and both number_export and the stored counter
            ' stay unchanged.
            If Kol > 0 Then
                Do While I + 1 <= Kol
                    Dim chnum_count As Integer = 0

                    chnum = chnum + 1
                    ' Format pads the number to three digits, so 7 becomes 007.
                    tempnum = Format(chnum, "000")

                    ' The name joins a fixed prefix with kod_region, global_kod_postav_anketa,
                    ' number_export and the three-digit suffix. The same string is written into
                    ' ИмяФайла, so the file name and its content agree.
                    tempname = "VALIDATION-REQ-" + kod_region + "-" + global_kod_postav_anketa + "-" + number_export + "-" + tempnum + ".xml"
                    ' The file is created in the chosen folder with code page 1251, and a file of
                    ' the same name there is overwritten.
                    xmlWr2 = New System.Xml.XmlTextWriter(FolderBrowserDialog1.SelectedPath + "\" + tempname, System.Text.Encoding.GetEncoding(1251))
                    xmlWr2.WriteStartDocument()
                    ' The XML comment carries only the major and minor parts of the application
                    ' version.
                    xmlWr2.WriteComment("EGISSO_assistant " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor)
                    xmlWr2.WriteStartElement("ФайлПФР")
                    ' The writer has no indentation set, so literal CR LF strings are written
                    ' between elements to put each one on its own line.
                    xmlWr2.WriteString(Chr(13) + Chr(10))
                    xmlWr2.WriteElementString("ИмяФайла", tempname)
                    xmlWr2.WriteString(Chr(13) + Chr(10))
                    ' Now.Date is passed where a string is expected, so it is converted in the
                    ' current culture's date format. Because its time is midnight, VB's conversion
                    ' gives the date without a time part.
                    xmlWr2.WriteElementString("ДатаФормирования", Now.Date)
                    xmlWr2.WriteString(Chr(13) + Chr(10))
                    xmlWr2.WriteElementString("ВерсияФормата", "1.0")
                    xmlWr2.WriteString(Chr(13) + Chr(10))
                    xmlWr2.WriteElementString("ТипФайла", "ВАЛИДАЦИЯ_ЗАПРОС")
                    xmlWr2.WriteString(Chr(13) + Chr(10))
                    ' The count is Kol when everything fits into one file. Otherwise full files
                    ' get 10000 and the file past chnum_stop gets the remainder. Example: Kol =
                    ' 23000 puts 10000 in files 1 and 2, and file 3 (chnum = 3 > 2) gets 3000.
                    xmlWr2.WriteElementString("КоличествоЗаписейВфайле", IIf(Kol <= chislo_v_file, Kol, IIf(chnum > chnum_stop, chnum_stop2, chislo_v_file)))
                    xmlWr2.WriteString(Chr(13) + Chr(10))
                    ' The inner loop stops at the end of the data or at 10000 records, whichever
                    ' comes first. chnum_count restarts at zero for each file.
                    Do While (I <= Kol - 1) And (chnum_count < chislo_v_file)
                        xmlWr2.WriteStartElement("Валидация_запрос")
                        xmlWr2.WriteString(Chr(13) + Chr(10))
                        ' Grid columns are read by position: 0 goes to ИдентификаторЗапроса, 1 to
                        ' СНИЛС, 2 to 4 to the name parts, 5 to ДатаРождения and 6 to Пол.
                        ' Reordering the grid's columns changes what lands in each element.
                        xmlWr2.WriteElementString("ИдентификаторЗапроса", Anketa_vigDataGridView.Item(0, I).Value)
                        xmlWr2.WriteString(Chr(13) + Chr(10))
                        xmlWr2.WriteElementString("СНИЛС", Anketa_vigDataGridView.Item(1, I).Value)
                        xmlWr2.WriteString(Chr(13) + Chr(10))
                        xmlWr2.WriteElementString("Фамилия", Anketa_vigDataGridView.Item(2, I).Value)
                        xmlWr2.WriteString(Chr(13) + Chr(10))
                        xmlWr2.WriteElementString("Имя", Anketa_vigDataGridView.Item(3, I).Value)
                        xmlWr2.WriteString(Chr(13) + Chr(10))
                        ' Only Отчество is checked for DBNull and replaced by an empty string; the
                        ' other columns are written as they come.
                        xmlWr2.WriteElementString("Отчество", IIf(IsDBNull(Anketa_vigDataGridView.Item(4, I).Value), "", Anketa_vigDataGridView.Item(4, I).Value))
                        xmlWr2.WriteString(Chr(13) + Chr(10))
                        xmlWr2.WriteElementString("ДатаРождения", Anketa_vigDataGridView.Item(5, I).Value)
                        xmlWr2.WriteString(Chr(13) + Chr(10))
                        xmlWr2.WriteElementString("Пол", Anketa_vigDataGridView.Item(6, I).Value)
                        xmlWr2.WriteString(Chr(13) + Chr(10))

                        xmlWr2.WriteEndElement()
                        xmlWr2.WriteString(Chr(13) + Chr(10))
                        chnum_count = chnum_count + 1
                        I = I + 1
                    Loop
                    ' This closes the ФайлПФР root, and Close then flushes and releases the file
                    ' before the next part is opened.
                    xmlWr2.WriteEndElement()
                    xmlWr2.WriteEndDocument()
                    xmlWr2.Close()
                Loop

                result = MessageBox.Show("Запрос успешно сформирован", "Готово", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' Both counters advance only after every file has been written. UpdateNumberExport
                ' runs for id_postav, and the in-memory number_export goes up by one at two digits
                ' (for example "07" becomes "08"), so the next run gets new file names.
                PostavTableAdapter1.UpdateNumberExport(id_postav)
                number_export = Format(Val(number_export) + 1, "00")
            Else
                result = MsgBox("Нет данных для выгрузки")
            End If

        End If
    End Sub

    Private Sub ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem.Click
        'Перед экспортом проверяем и сохраняем данные
        Try
            ' This is the same save-before-export step as in the validation export, and a failed
            ' save does not stop the export.
            Me.Validate()
            Me.AnketaDataGridView.EndEdit()
            Me.AnketaBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataSet)
        Catch ex As Exception
        End Try
        ' The split matches the validation export: at most 10000 records per file, files numbered
        ' from 001, and the same rule for КоличествоЗаписейВфайле.
        Dim chislo_v_file As Integer = 10000
        Dim chnum As Integer = 0
        Dim result As MsgBoxResult
        Dim tempnum As String ' суффикс файла
        Dim tempname As String ' имя файла

        ' Here everything from the folder choice on sits inside this Try. A failure while reading
        ' rows or writing a file ends the run with the full exception text and skips the counter
        ' update below.
        Try


            If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Anketa_vigTableAdapter1.Fill(DataSet.anketa_vig, id_postav)
                Dim Kol As Integer = Anketa_vigBindingSource.Count

                Dim chnum_stop As Integer = Kol \ chislo_v_file
                Dim chnum_stop2 As Integer = Kol - chnum_stop * chislo_v_file


                Dim xmlWr2 As System.Xml.XmlTextWriter
                Dim I As Integer = 0

                If Kol > 0 Then
                    Do While I + 1 <= Kol
                        Dim chnum_count As Integer = 0
                        chnum = chnum + 1
                        tempnum = Format(chnum, "000")
                        ' The name follows the validation file scheme but with the
                        ' IDENTIFICATION-REQ prefix, so both kinds of file can share one folder
                        ' for the same number_export.
                        tempname = "IDENTIFICATION-REQ-" + kod_region + "-" + global_kod_postav_anketa + "-" + number_export + "-" + tempnum + ".xml"
                        xmlWr2 = New System.Xml.XmlTextWriter(FolderBrowserDialog1.SelectedPath + "\" + tempname, System.Text.Encoding.GetEncoding(1251))
                        xmlWr2.WriteStartDocument()
                        xmlWr2.WriteComment("EGISSO_assistant " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor)
                        ' No CR LF strings are written in this export, so the file's elements
                        ' follow each other on one line.
                        xmlWr2.WriteStartElement("ФайлПФР")
                        xmlWr2.WriteElementString("ИмяФайла", tempname)
                        xmlWr2.WriteElementString("ДатаФормирования", Now.Date)
                        xmlWr2.WriteElementString("ВерсияФормата", "1.0")
                        xmlWr2.WriteElementString("ТипФайла", "ИДЕНТИФИКАЦИЯ_ЗАПРОС")
                        xmlWr2.WriteElementString("КоличествоЗаписейВфайле", IIf(Kol <= chislo_v_file, Kol, IIf(chnum > chnum_stop, chnum_stop2, chislo_v_file)))
                        Do While (I <= Kol - 1) And (chnum_count < chislo_v_file)

                            xmlWr2.WriteStartElement("Идентификация_запрос")
                            ' Column 1 is not read here. Text values go through UCase, while the
                            ' request id and the birth date are written as they are.
                            xmlWr2.WriteElementString("ИдентификаторЗапроса", Anketa_vigDataGridView.Item(0, I).Value)
                            xmlWr2.WriteElementString("Фамилия", UCase(Anketa_vigDataGridView.Item(2, I).Value))
                            xmlWr2.WriteElementString("Имя", UCase(Anketa_vigDataGridView.Item(3, I).Value))
                            ' IIf runs first, so a DBNull becomes an empty string before UCase
                            ' sees it. The four birthplace parts below are handled the same way.
                            xmlWr2.WriteElementString("Отчество", UCase(IIf(IsDBNull(Anketa_vigDataGridView.Item(4, I).Value), "", Anketa_vigDataGridView.Item(4, I).Value)))
                            xmlWr2.WriteElementString("ДатаРождения", Anketa_vigDataGridView.Item(5, I).Value)
                            xmlWr2.WriteElementString("Пол", UCase(Anketa_vigDataGridView.Item(6, I).Value))
                            ' The birthplace parts are nested inside МестоРождения. The first
                            ' WriteEndElement below closes it, and the second closes
                            ' Идентификация_запрос.
                            xmlWr2.WriteStartElement("МестоРождения")
                            xmlWr2.WriteElementString("ГородРождения", UCase(IIf(IsDBNull(Anketa_vigDataGridView.Item(7, I).Value), "", Anketa_vigDataGridView.Item(7, I).Value)))
                            xmlWr2.WriteElementString("РайонРождения", UCase(IIf(IsDBNull(Anketa_vigDataGridView.Item(8, I).Value), "", Anketa_vigDataGridView.Item(8, I).Value)))
                            xmlWr2.WriteElementString("ОбластьРождения", UCase(IIf(IsDBNull(Anketa_vigDataGridView.Item(9, I).Value), "", Anketa_vigDataGridView.Item(9, I).Value)))
                            xmlWr2.WriteElementString("СтранаРождения", UCase(IIf(IsDBNull(Anketa_vigDataGridView.Item(10, I).Value), "", Anketa_vigDataGridView.Item(10, I).Value)))
                            xmlWr2.WriteEndElement()
                            xmlWr2.WriteEndElement()
                            I = I + 1
                            chnum_count = chnum_count + 1
                        Loop
                        xmlWr2.WriteEndElement()
                        xmlWr2.WriteEndDocument()
                        xmlWr2.Close()
                    Loop

                    result = MessageBox.Show("Запрос успешно сформирован", "Готово", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    ' As in the validation export, the stored counter and number_export advance
                    ' only once all files are written.
                    PostavTableAdapter1.UpdateNumberExport(id_postav)
                    number_export = Format(Val(number_export) + 1, "00")
                Else
                    Dim result2 As MsgBoxResult

                    result2 = MsgBox("Нет данных для выгрузки")
                End If
            End If

        Catch ex As Exception
            MessageBox.Show("Ощибка при формирования файла запроса:" + ex.ToString, "Ошибка формирования файлов", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub ИмпортОтветовПоВАЛИДАЦИИToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ИмпортОтветовПоВАЛИДАЦИИToolStripMenuItem.Click
        ' Close runs first, so the form's closing save happens before the import dialog opens.
        Me.Close()
        Import_otvet_ans_Form.ShowDialog()
    End Sub

    Private Sub ИмпортОтветовПоИДЕНТИФИКАЦИИToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ИмпортОтветовПоИДЕНТИФИКАЦИИToolStripMenuItem.Click
        ' The identification answers follow the same order: close and save this form, then open
        ' the import dialog modally.
        Me.Close()
        Import_otvet_ans_ident_Form.ShowDialog()
    End Sub

    Private Sub ЭкспортСпискаВCSVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ЭкспортСпискаВCSVToolStripMenuItem.Click
        ' The file name carries today's date with its dots removed, giving one file per day. If
        ' that file exists, the user chooses between replacing it and stopping.
        If System.IO.File.Exists(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + ".CSV") Then
            Dim otvet As Windows.Forms.DialogResult = MessageBox.Show("По пути " + My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + ".CSVобнаружен файл выгрзуки. Заменить данный файл новым?", "Заменить файл выгрузки?", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If otvet = DialogResult.Yes Then
                ' The old file is deleted first because rows are written with AppendAllText, which
                ' would otherwise add to the end of it.
                System.IO.File.Delete(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + ".CSV")
                System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + ".CSV", "СНИЛС;Фамилия;Имя;Отчество;Дата рождения;Пол;Город рождения;Район рождения;Область рождения;Страна рождения;Ведомство" & Chr(13), System.Text.Encoding.GetEncoding(1251))
                For Each row As Windows.Forms.DataGridViewRow In AnketaDataGridView.Rows
                    ' Each grid row becomes one line: cells 4 to 14 joined by semicolons in the
                    ' header's order, ended with a CR only, in code page 1251. Each AppendAllText
                    ' call opens and closes the file again.
                    System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + ".CSV", row.Cells(4).Value & ";" & row.Cells(5).Value & ";" & row.Cells(6).Value & ";" & row.Cells(7).Value & ";" & row.Cells(8).Value & ";" & row.Cells(9).Value & ";" & row.Cells(10).Value & ";" & row.Cells(11).Value & ";" & row.Cells(12).Value & ";" & row.Cells(13).Value & ";" & row.Cells(14).Value & Chr(13), System.Text.Encoding.GetEncoding(1251))
                Next
                Dim result As MsgBoxResult

                result = MsgBox("Выгрузка " + My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + ".CSV завершена")
            End If
        Else
            ' With no existing file, the same header and rows are written directly without asking.
            System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + ".CSV", "СНИЛС;Фамилия;Имя;Отчество;Дата рождения;Пол;Город рождения;Район рождения;Область рождения;Страна рождения;Ведомство" & Chr(13), System.Text.Encoding.GetEncoding(1251))
            For Each row As Windows.Forms.DataGridViewRow In AnketaDataGridView.Rows
                System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + ".CSV", row.Cells(4).Value & ";" & row.Cells(5).Value & ";" & row.Cells(6).Value & ";" & row.Cells(7).Value & ";" & row.Cells(8).Value & ";" & row.Cells(9).Value & ";" & row.Cells(10).Value & ";" & row.Cells(11).Value & ";" & row.Cells(12).Value & ";" & row.Cells(13).Value & ";" & row.Cells(14).Value & Chr(13), System.Text.Encoding.GetEncoding(1251))
            Next
            Dim result As MsgBoxResult
            result = MsgBox("Выгрузка " + My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + ".CSV завершена")
        End If
    End Sub

    Private Sub ЭкспортНеПрошедшихСверкуToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ЭкспортНеПрошедшихСверкуToolStripMenuItem.Click
        ' This uses the same daily file scheme as the list export, with _iden added to the name.
        If System.IO.File.Exists(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + "_iden.CSV") Then
            Dim otvet As Windows.Forms.DialogResult = MessageBox.Show("По пути " + My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + "_iden.CSVобнаружен файл выгрзуки. Заменить данный файл новым?", "Заменить файл выгрузки?", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If otvet = DialogResult.Yes Then
                System.IO.File.Delete(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + "_iden.CSV")
                System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + "_iden.CSV", "СНИЛС;Фамилия;Имя;Отчество;Дата рождения;Пол;Город рождения;Район рождения;Область рождения;Страна рождения;Ведомство" & Chr(13), System.Text.Encoding.GetEncoding(1251))
                For Each row As Windows.Forms.DataGridViewRow In AnketaDataGridView.Rows
                    ' A row is written only when cell 2 is False and cell 3 is DBNull or False.
                    ' OrElse keeps a DBNull in cell 3 from reaching the = comparison. Example:
                    ' cell 2 False with cell 3 DBNull is written, while cell 2 True is skipped
                    ' whatever cell 3 holds.
                    If row.Cells(2).Value = False And (IsDBNull(row.Cells(3).Value) OrElse row.Cells(3).Value = False) Then
                        System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + "_iden.CSV", row.Cells(4).Value & ";" & row.Cells(5).Value & ";" & row.Cells(6).Value & ";" & row.Cells(7).Value & ";" & row.Cells(8).Value & ";" & row.Cells(9).Value & ";" & row.Cells(10).Value & ";" & row.Cells(11).Value & ";" & row.Cells(12).Value & ";" & row.Cells(13).Value & ";" & row.Cells(14).Value & Chr(13), System.Text.Encoding.GetEncoding(1251))
                    End If
                Next
                Dim result As MsgBoxResult

                result = MsgBox("Выгрузка " + My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + "_iden.CSV завершена")
            End If

        Else
            System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + "_iden.CSV", "СНИЛС;Фамилия;Имя;Отчество;Дата рождения;Пол;Город рождения;Район рождения;Область рождения;Страна рождения;Ведомство" & Chr(13), System.Text.Encoding.GetEncoding(1251))
            For Each row As Windows.Forms.DataGridViewRow In AnketaDataGridView.Rows
                ' The same row filter applies here as in the replace branch.
                If row.Cells(2).Value = False And (IsDBNull(row.Cells(3).Value) OrElse row.Cells(3).Value = False) Then
                    System.IO.File.AppendAllText(My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + "_iden.CSV", row.Cells(4).Value & ";" & row.Cells(5).Value & ";" & row.Cells(6).Value & ";" & row.Cells(7).Value & ";" & row.Cells(8).Value & ";" & row.Cells(9).Value & ";" & row.Cells(10).Value & ";" & row.Cells(11).Value & ";" & row.Cells(12).Value & ";" & row.Cells(13).Value & ";" & row.Cells(14).Value & Chr(13), System.Text.Encoding.GetEncoding(1251))
                End If
            Next
            Dim result As MsgBoxResult
            result = MsgBox("Выгрузка " + My.Application.Info.DirectoryPath + "\Export_" + Replace(Now.Date, ".", "") + "_iden.CSV завершена")
        End If
    End Sub

    Private Sub СформироватьПротоколПроверкиToolStripMenuItem_Click(sender As Object, e As EventArgs)
        KontrolForm.Show()
    End Sub

    Private Sub ОтметитьВсехToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ОтметитьВсехToolStripMenuItem.Click
        ' The item's check state records which value was applied last. When checked, UpdateVibVseh
        ' gets 0 for id_postav and the check is cleared; otherwise it gets 1 and the check is set.
        ' The refill then shows the result.
        If ОтметитьВсехToolStripMenuItem.Checked = True Then
            AnketaTableAdapter1.UpdateVibVseh(0, id_postav)
            ОтметитьВсехToolStripMenuItem.Checked = False
        Else
            AnketaTableAdapter1.UpdateVibVseh(1, id_postav)
            ОтметитьВсехToolStripMenuItem.Checked = True
        End If
        AnketaTableAdapter1.Fill(DataSet.anketa, id_postav)
    End Sub

    Private Sub ОтметитьТребующихВалидациюToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ОтметитьТребующихВалидациюToolStripMenuItem.Click
        ' This is the same toggle, built on UpdateVib_Verif with 0 or 1 for id_postav, followed by
        ' a refill.
        If ОтметитьТребующихВалидациюToolStripMenuItem.Checked = True Then
            AnketaTableAdapter1.UpdateVib_Verif(0, id_postav)
            ОтметитьТребующихВалидациюToolStripMenuItem.Checked = False
        Else
            AnketaTableAdapter1.UpdateVib_Verif(1, id_postav)
            ОтметитьТребующихВалидациюToolStripMenuItem.Checked = True
        End If
        AnketaTableAdapter1.Fill(DataSet.anketa, id_postav)
    End Sub

    Private Sub ОтметитьТребующихИдентификациюToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ОтметитьТребующихИдентификациюToolStripMenuItem.Click
        ' This is the same toggle with UpdateVib_Ident. The three toggle items keep separate check
        ' states and do not clear one another.
        If ОтметитьТребующихИдентификациюToolStripMenuItem.Checked = True Then
            AnketaTableAdapter1.UpdateVib_Ident(0, id_postav)
            ОтметитьТребующихИдентификациюToolStripMenuItem.Checked = False
        Else
            AnketaTableAdapter1.UpdateVib_Ident(1, id_postav)
            ОтметитьТребующихИдентификациюToolStripMenuItem.Checked = True
        End If
        AnketaTableAdapter1.Fill(DataSet.anketa, id_postav)
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' The typed text is uppercased and its single quotes are doubled so it can sit inside the
        ' quoted filter literal, then it passes through EscapeLike. Wrapped in *, it matches
        ' anywhere in the full name (fa, im and ot joined by spaces) or in snils. Example: for the
        ' text ив, EscapeLike receives ИВ. The filter is rebuilt on every keystroke.
        AnketaBindingSource.Filter = "(fa  + ' ' +  im + ' ' + ot ) like '*" + EscapeLike(Replace(UCase(TextBox1.Text), "'", "''")) + "*' or snils like '*" + EscapeLike(Replace(UCase(TextBox1.Text), "'", "''")) + "*'"
    End Sub

    Private Sub УДАЛИТЬВСЕХToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub УдалитьВсехToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles УдалитьВсехToolStripMenuItem1.Click


        ' DeleteAll runs for id_postav only after a Yes, and the refill then shows what is left.
        Dim otvet As Windows.Forms.DialogResult = MessageBox.Show("Вы действительно хотите очистить список застрахованных лиц?", "Ощистка списка", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If otvet = DialogResult.Yes Then
            AnketaTableAdapter1.DeleteAll(id_postav)
            AnketaTableAdapter1.Fill(DataSet.anketa, id_postav)
        End If

    End Sub

    Private Sub РучнаяКорректировкаToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles РучнаяКорректировкаToolStripMenuItem.Click
        ' The check mark mirrors whether the two named columns are editable: unchecked means
        ' read-only, and each click flips both columns and the check together.
        If РучнаяКорректировкаToolStripMenuItem.Checked = False Then
            AnketaDataGridView.Columns("DataGridViewTextBoxColumn23").ReadOnly = False
            AnketaDataGridView.Columns("DataGridViewTextBoxColumn22").ReadOnly = False
            РучнаяКорректировкаToolStripMenuItem.Checked = True
        Else
            AnketaDataGridView.Columns("DataGridViewTextBoxColumn23").ReadOnly = True
            AnketaDataGridView.Columns("DataGridViewTextBoxColumn22").ReadOnly = True
            РучнаяКорректировкаToolStripMenuItem.Checked = False
        End If
    End Sub

    Private Sub AnketaDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles AnketaDataGridView.CellContentClick
        ' Header clicks arrive with row index -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Only a click in column 1 opens Doc_Form. The row's id is put into
        ' FaktModule.global_id_anketa before the modal dialog opens.
        If AnketaDataGridView.CurrentCell.ColumnIndex = 1 Then
            FaktModule.global_id_anketa = AnketaDataGridView.Item("id", AnketaDataGridView.CurrentRow.Index).Value
            Doc_Form.ShowDialog()
        End If
    End Sub

    Private Sub ИмпортАнкетныхДанныхToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ИмпортАнкетныхДанныхToolStripMenuItem.Click
        ' Form1 opens modelessly, and the grid is not refilled here, unlike after Add_anketa_form.
        Form1.Show()
    End Sub

    Private Sub ИмпортДанныхПоДокументамToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ИмпортДанныхПоДокументамToolStripMenuItem.Click
        ' This form also opens modelessly, with no refill of dataset.anketa afterwards.
        faktNazn_import_Form.Show()
    End Sub
End Class
