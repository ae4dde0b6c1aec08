Imports System.Xml

Public Class Import_xml_Form
    ''' <summary>
    ''' Problem counter for the file being checked. Button3_Click resets it to zero before each
    ''' ident call. ident and the validation handler add one for each schema warning, error, name
    ''' mismatch or exception, and zagr runs only while it stays zero.
    ''' </summary>
    Dim err As Integer = 0
    Dim err_file As Integer = 0
    Dim err_text As String = ""
    Dim n_str As Integer = 0
    ''' <summary>
    ''' Number of files processed in the current import run; it is reset at the start of
    ''' Button3_Click and raised once per file, whatever the outcome.
    ''' </summary>
    Dim kol_file As Integer = 0
    ''' <summary>
    ''' Number of files rejected in the current run. Button3_Click counts files that ident reports
    ''' as faulty, and zagr counts files whose loading or parsing throws, so the total minus this
    ''' value gives the loaded count.
    ''' </summary>
    Dim kol_error_file As Integer = 0
    Dim error_file As String = ""


    Private Sub Button1_Click(ByVal s As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Checks one file before loading. It streams the whole document through a schema-validating
    ''' reader so that every validation event reaches the handler. It then reloads the file as a DOM
    ''' and compares the file name, ignoring case, with the text of the first child of the root
    ''' element named ФайлПФР. Any failure adds to err instead of being thrown.
    ''' </summary>
    Public Sub ident(ByVal file_ As String)

        Try
            'create a new XmlReaderSettings object
            Dim settings As New XmlReaderSettings
            ' The schema is read from req.xsd in the application's directory; passing Nothing as
            ' the namespace makes the set take the target namespace from the schema itself.
            settings.Schemas.Add(Nothing, My.Application.Info.DirectoryPath + "\req.xsd")
            settings.ValidationType = ValidationType.Schema
            AddHandler settings.ValidationEventHandler, AddressOf booksSettingsValidationEventHandler

            file = file_

            Dim reader As XmlReader = XmlReader.Create(file, settings)
            n_str = 2
            ' Reading to the end is what drives validation; element nodes are also counted into
            ' n_str, starting from 2.
            While reader.Read()
                Try
                    If (reader.NodeType = XmlNodeType.Element) Then
                        n_str += 1
                    End If
                Catch ex As Exception

                End Try
            End While

            Dim xDocument As New XmlDocument
            ' With no resolver, the DOM load does not fetch external DTDs or entities.
            xDocument.XmlResolver = Nothing
            xDocument.Load(file_)

            ' Example: for IDENTIFICATION-a-b-c-d.xml, the root's first child must hold that same
            ' name in any case. A missing root element makes Item(0) Nothing, and the resulting
            ' exception lands in the Catch below.
            If IO.Path.GetFileName(file).ToUpper <> xDocument.SelectNodes("ФайлПФР").Item(0).ChildNodes(0).InnerText.ToUpper Then
                err += 1
                Exit Sub
            End If

        Catch ex As Exception
            err += 1
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Warnings and errors both add one to err, so a schema warning alone is enough to stop the
    ''' file from being loaded.
    ''' </summary>
    Public Sub booksSettingsValidationEventHandler(ByVal sender As Object, ByVal e As System.Xml.Schema.ValidationEventArgs)

        If (e.Severity = Schema.XmlSeverityType.Warning) Then
            err += 1
        ElseIf (e.Severity = Schema.XmlSeverityType.Error) Then
            err += 1
        End If

    End Sub


    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Sizes the progress bar to the number of chosen files so Button3_Click can step it once
        ' per file.
        ProgressBar1.Maximum = OpenFileDialog1.SafeFileNames.Length
        ProgressBar1.Value = 0
        Label1.Text = "Выбрано " & OpenFileDialog1.SafeFileNames.Length.ToString & " файлов"

    End Sub

    ''' <summary>
    ''' Loads a checked file into import_table. The supplier value comes from the fourth
    ''' hyphen-separated part of the file name, and the record type comes from the first part. Each
    ''' request element becomes one value tuple, and tuples are gathered into multi-row insert
    ''' statements of at most 100 rows.
    ''' </summary>
    Public Sub zagr(ByVal file)
        Dim snils As String = ""
        Dim f As String = ""
        Dim i As String = ""
        Dim o As String = ""
        Dim dr As String = ""
        Dim str As String = ""
        Dim file1 As System.Xml.Linq.XDocument = Nothing
        Dim mass As String() = Split(IO.Path.GetFileName(file), "-")

        Try
            ' Example: IDENTIFICATION-a-b-c-d.xml splits into five parts and mass(3) is c. A name
            ' with fewer than four parts throws here and is counted as an error file by the Catch.
            Dim post As String = mass(3).Replace("'", "''")
            file1 = System.Xml.Linq.XDocument.Load(file)

            'определяем, какой тип файла загружается
            Dim massdir As String() = Split(mass(0), "\")
            ' GetFileName has already removed the folder, so splitting on backslash normally
            ' leaves mass(0) unchanged. A first part that matches neither case inserts nothing.
            Dim TypeFile As String = massdir(massdir.Length - 1)

            Select Case TypeFile

                'Случай. Загрузка файла IDENTIFICATION
                Case "IDENTIFICATION"
                    Dim ins As String = ""
                    Dim kol As Integer = 0
                    ' The first pass counts the requests so the second loop can tell which tuple
                    ' is the last one and flush the batch there.
                    Dim kol_zap As Integer = 0
                    For Each a In file1.Elements("ФайлПФР").Elements("Идентификация_запрос")
                        kol_zap += 1
                    Next
                    For Each a In file1.Elements("ФайлПФР").Elements("Идентификация_запрос")
                        ' This record type carries no SNILS; concatenating Nothing yields an empty
                        ' string, so the SNILS column gets ''.
                        snils = Nothing
                        ' Names are upper-cased and single quotes are doubled so each value stays
                        ' inside its quoted SQL literal.
                        f = UCase(a.Element("Фамилия").Value).Replace("'", "''")
                        i = UCase(a.Element("Имя").Value).Replace("'", "''")
                        o = UCase(a.Element("Отчество").Value).Replace("'", "''")
                        dr = a.Element("ДатаРождения").Value.Replace("'", "''")
                        kol += 1
                        str = snils + ";" + f + ";" + i + ";" + o + ";" + dr + ";" + post + ";"

                        ' kol counts the tuples in the pending statement. Trace for 250 requests:
                        ' the flush at tuple 100 leaves kol_zap at 150, the next flush leaves 50,
                        ' and then tuple 50 equals kol_zap, so the last batch goes out. With a
                        ' single request, Case 1 flushes at once.
                        Select Case kol
                            Case 1
                                ins = "insert into import_table(SNILS, f, i, o, dr, post, pol) values('" + snils + "', '" + f + "', '" + i + "', '" + o + "', '" + dr + "', '" + post + "', 'I') "
                                If kol = kol_zap Then   'и этот же запрос последний
                                    insert(ins)
                                    kol = 0
                                End If
                            Case 100
                                ins = ins + ", ('" + snils + "', '" + f + "', '" + i + "', '" + o + "', '" + dr + "', '" + post + "', 'I') "
                                insert(ins)
                                kol_zap = kol_zap - 100
                                kol = 0
                                ' Lets the form process pending messages between large batches.
                                Application.DoEvents()
                            Case Else
                                ins = ins + ", ('" + snils + "', '" + f + "', '" + i + "', '" + o + "', '" + dr + "', '" + post + "', 'I') "
                                If kol = kol_zap Then   'и этот же запрос последний
                                    insert(ins)
                                    kol = 0
                                End If
                        End Select
                    Next

                    'случай. Файл VALIDATION
                Case "VALIDATION"
                    Dim ins As String = ""
                    Dim kol As Integer = 0
                    Dim kol_zap As Integer = 0
                    For Each a In file1.Elements("ФайлПФР").Elements("Валидация_запрос")
                        kol_zap += 1
                    Next
                    For Each a In file1.Elements("ФайлПФР").Elements("Валидация_запрос")
                        snils = UCase(a.Element("СНИЛС").Value).Replace("'", "''")
                        f = UCase(a.Element("Фамилия").Value).Replace("'", "''")
                        i = UCase(a.Element("Имя").Value).Replace("'", "''")
                        o = UCase(a.Element("Отчество").Value).Replace("'", "''")
                        dr = a.Element("ДатаРождения").Value.Replace("'", "''")
                        kol += 1

                        Select Case kol
                            Case 1
                                ' Same batching as the identification branch, but SNILS is read
                                ' from the record and rows are tagged 'V' instead of 'I' in the
                                ' pol column.
                                ins = "insert into import_table(SNILS, f, i, o, dr, post, pol) values('" + snils + "', '" + f + "', '" + i + "', '" + o + "', '" + dr + "', '" + post + "','V') "
                                If kol = kol_zap Then   'и этот же запрос последний
                                    insert(ins)
                                    kol = 0
                                End If
                            Case 100
                                ins = ins + ", ('" + snils + "', '" + f + "', '" + i + "', '" + o + "', '" + dr + "', '" + post + "', 'V') "
                                insert(ins)
                                kol_zap = kol_zap - 100
                                kol = 0
                                Application.DoEvents()
                            Case Else
                                ins = ins + ", ('" + snils + "', '" + f + "', '" + i + "', '" + o + "', '" + dr + "', '" + post + "', 'V') "
                                If kol = kol_zap Then   'и этот же запрос последний
                                    insert(ins)
                                    kol = 0
                                End If


                        End Select
                    Next
            End Select

        Catch ex As Exception
            ' A file that fails to load counts as an erroneous file, like one that fails the check.
            kol_error_file += 1
            ListBox1.Items.Add("Ошибка! Файл не загружен: " + IO.Path.GetFileName(file) + "; ")
            Exit Sub
        End Try

    End Sub

    Public Sub insert(ByVal zapros As String)
        ' Insert is called with no arguments, so the row values come entirely from the statement
        ' text set just before it.
        Import_tableTableAdapter.Adapter.InsertCommand.CommandText = zapros
        Import_tableTableAdapter.Insert()
    End Sub

    Private Sub Import_tableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Import_tableBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub

    Private Sub Import_xml_Form_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.MdiParent = Main_Parent
    End Sub

    Private Sub Import_xml_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the grid's table when the form opens; Button3_Click repeats this after an import
        ' so the new rows appear.
        Me.Import_tableTableAdapter.Fill(Me.DataSet.import_table)

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs the adapter's Delete1 query, then refills so the grid shows the result.
        Import_tableTableAdapter.Delete1()
        Me.Import_tableTableAdapter.Fill(Me.DataSet.import_table)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ListBox1.Items.Clear()
        kol_file = 0
        kol_error_file = 0
        ProgressBar1.Value = 0

        For Each f1 As String In OpenFileDialog1.FileNames
            ' err must be zeroed for each file because ident only ever adds to it.
            err = 0
            ident(f1)
            If err = 0 Then
                zagr(f1)
            Else
                kol_error_file += 1
                ListBox1.Items.Add("Ошибка! Файл не загружен: " + IO.Path.GetFileName(f1) + "; ")
            End If
            ProgressBar1.Value = ProgressBar1.Value + 1
            Application.DoEvents()
            kol_file += 1
        Next

        Me.Import_tableTableAdapter.Fill(Me.DataSet.import_table)

        ' Summary counts for the run; the last two come from the adapter's KolZl and KolPost
        ' queries.
        ListBox1.Items.Add("Всего файлов для загрузки: " & kol_file)
        ListBox1.Items.Add("из них загружено: " & (kol_file - kol_error_file))
        ListBox1.Items.Add("ошибочных: " & kol_error_file)
        ListBox1.Items.Add("Всего загружено уникальных ЗЛ: " & Import_tableTableAdapter.KolZl())
        ListBox1.Items.Add("Количество поставщиков: " & Import_tableTableAdapter.KolPost())

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

        For Each s As String In ListBox1.Items
            ' Each list line is appended with a carriage return in Windows-1251 encoding, so
            ' saving onto an existing file adds to its end rather than replacing it.
            System.IO.File.AppendAllText(SaveFileDialog1.FileName, s + vbCr, System.Text.Encoding.GetEncoding(1251))
        Next

    End Sub
End Class
