''' <summary>
''' Checks request validation and the statistics screens by writing small windows-1251 XML files
''' into new temporary folders. It then calls Check_Form's valid and ident, or presets
''' OpenFileDialog1.FileName and presses Button3 on the import forms. Results are read from the
''' .protokol text beside each checked file, from the lines of ListBox1 and from import_table.
''' req.xsd is copied beside the program before any request is checked or loaded, and both import
''' tests begin with TestDb.Fresh().
''' </summary>
Public Class CheckStatisticsTests

    ' Writes a one-record request file the way ANKETA_Form's exports do: windows-1251, comment, ФайлПФР
    ' with the header and the record; sep is the line break the validation export writes after each
    ' element ("" for the identification export). Items: "Name=value", "Name>" opens, "<" closes.
    Private Shared Function RequestFile(name As String, sep As String, ParamArray record As String()) As String
        ' Each call gets its own folder named by a new GUID, so the same file name can be written
        ' again without clashing, while the name itself stays exactly as given.
        Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ' The type follows only the name's prefix: VALIDATION-ANS-… also gets ВАЛИДАЦИЯ_ЗАПРОС,
        ' and any other name, such as zapros.xml, gets ИДЕНТИФИКАЦИЯ_ЗАПРОС.
        Dim type = If(name.StartsWith("VALIDATION"), "ВАЛИДАЦИЯ_ЗАПРОС", "ИДЕНТИФИКАЦИЯ_ЗАПРОС")
        Dim w As New Xml.XmlTextWriter(Path.Combine(folder, name), Text.Encoding.GetEncoding(1251))
        w.WriteStartDocument()
        w.WriteComment("EGISSO_assistant 1.0")
        w.WriteStartElement("ФайлПФР")
        w.WriteString(sep)
        ' The five header items are written before the record items, and the record count is
        ' always 1.
        For Each item In {"ИмяФайла=" & name, "ДатаФормирования=" & CStr(Now.Date), "ВерсияФормата=1.0", "ТипФайла=" & type, "КоличествоЗаписейВфайле=1"}.Concat(record)
            If item = "<" Then
                w.WriteEndElement()
            ElseIf item.EndsWith(">") Then
                w.WriteStartElement(item.TrimEnd(">"c))
            Else
                ' Only the text before the first "=" and between the first and second is used.
                ' "Отчество=" writes an empty Отчество element, and a value holding another "="
                ' would lose its tail.
                w.WriteElementString(item.Split("="c)(0), item.Split("="c)(1))
            End If
            ' The separator follows every item, end tags included. With vbCrLf each element ends
            ' its own line; with "" the whole file is one line.
            w.WriteString(sep)
        Next
        w.WriteEndElement()
        w.WriteEndDocument()
        w.Close()
        Return Path.Combine(folder, name)
    End Function

    ''' <summary>
    ''' The last "&lt;" closes Валидация_запрос. Identification needs two: the first closes
    ''' МестоРождения.
    ''' </summary>
    Private Shared ReadOnly Validation As String() = {"Валидация_запрос>", "ИдентификаторЗапроса=1", "СНИЛС=123-456-789 01",
        "Фамилия=Иванов", "Имя=Иван", "Отчество=", "ДатаРождения=02.01.1980", "Пол=М", "<"}
    Private Shared ReadOnly Identification As String() = {"Идентификация_запрос>", "ИдентификаторЗапроса=1", "Фамилия=ИВАНОВ",
        "Имя=ИВАН", "Отчество=", "ДатаРождения=02.01.1980", "Пол=М", "МестоРождения>", "ГородРождения=МОСКВА",
        "РайонРождения=", "ОбластьРождения=", "СтранаРождения=РОССИЯ", "<", "<"}

    <Fact>
    Public Sub RequestFilesAsWrittenPassAndABrokenOneIsReportedInItsProtokol()
        ' The test run shadow-copies the program, so req.xsd is put beside that copy: the program's folder.
        IO.File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "req.xsd"), Path.Combine(Path.GetDirectoryName(GetType(Check_Form).Assembly.Location), "req.xsd"), True)
        Dim check As New Check_Form()
        Dim valid = RequestFile("VALIDATION-REQ-031-P1-01-001.xml", vbCrLf, Validation)
        ' A stale protokol is planted first, so the assertion shows that a passing check removes
        ' an earlier protokol, not merely that it writes none.
        IO.File.WriteAllText(valid & "_.protokol", "ERROR: from an earlier check")
        check.valid(valid)
        Assert.False(IO.File.Exists(valid & "_.protokol"))

        Dim ident = RequestFile("IDENTIFICATION-REQ-031-P1-01-001.xml", "", Identification)
        check.ident(ident)
        Assert.False(IO.File.Exists(ident & "_.protokol"))

        ' The same record without its СНИЛС element must give a protokol that starts with "ERROR:
        ' " when read back as windows-1251.
        Dim broken = RequestFile("VALIDATION-REQ-031-P1-01-002.xml", vbCrLf, Validation.Where(Function(x) Not x.StartsWith("СНИЛС")).ToArray())
        check.valid(broken)
        Assert.StartsWith("ERROR: ", IO.File.ReadAllText(broken & "_.protokol", Text.Encoding.GetEncoding(1251)))

        ' A file that is not well-formed, or has another root, is reported as an error of its own.
        Dim malformed = ident.Replace("-001.xml", "-002.xml")
        ' The unclosed ИмяФайла makes this text not well-formed. otherRoot carries its own name in
        ' ИмяФайла, so the only thing wrong with it is its root, Файл instead of ФайлПФР.
        IO.File.WriteAllText(malformed, "<ФайлПФР><ИмяФайла>")
        check.ident(malformed)
        Dim otherRoot = valid.Replace("-001.xml", "-003.xml")
        IO.File.WriteAllText(otherRoot, "<Файл><ИмяФайла>" & IO.Path.GetFileName(otherRoot) & "</ИмяФайла></Файл>")
        check.valid(otherRoot)
        Assert.All({malformed, otherRoot}, Sub(f) Assert.StartsWith("ERROR: ", IO.File.ReadAllText(f & "_.protokol", Text.Encoding.GetEncoding(1251))))
    End Sub

    <Fact>
    Public Sub RequestStatisticsCountPersonsAndSuppliersOfTheLoadedFiles()
        TestDb.Fresh()
        ' Copied here as well, so this test finds req.xsd even when it runs on its own.
        IO.File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "req.xsd"), Path.Combine(Path.GetDirectoryName(GetType(Check_Form).Assembly.Location), "req.xsd"), True)
        Dim form As New Import_xml_Form()
        form.Show()
        form.OpenFileDialog1.FileName = RequestFile("VALIDATION-REQ-031-P1-01-001.xml", vbCrLf, Validation)
        form.Button3.PerformClick()
        form.OpenFileDialog1.FileName = RequestFile("IDENTIFICATION-REQ-031-P2-01-001.xml", "", Identification)
        form.Button3.PerformClick()

        ' After the second click the first three lines count only that click's file. The last two
        ' count everything loaded: the two records make one unique person, and the P1 and P2 parts
        ' of the names make two suppliers.
        Assert.Equal({"Всего файлов для загрузки: 1", "из них загружено: 1", "ошибочных: 0",
                      "Всего загружено уникальных ЗЛ: 1", "Количество поставщиков: 2"}, form.ListBox1.Items.Cast(Of String)())
        ' Each loaded file's single record gives one row.
        Assert.Equal(2, form.DataSet.import_table.Count)
        ' A file that fails req.xsd, or whose name has no supplier part, is not loaded and counts as erroneous.
        For Each f In {RequestFile("VALIDATION-REQ-031-P3-01-001.xml", vbCrLf, Validation.Where(Function(x) Not x.StartsWith("Пол")).ToArray()), RequestFile("zapros.xml", vbCrLf, Validation)}
            form.OpenFileDialog1.FileName = f
            form.Button3.PerformClick()
            Assert.Equal({"из них загружено: 0", "ошибочных: 1"}, form.ListBox1.Items.Cast(Of String)().Skip(2).Take(2))
        Next
        ' Pressed again without choosing the files again, the button runs the same files once more.
        Handler(form, "OpenFileDialog1_FileOk", form.OpenFileDialog1, New ComponentModel.CancelEventArgs())
        form.Button3.PerformClick()
        form.Button3.PerformClick()
        ' Both reruns report the one erroneous file again, and import_table stays at two rows, so
        ' running the same files again adds no rows.
        Assert.Equal({"из них загружено: 0", "ошибочных: 1"}, form.ListBox1.Items.Cast(Of String)().Skip(2).Take(2))
        Assert.Equal(2, form.DataSet.import_table.Count)
        form.Close()
    End Sub

    <Fact>
    Public Sub AnswerStatisticsLoadAnAnswerAndCountAMalformedFileAsErroneous()
        TestDb.Fresh()
        Dim form As New Import_ANS_Form()
        form.Show()
        Dim good = RequestFile("VALIDATION-ANS-031-P1-01-001.xml", "", "Валидация_ответ>", "СНИЛС=123-456-789 01", "Фамилия=Иванов", "Имя=Иван",
                               "ДатаРождения=02.01.1980", "РезультатВалидации>", "Статус=ВАЛИДИРОВАН", "<", "<")
        form.OpenFileDialog1.FileName = good
        form.Button3.PerformClick()
        ' The surname Иванов comes back upper-cased as ИВАНОВ, stored with VALIDATION as tip and
        ' the status ВАЛИДИРОВАН as result.
        Assert.Equal("ИВАНОВ|VALIDATION|ВАЛИДИРОВАН", TestDb.Scalar("SELECT f || '|' || tip || '|' || result FROM import_table"))
        ' A malformed file, and one whose name has no supplier part, are erroneous files.
        Dim badName = Path.Combine(Path.GetDirectoryName(good), "answer.xml")
        ' badName is copied before good is overwritten, so it keeps a well-formed answer and fails
        ' only on its name.
        IO.File.Copy(good, badName)
        IO.File.WriteAllText(good, "<ФайлПФР><Валидация_ответ>")
        For Each f In {good, badName}
            form.OpenFileDialog1.FileName = f
            form.Button3.PerformClick()
            Assert.Equal({"из них загружено: 0", "ошибочных: 1"}, form.ListBox1.Items.Cast(Of String)().Skip(2).Take(2))
        Next
        form.Close()
    End Sub

End Class
