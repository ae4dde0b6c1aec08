Imports System.IO
Imports System.Xml
Imports System.Xml.Schema
Imports System.Data.SqlClient
Public Class Import_ANS_Form

    ''' <summary>
    ''' err counts problems found in the current file: ident and booksSettingsValidationEventHandler
    ''' each add to it, and Button3_Click sets it back to 0 before every file so a previous file's
    ''' count does not carry over.
    ''' </summary>
    Dim err, err_file As Integer
    Dim err_text As String
    ''' <summary>
    ''' n_str is set by ident to 2 plus the number of element nodes read, so a file with 3 elements
    ''' leaves it at 5.
    ''' </summary>
    Dim n_str As Integer
    ''' <summary>
    ''' Totals for one import run: Button3_Click resets both, zagr raises kol_error_file when a file
    ''' fails, and the summary in ListBox1 is built from them.
    ''' </summary>
    Dim kol_file, kol_error_file As Integer
    Dim error_file As String
    ''' <summary>
    ''' The counters are zeroed before InitializeComponent creates the form's controls.
    ''' </summary>
    Public Sub New()
        err = 0
        err_file = 0
        err_text = ""
        n_str = 0
        kol_file = 0
        kol_error_file = 0
        error_file = ""
        InitializeComponent()
    End Sub
    '
    'Выбор файлов для импорта в openfiledialog1 
    Private Sub Button1_Click(ByVal s As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only shows the dialog; OpenFileDialog1_FileOk reacts to the selection, and the import
        ' itself starts from Button3.
        OpenFileDialog1.ShowDialog()

    End Sub
    ''' <summary>
    ''' Validates file_ against req.xsd from the application folder, then loads it again as a DOM to
    ''' compare the file name, case-insensitively, with the text of the first child of the root
    ''' ФайлПФР. Any exception adds one to err, including a missing schema, malformed XML or a root
    ''' without ФайлПФР, where Item(0) returns Nothing.
    ''' </summary>
    Public Sub ident(ByVal file_ As String)
        '
        'проверка на ошибки в файле
        Try
            Dim reader_settings As New XmlReaderSettings
            reader_settings.Schemas.Add(Nothing, My.Application.Info.DirectoryPath & "\req.xsd")
            reader_settings.ValidationType = ValidationType.Schema
            AddHandler reader_settings.ValidationEventHandler, AddressOf booksSettingsValidationEventHandler 'для проверки читаем передавая переменный валидейшн энд хендлер

            file = file_
            ' With a ValidationEventHandler attached, schema violations reach the handler during
            ' Read instead of being thrown, so one file can add several to err.
            Dim reader = XmlReader.Create(file, reader_settings)
            n_str = 2 'Присваиваем первой строке 2 значение, тк в самом файле эта строка является 2
            ' The inner Try only covers the NodeType check; an exception thrown by Read itself, in
            ' the While condition, goes to the outer Catch.
            While reader.Read ' Перебираем строки файла, и смотрим: если строка тип Элемент то N увеличиваем на 1
                Try
                    If reader.NodeType = XmlNodeType.Element Then n_str = n_str + 1
                Catch ex As Exception
                End Try

            End While
            Dim dom1 As New XmlDocument()

            dom1.Load(file_)

            ' SelectNodes("ФайлПФР") on the document matches the root element, so its first child
            ' node is the one whose text must equal the file name.
            If IO.Path.GetFileName(file).ToUpper <> dom1.SelectNodes("ФайлПФР").Item(0).ChildNodes(0).InnerText.ToUpper Then
                err = err + 1
            End If
        Catch ex As Exception
            err = err + 1


        End Try

    End Sub

    ''' <summary>
    ''' Warnings and errors each add one to err.
    ''' </summary>
    Public Sub booksSettingsValidationEventHandler(ByVal sender As Object, ByVal e As System.Xml.Schema.ValidationEventArgs)
        If e.Severity = XmlSeverityType.Warning Then
            err = err + 1
        ElseIf e.Severity = XmlSeverityType.Error Then
            err = err + 1
        End If

    End Sub
    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' SafeFileNames has one entry per selected file, and Button3_Click advances the bar by one
        ' per file, so the bar is full when the run ends.
        ProgressBar1.Maximum = OpenFileDialog1.SafeFileNames.Length
        ProgressBar1.Value = 0
        Label1.Text = "Выбрано " & OpenFileDialog1.SafeFileNames.Length.ToString & " файлов"


    End Sub
    '==================================================================================================================

    Public Sub zagr(ByVal file)
        ' tip, the part of the name before the first "-", chooses which element set is read. For
        ' "IDENTIFICATION-a-b-c.xml" tip is "IDENTIFICATION" and postav is "c.xml", the fourth
        ' part with its extension. GetFileName already strips the folder, so the split on "\"
        ' keeps the whole first part.
        Dim tip As String

        Dim soname As String = ""
        Dim f As String = ""
        Dim i As String = ""
        Dim o As String = ""
        Dim dr As String = ""
        Dim snils As String = ""
        Dim postav As String
        Dim resultat As String = ""
        Dim dokum As XDocument = Nothing
        Dim str_() As String
        str_ = Split(IO.Path.GetFileName(file), "-")

        Try
            ' A name with fewer than four "-" parts throws here and the file counts as erroneous.
            ' Single quotes are doubled because the values are pasted into SQL string literals.
            postav = Replace(str_(3), "'", "''")
            dokum = XDocument.Load(file)
            Dim path_ As String() = Split(str_(0), "\")
            tip = path_(path_.Length - 1)

            ' Any other tip inserts nothing and raises no error, so the file is still counted as
            ' loaded.
            Select Case tip
                Case "IDENTIFICATION"
                    Dim ost As Integer = 0
                    Dim zaprI As String = ""
                    Dim indI As Integer = 0
                    ' countI starts as the number of records still to insert and drops by 100
                    ' after each full batch. For 250 records, batches end at indI = 100, again at
                    ' 100 (countI is then 50), and at indI = 50, giving three inserts.
                    Dim countI As Integer = Aggregate members In dokum.Elements("ФайлПФР").Elements("Идентификация_ответ") Into Count()
                    For Each LL As XElement In dokum.Elements("ФайлПФР").Elements("Идентификация_ответ")
                        ' SNILS is not read from the file, so the concatenation writes it as empty
                        ' text.
                        snils = Nothing
                        ' .Value throws when Фамилия, Имя or ДатаРождения is missing; the file is
                        ' then counted as an error, but batches already inserted for it stay in
                        ' the table.
                        soname = Replace(UCase(LL.Element("Фамилия").Value), "'", "''")
                        f = Replace(UCase(LL.Element("Имя").Value), "'", "''")
                        ' Отчество is read through CStr rather than .Value, so a missing element
                        ' becomes Nothing instead of throwing here.
                        i = Replace(UCase(CStr(LL.Element("Отчество"))), "'", "''")
                        dr = Replace(LL.Element("ДатаРождения").Value, "'", "''")
                        ' Статус is read the same way, but a missing РезультатИдентификации still
                        ' throws, because .Element is called on Nothing.
                        resultat = Replace(CStr(LL.Element("РезультатИдентификации").Element("Статус")), "'", "''")
                        indI += 1
                        ost += 1
                        'Считаем количество строк которые обработали
                        Select Case indI
                            Case 1 ' Если строка первая то задаем ей первую запись для сквл запроса
                                ' The first row of a batch starts a new multi-row INSERT; later
                                ' rows are appended as ", (...)". If this is also the last
                                ' remaining record, the single-row statement is sent at once.
                                zaprI = "insert into import_table(SNILS, f, i, o, dr, post, tip, result) values('" & snils & "', '" & soname & "', '" & f & "', '" & i & "', '" & dr & "', '" & postav & "', 'IDENTIFICATION','" & resultat & "' ) "
                                If indI = countI Then
                                    insert(zaprI)
                                    indI = 0
                                End If
                            Case 100 ' Если строка 100 то задаем ей последнюю запись для сквл запроса
                                zaprI = zaprI & ", ('" & snils & "', '" & soname & "', '" & f & "', '" & i & "', '" & dr & "', '" & postav & "', 'IDENTIFICATION','" & resultat & "' ) "
                                insert(zaprI)
                                countI -= 100
                                indI = 0
                                ' Yields to the message loop after each 100-row batch so the form
                                ' keeps repainting during long files.
                                Application.DoEvents()
                            Case Else 'Для остальных строк добавляем запись к запросу
                                zaprI = zaprI & ", ('" & snils & "', '" & soname & "', '" & f & "', '" & i & "', '" & dr & "', '" & postav & "', 'IDENTIFICATION','" & resultat & "' ) "
                                If indI = countI Then
                                    insert(zaprI)
                                    indI = 0
                                End If
                        End Select

                    Next
                ' Same batching as IDENTIFICATION, but it reads Валидация_ответ elements, takes
                ' Статус from РезультатВалидации, and writes 'VALIDATION' as tip.
                Case "VALIDATION"
                    Dim ostV As Integer = 0
                    Dim zaprV As String = ""
                    Dim indV As Integer = 0
                    Dim countV As Integer = Aggregate members In dokum.Elements("ФайлПФР").Elements("Валидация_ответ") Into Count()

                    For Each LL As XElement In dokum.Elements("ФайлПФР").Elements("Валидация_ответ")
                        snils = Nothing
                        soname = Replace(UCase(LL.Element("Фамилия").Value), "'", "''")
                        f = Replace(UCase(LL.Element("Имя").Value), "'", "''")
                        i = Replace(UCase(CStr(LL.Element("Отчество"))), "'", "''")
                        dr = Replace(LL.Element("ДатаРождения").Value, "'", "''")
                        resultat = Replace(CStr(LL.Element("РезультатВалидации").Element("Статус")), "'", "''")
                        indV += 1
                        ostV += 1


                        Select Case indV
                            Case 1 'Если индекс строки цикла = 1 то задаем ей одну строку запроса
                                'снилс, фамил., имя, отчество, дата рожд, наименование поставщика, тип проверки (идентифик, или валидация)
                                zaprV = "insert into import_table(SNILS, f, i, o, dr, post, tip, result) values('" & snils & "', '" & soname & "', '" & f & "', '" & i & "', '" & dr & "', '" & postav & "', 'VALIDATION','" & resultat & "' ) "
                                If indV = countV Then
                                    insert(zaprV)
                                    indV = 0
                                End If
                            ' At 100 rows the batch is sent even if more records follow, and
                            ' countV drops by 100 so the next partial batch ends at the right row.
                            Case 100 ' Если строка последняя то задаем ей последнюю строку запроса
                                zaprV = zaprV & ", ('" & snils & "', '" & soname & "', '" & f & "', '" & i & "', '" & dr & "', '" & postav & "', 'VALIDATION','" & resultat & "' ) "
                                insert(zaprV)
                                countV -= 100
                                indV = 0
                                Application.DoEvents()
                            Case Else 'Если что то другое то пишем строку по умолчанию
                                zaprV = zaprV & ", ('" & snils & "', '" & soname & "', '" & f & "', '" & i & "', '" & dr & "', '" & postav & "', 'VALIDATION','" & resultat & "' ) "
                                If indV = countV Then
                                    insert(zaprV)
                                    indV = 0
                                End If
                        End Select
                    Next

            End Select
        Catch ex As Exception
            ' A file that fails to load counts as an erroneous file, and the list names it.
            kol_error_file += 1
            ListBox1.Items.Add("Ошибка! Файл не загружен: " & IO.Path.GetFileName(file) & "; ")
        End Try


    End Sub
    ''' <summary>
    ''' Sets the batch statement as the text of the adapter's InsertCommand, then calls Insert. The
    ''' text is overwritten on every call, so it has to be set right before each Insert.
    ''' </summary>
    Public Sub insert(ByVal zapros As String)
        Import_tableTableAdapter.Adapter.InsertCommand.CommandText = zapros
        Import_tableTableAdapter.Insert()
        '-----------------------------------------------------
    End Sub
    '==================================================================================================================
    '==================================================================================================================

    Private Sub Import_tableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit push pending edits from the bound controls into DataSet before
        ' UpdateAll writes its changes.
        Me.Validate()
        Me.Import_tableBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub

    Private Sub Import_xml_Form_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Sets the MDI parent each time the form is activated.
        Me.MdiParent = Main_Parent
    End Sub

    Private Sub Import_xml_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the current import_table rows into DataSet when the form opens.
        Me.Import_tableTableAdapter.Fill(Me.DataSet.import_table)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Import_tableTableAdapter.Fill(Me.DataSet.import_table)
    End Sub

    ''' <summary>
    ''' Runs the import: it clears the log and counters, passes each selected file to zagr, advances
    ''' the progress bar, then reloads the table and writes the summary.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ListBox1.Items.Clear()
        kol_file = 0
        kol_error_file = 0
        ProgressBar1.Value = 0

        For Each file As String In OpenFileDialog1.FileNames
            err = 0
            If err = 0 Then

                zagr(file)

            Else
                kol_error_file += 1
                ListBox1.Items.Add("Ошибка! Файл не загружен: " & IO.Path.GetFileName(file) & "; ")

            End If

            ' The bar advances after every file, whether it loaded or failed.
            ProgressBar1.Value += 1
            Application.DoEvents()
            kol_file += 1
        Next
        ' Reloads the table so the rows inserted during the run appear in the bound controls.
        Import_tableTableAdapter.Fill(Me.DataSet.import_table)
        ListBox1.Items.Add("Всего файлов для загрузки: " & kol_file)
        ' Loaded files are the total minus failures, so 5 files with 1 failure show 4.
        ListBox1.Items.Add("из них загружено: " & (kol_file - kol_error_file))
        ListBox1.Items.Add("ошибочных: " & kol_error_file)
        ' The last two summary lines take their values from the adapter's KolZl and KolPost
        ' members, read after the reload.
        ListBox1.Items.Add("Всего загружено уникальных ЗЛ: " & Import_tableTableAdapter.KolZl)
        ListBox1.Items.Add("Количество поставщиков: " & Import_tableTableAdapter.KolPost)

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk


        ' Each log line is appended in code page 1251, followed only by a carriage return
        ' (Chr(13)). AppendAllText adds to an existing file rather than replacing it.
        For Each element As String In ListBox1.Items
            IO.File.AppendAllText(SaveFileDialog1.FileName, element & Chr(13), System.Text.Encoding.GetEncoding(1251))

        Next
    End Sub
End Class
