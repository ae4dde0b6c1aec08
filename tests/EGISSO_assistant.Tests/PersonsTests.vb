''' <summary>
''' Drives the person forms end to end on a fresh database with one supplier. It covers request
''' exports with their numbering and splitting, CSV import of persons, reading validation and
''' identification answers, editing documents and the selection flag. Modal windows are answered by
''' timers ticking every 100 ms on the UI thread while the action runs. Results are read back from
''' the database, the written files or the open forms. Module variables such as id_postav and
''' number_export are state the forms read and change, so Supplier sets them at the start of each
''' test.
''' </summary>
Public Class PersonsTests

    ' Runs action while a timer answers every modal window it opens with OK: Mono's file picker by its Open
    ' button (taking the file name set beforehand), the folder picker and message boxes by their result.
    Private Shared Sub AnsweringDialogs(action As Action)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' Only modal forms are answered, and the list is copied
                                       ' because answering closes forms.
                                       For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToArray()
                                           ' Buttons searches nested controls too, so the Open
                                           ' button is found wherever the dialog places it.
                                           ' Without one, the form gets OK.
                                           Dim open = Buttons(f).FirstOrDefault(Function(b) b.Text = "Open")
                                           If open IsNot Nothing Then open.PerformClick() Else f.DialogResult = DialogResult.OK
                                       Next
                                   End Sub
            timer.Start()
            ' The timer lives only while the action runs. The Using ends it as soon as the action
            ' returns, so it cannot answer dialogs opened later.
            action()
        End Using
    End Sub

    Private Shared Function Buttons(c As Control) As IEnumerable(Of Button)
        ' The direct Button children, followed by the buttons found recursively inside each child
        ' control.
        Return c.Controls.OfType(Of Button)().Concat(c.Controls.Cast(Of Control)().SelectMany(Function(x) Buttons(x)))
    End Function

    ' A fresh database with the chosen supplier 045 / 1234.567890, export number 07, and its persons.
    Private Shared Function Supplier(ParamArray persons As String()) As DataSetTableAdapters.anketaTableAdapter
        TestDb.Fresh()
        Dim postav As New DataSetTableAdapters.PostavTableAdapter()
        ' The stored export number 7 matches number_export "07". Each export below takes the
        ' current number, and the number then moves on by one.
        postav.Insert("045", "1234.567890", 7, "Поставщик")
        ' Region 045, supplier part 1234 and number 07 appear in the request file names, as in
        ' VALIDATION-REQ-045-1234-07-001.
        id_postav = "1" : kod_region = "045" : global_kod_postav_anketa = "1234" : number_export = "07"
        Dim anketa As New DataSetTableAdapters.anketaTableAdapter()
        For Each p In persons
            ' Each person string is split on ';' into SNILS, surname, name, patronymic, birth
            ' date, sex and one more field. The remaining columns are fixed.
            Dim f = p.Split(";"c)
            anketa.InsertQuery(f(0), f(1), f(2), f(3), CDate(f(4)), f(5), f(6), "", "", "РОССИЯ", 0, 0, 1, 1, "УСЗН")
        Next
        Return anketa
    End Function

    Private Shared Function Folder() As String
        ' A new folder under the temp path, so the file listings see only this test's output.
        Return Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
    End Function

    <Fact>
    Public Sub RequestFilesPassReqXsdAndEachExportTakesTheNextNumber()
        Supplier("112-233-445 95;ИВАНОВ;ИВАН;ИВАНОВИЧ;05.03.1980;М;КУРГАН", "222-333-444 05;ПЕТРОВА;МАРИЯ;;12.07.1975;Ж;")
        Dim dir = Folder()
        Dim form As New ANKETA_Form()
        form.Show()
        ' The folder is preset on the dialog, which the timer then confirms with OK.
        form.FolderBrowserDialog1.SelectedPath = dir
        ' One validation export, then two identification exports, each taking the next export
        ' number.
        AnsweringDialogs(Sub() form.ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem.PerformClick())
        AnsweringDialogs(Sub() form.ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem.PerformClick())
        AnsweringDialogs(Sub() form.ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem.PerformClick())
        form.Close()

        ' An ordinal sort puts IDENTIFICATION before VALIDATION. 07, 08 and 09 are the three
        ' exports in order, and 001 is the first file of each.
        Assert.Equal({"IDENTIFICATION-REQ-045-1234-08-001.xml", "IDENTIFICATION-REQ-045-1234-09-001.xml", "VALIDATION-REQ-045-1234-07-001.xml"},
                     Directory.GetFiles(dir).Select(Function(x) IO.Path.GetFileName(x)).OrderBy(Function(x) x, StringComparer.Ordinal).ToArray())
        ' Three exports starting at 07 leave 10 as the next number, both in memory and in the
        ' Postav row.
        Assert.Equal("10", number_export)
        Assert.Equal(10L, CLng(TestDb.Scalar("SELECT number_export FROM Postav")))

        ' req.xsd is copied into the folder of Check_Form's assembly, overwriting any earlier
        ' copy.
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "req.xsd"), IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Check_Form).Assembly.Location), "req.xsd"), True)
        Dim check As New Check_Form()
        For Each f In Directory.GetFiles(dir)
            If IO.Path.GetFileName(f).StartsWith("VALIDATION") Then check.valid(f) Else check.ident(f)
            ' A missing protocol file means the check found no error. The file name is the
            ' assertion's message.
            Assert.False(IO.File.Exists(f & "_.protokol"), IO.Path.GetFileName(f))
        Next
    End Sub

    ' 16000 persons, none with a patronymic: each request goes into a file of 10000 and one of 6000, whose header says so.
    <Fact>
    Public Sub LargeRequestsSplitIntoFilesThatCountTheirOwnRecords()
        Supplier()
        ' A recursive CTE inserts 16000 identical selected rows (vibor 1) for supplier 1 in one
        ' statement, with NULL patronymics.
        TestDb.Scalar("WITH RECURSIVE c(x) AS (SELECT 1 UNION ALL SELECT x + 1 FROM c WHERE x < 16000) " &
                      "INSERT INTO anketa(SNILS, fa, im, ot, dr, pol, vibor, id_postav) SELECT '112-233-445 95', 'ИВАНОВ', 'ИВАН', NULL, '1980-03-05', 'М', 1, 1 FROM c")
        Dim dir = Folder()
        Dim form As New ANKETA_Form()
        form.Show()
        form.FolderBrowserDialog1.SelectedPath = dir
        AnsweringDialogs(Sub() form.ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem.PerformClick())
        AnsweringDialogs(Sub() form.ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem.PerformClick())
        form.Close()
        ' Both kinds of request split the same way, so the second file of each is checked: 16000 -
        ' 10000 = 6000 records.
        For Each last In {"VALIDATION-REQ-045-1234-07-002.xml", "IDENTIFICATION-REQ-045-1234-08-002.xml"}
            Dim header = Xml.Linq.XDocument.Load(IO.Path.Combine(dir, last)).Root
            ' The header's count must match the records in the file, taken as the root's children
            ' minus 5 others: 6005 - 5 = 6000.
            Assert.Equal({"6000", "6000"}, {header.Element("КоличествоЗаписейВфайле").Value, CStr(header.Elements().Count() - 5)})
        Next
    End Sub

    <Fact>
    Public Sub PersonImportOfACsvReportsEveryRowLoaded()
        Supplier()
        Dim path = IO.Path.Combine(Folder(), "persons.csv")
        ' The SNILS values are spelled three ways: bare digits, dashed and spaced. All are saved
        ' as ddd-ddd-ddd dd. Two rows leave VEDOM empty.
        IO.File.WriteAllText(path, "SNILS;FA;IM;OT;POL;GOROD;RAION;OBLAST;STRANA;DR;VEDOM" & vbCrLf &
                             "44455566607;Кузнецов;Андрей;Викторович;М;Курган;;Курганская;Россия;14.02.1985;" & vbCrLf &
                             "555-666-777 08;Смирнова;Ольга;Ивановна;Ж;Шумиха;;Курганская;Россия;03.09.1968;ОСЗН" & vbCrLf &
                             "666 777 888 09;Попов;Игорь;;М;Катайск;;Курганская;Россия;21.11.2001;" & vbCrLf, Text.Encoding.GetEncoding(1251))
        Dim step1 As New Form1()
        step1.Show()
        step1.TextBox1.Text = path
        ' With CheckBox1 ticked, TextBox2's УСЗН fills the rows whose VEDOM cell is empty, while
        ' Смирнова keeps ОСЗН from the file.
        step1.CheckBox1.Checked = True
        step1.TextBox2.Text = "УСЗН"
        step1.Button2.PerformClick()
        Dim step2 = Application.OpenForms.OfType(Of Import_anketa_step_2_Form)().Single()

        Dim kol As Integer
        ' zag2 is called directly and passes the loaded row count back through its argument.
        step2.zag2(kol)
        step2.Close()
        step1.Close()

        Assert.Equal(3, kol)
        Dim saved = New DataSetTableAdapters.anketaTableAdapter().GetData(1)
        ' Surnames come back upper-cased, in the order of the file.
        Assert.Equal({"444-555-666 07|КУЗНЕЦОВ|УСЗН", "555-666-777 08|СМИРНОВА|ОСЗН", "666-777-888 09|ПОПОВ|УСЗН"},
                     saved.Select(Function(r) r.SNILS & "|" & r.fa & "|" & r.vedom).ToArray())
    End Sub

    <Fact>
    Public Sub ValidationAnswerSetsVerifAndAnUnknownIdLandsInTheFailedList()
        Dim anketa = Supplier("112-233-445 95;ИВАНОВ;ИВАН;ИВАНОВИЧ;05.03.1980;М;КУРГАН")
        Dim path = IO.Path.Combine(Folder(), "VALIDATION-ANS-045-1234-07-001.xml")
        ' answer builds one validation answer element. The second one below has its patronymic
        ' element removed.
        Dim answer = Function(id As String, snils As String, status As String) "<Валидация_ответ><ИдентификаторЗапроса>" & id &
            "</ИдентификаторЗапроса><СНИЛС>" & snils & "</СНИЛС><Фамилия>Ф</Фамилия><Имя>И</Имя><Отчество>О</Отчество><ДатаРождения>01.01.1980</ДатаРождения>" &
            "<РезультатВалидации><Статус>" & status & "</Статус><Пояснение>нет</Пояснение></РезультатВалидации></Валидация_ответ>"
        ' The file declares Windows-1251 and is written in it. The two answers carry request ids 1
        ' and 999.
        IO.File.WriteAllText(path, "<?xml version=""1.0"" encoding=""windows-1251""?><ФайлПФР>" & answer("1", "112-233-445 95", "СНИЛС ПОДТВЕРЖДЕН") &
                             answer("999", "000-000-000 00", "СНИЛС НЕ НАЙДЕН").Replace("<Отчество>О</Отчество>", "") & "</ФайлПФР>", Text.Encoding.GetEncoding(1251))
        Dim form As New Import_otvet_ans_Form()
        form.Show()
        ' The open dialog takes this preset name when the timer presses Open.
        form.OpenFileDialog1.FileName = path
        AnsweringDialogs(Sub() form.Button1.PerformClick())
        ' The import leaves the failed-answers window and the person list open. They are closed so
        ' later tests do not find them among the open forms.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is error_zag OrElse TypeOf x Is ANKETA_Form).ToArray()
            f.Close()
        Next

        ' The confirmed answer sets verif for the supplier's only person.
        Assert.True(anketa.GetData(1)(0).verif)
        ' The failed answer has no Отчество, as for a person who has none.
        Assert.Equal({"000-000-000 00||СНИЛС НЕ НАЙДЕН"}, datat.Rows.Cast(Of DataRow)().Select(Function(r) r("Снилс") & "|" & r("Отчество") & "|" & r("Статус")).ToArray())
        ' The failed rows are also written to a CSV beside the answer file, starting with the
        ' SNILS.
        Assert.StartsWith("000-000-000 00;", IO.File.ReadAllText(path & "_error_log.csv", Text.Encoding.GetEncoding(1251)))
    End Sub

    <Fact>
    Public Sub PersonsDocumentIsSavedUnderThePersonAndDeleted()
        Supplier("112-233-445 95;ИВАНОВ;ИВАН;ИВАНОВИЧ;05.03.1980;М;КУРГАН")
        ' The document form works on the person whose id is set here.
        FaktModule.global_id_anketa = 1
        Dim form As New Doc_Form()
        form.Show()
        form.Pas_seriaTextBox.Text = "3700"
        form.Pas_kemTextBox.Text = "ОВД"
        form.DocBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("1|3700|ОВД", TestDb.Scalar("SELECT id_anketa || '|' || pas_seria || '|' || pas_kem FROM doc"))

        ' A new form must load the saved document for the same person. The navigator's delete then
        ' removes it from the database.
        form = New Doc_Form()
        form.Show()
        Assert.Equal("3700", form.Pas_seriaTextBox.Text)
        form.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal(0L, CLng(TestDb.Scalar("SELECT count(*) FROM doc")))
    End Sub

    ' Документы is clicked for a person; the dialog's series is noted, a series and the passport date typed, then
    ' Save. A dialog that does not close on Save is noted and closed with valid dates.
    <Fact>
    Public Sub DocumentsCloseOnSaveWithAndWithoutADateAndOpenForTheNextPerson()
        Supplier("112-233-445 95;ИВАНОВ;ИВАН;ИВАНОВИЧ;05.03.1980;М;КУРГАН", "222-333-444 05;ПЕТРОВА;МАРИЯ;;12.07.1975;Ж;")
        Dim form As New ANKETA_Form()
        form.Show()
        Dim seen As New List(Of String)
        Dim documents = Sub(row As Integer, [date] As String)
                            ' Only ticks with a visible document window are counted. The first
                            ' fills it in and saves; the tenth, about a second later, treats the
                            ' window as still open.
                            Dim ticks = 0
                            Using timer As New Timer With {.Interval = 100}
                                AddHandler timer.Tick, Sub()
                                                           Dim doc = Application.OpenForms.OfType(Of Doc_Form)().FirstOrDefault(Function(f) f.Visible)
                                                           If doc Is Nothing Then Return
                                                           ticks += 1
                                                           If ticks = 1 Then
                                                               seen.Add(doc.Pas_seriaTextBox.Text)
                                                               doc.Pas_seriaTextBox.Text = "370" & row
                                                               doc.Pas_dateMaskedTextBox.Text = [date]
                                                               doc.DocBindingNavigatorSaveItem.PerformClick()
                                                           ElseIf ticks = 10 Then
                                                               seen.Add("not closed")
                                                               ' Valid dates in all three masked boxes let the open
                                                               ' window close.
                                                               For Each box In {doc.Pas_dateMaskedTextBox, doc.Rogd_dateMaskedTextBox, doc.In_dateMaskedTextBox}
                                                                   box.Text = "01.01.2000"
                                                               Next
                                                               doc.Close()
                                                           End If
                                                       End Sub
                                timer.Start()
                                form.AnketaDataGridView.CurrentCell = form.AnketaDataGridView(1, row)
                                ' Column 1 of the person's row is clicked, through the grid's own
                                ' content-click handler.
                                Handler(form, "AnketaDataGridView_CellContentClick", form.AnketaDataGridView, New DataGridViewCellEventArgs(1, row))
                            End Using
                        End Sub
        ' Person 1 with no date, person 2 with a date, then person 1 again, whose dialog must show
        ' the 3700 saved the first time.
        documents(0, "")
        documents(1, "01.02.2003")
        documents(0, "")
        form.Close()
        ' The first two dialogs show empty series and the third shows 3700. There is no "not
        ' closed" entry.
        Assert.Equal({"", "", "3700"}, seen)
        ' Person 1's empty date is saved as null and shown as ''; person 2's date is saved as
        ' 2003-02-01.
        Assert.Equal("1|3700|;2|3701|2003-02-01", TestDb.Scalar("SELECT group_concat(id_anketa || '|' || pas_seria || '|' || ifnull(substr(pas_date, 1, 10), ''), ';') FROM doc"))
    End Sub

    <Fact>
    Public Sub FailedAnswersListTheImportJustRunWhenAlreadyOpen()
        Supplier("112-233-445 95;ИВАНОВ;ИВАН;ИВАНОВИЧ;05.03.1980;М;КУРГАН")
        Dim dir = Folder()
        ' The validation answer fails for ИВАНОВ and the identification answer fails for ПЕТРОВ.
        ' The open list must show only the last import's failure.
        IO.File.WriteAllText(IO.Path.Combine(dir, "v.xml"), "<?xml version=""1.0"" encoding=""windows-1251""?><ФайлПФР><Валидация_ответ><ИдентификаторЗапроса>1</ИдентификаторЗапроса>" &
                             "<СНИЛС>112-233-445 95</СНИЛС><Фамилия>ИВАНОВ</Фамилия><Имя>И</Имя><Отчество>О</Отчество><ДатаРождения>05.03.1980</ДатаРождения>" &
                             "<РезультатВалидации><Статус>СНИЛС НЕ НАЙДЕН</Статус><Пояснение>нет</Пояснение></РезультатВалидации></Валидация_ответ></ФайлПФР>", Text.Encoding.GetEncoding(1251))
        IO.File.WriteAllText(IO.Path.Combine(dir, "i.xml"), "<?xml version=""1.0"" encoding=""windows-1251""?><ФайлПФР><Идентификация_ответ><ИдентификаторЗапроса>1</ИдентификаторЗапроса>" &
                             "<Фамилия>ПЕТРОВ</Фамилия><Имя>П</Имя><Отчество>П</Отчество><ДатаРождения>01.01.1990</ДатаРождения><МестоРождения><ГородРождения>К</ГородРождения>" &
                             "<РайонРождения/><ОбластьРождения/></МестоРождения><РезультатИдентификации><Статус>НЕ ИДЕНТИФИЦИРОВАН</Статус></РезультатИдентификации></Идентификация_ответ></ФайлПФР>", Text.Encoding.GetEncoding(1251))
        Dim validation As New Import_otvet_ans_Form()
        validation.Show()
        validation.OpenFileDialog1.FileName = IO.Path.Combine(dir, "v.xml")
        AnsweringDialogs(Sub() validation.Button1.PerformClick())
        Dim identification As New Import_otvet_ans_ident_Form()
        identification.Show()
        identification.OpenFileDialog1.FileName = IO.Path.Combine(dir, "i.xml")
        AnsweringDialogs(Sub() identification.Button1.PerformClick())
        ' Exactly one failed-answers window must be open after both imports.
        Dim failed = Application.OpenForms.OfType(Of error_zag)().Single()
        ' The grid's new-row placeholder is skipped.
        Dim listed = failed.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Фамилия").Value)).ToArray()
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is error_zag OrElse TypeOf x Is ANKETA_Form).ToArray()
            f.Close()
        Next
        Assert.Equal({"ПЕТРОВ"}, listed)
    End Sub

    <Fact>
    Public Sub PersonsFlagShowsTickedAndUntickingItSavesZero()
        Supplier("112-233-445 95;ИВАНОВ;ИВАН;ИВАНОВИЧ;05.03.1980;М;КУРГАН")
        Dim form As New ANKETA_Form()
        form.Show()
        Dim grid = form.AnketaDataGridView
        ' vibor 1 from Supplier must show as a ticked box.
        Assert.Equal(Of Object)(True, grid("DataGridViewTextBoxColumn24", 0).FormattedValue)
        ' A click on the vibor box (Mono toggles the box from the grid's OnCellContentClick), then Save.
        grid.CurrentCell = grid("DataGridViewTextBoxColumn24", 0)
        ' OnCellContentClick is protected, so it is called through reflection.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, 0)})
        form.AnketaBindingNavigatorSaveItem.PerformClick()
        form.Close()
        ' The one person now has vibor 0.
        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT count(*) FROM anketa WHERE vibor = 0")))
    End Sub

End Class
