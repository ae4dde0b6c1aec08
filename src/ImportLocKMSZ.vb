' Imports local measures and their categories from an XML package file into the database through
' the LOC_KL_MSZ table adapter. The button opens a file dialog, and confirming a file calls
' xml_im, after a prompt if the checkbox asks for new identifiers. xml_im walks each localMSZ
' element and writes its child rows as raw SQL INSERT text: categories, category links, funding
' sources, territories and legal acts. It then writes the measure row itself and counts each
' failed measure in err. The FileOk handler reads err afterwards to choose the result message, and
' closes the form in both cases.
Imports System.IO
Imports System.Xml
Imports System.Xml.Linq
Imports System.ComponentModel
Public Class ImportLocKMSZ

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The import itself starts only in the FileOk handler, which the dialog raises when the
        ' user confirms a file.
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Answering No to the prompt below leaves the Try without importing, and the form stays
        ' open for another attempt.
        If IO.File.Exists(OpenFileDialog1.FileName) = True Then
            Try
                Dim id_gen As Boolean = False
                If CheckBox1.Checked = True Then
                    id_gen = True
                    If MessageBox.Show("Вы установили режим генерации новых идентификаторов. Импортируемым категориям и мерам будут присвоены новые идентификаторы. Продолжить импорт???", "ВНИМАНИЕ!!!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        xml_im(OpenFileDialog1.FileName, id_gen)
                    Else
                        Exit Try
                    End If
                Else
                    id_gen = False
                    xml_im(OpenFileDialog1.FileName, id_gen)
                End If
                ' An exception raised while loading the file is caught below and shown, and
                ' the form stays open.
                If err = 0 Then
                    ' err was reset and then counted by xml_im during this call, so a non-zero
                    ' value means at least one measure failed and was skipped.
                    MessageBox.Show("Импорт данных успешно завершен." & IIf(id_gen = True, " При импорте сгенерированы новые идентификаторы для мер и категорий.", ""), "УСПЕШНО", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Close()
                Else
                    MessageBox.Show("Импорт данных завершен с ошибками." & IIf(id_gen = True, " При импорте сгенерированы новые идентификаторы для мер и категорий.", ""), "ЗАГРУЖЕНО С ОШИБКАМИ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.Close()
                End If
            Catch ex As Exception
                MessageBox.Show("Ошибка импорта файла: " & ex.Message, "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    'Экранирование строкового значения для SQL
    Private Function sql_txt(ByVal value As String) As String
        ' Doubles each single quote so the value can sit inside a quoted SQL literal; for example
        ' it's becomes it''s.
        Return Replace(value, "'", "''")
    End Function

    'Процедура импорта локального классификатора КМСЗ в формате XML
    Sub xml_im(ByVal file As String, ByVal id_gen As Boolean)

        Dim xdoc As XDocument = Nothing

        Dim settings As New XmlReaderSettings()
        ' The DTD is parsed, but with no XmlResolver no external DTD or entity is fetched from
        ' disk or network.
        settings.DtdProcessing = DtdProcessing.Parse
        settings.XmlResolver = Nothing
        Using reader As XmlReader = XmlReader.Create(file, settings)
            xdoc = XDocument.Load(reader)
        End Using

        Dim nspackage As XNamespace = "urn://egisso-ru/types/package-LMSZ/1.0.2"
        Dim ns As XNamespace = "urn://egisso-ru/types/local-MSZ/1.0.2"
        Dim nsmsg As XNamespace = "urn://egisso-ru/msg/10.05.I/1.0.2"

        ' Reset here so the count covers only this file; the FileOk handler reads it after this
        ' Sub returns.
        err = 0

        Dim linegr As Integer = 0
        ' Both slot arrays are used from index 1, so slot 0 stays empty. arr_id holds a category
        ' ID from the file, and arr_id2 holds the GUID generated for it.
        Dim arr_id(1000) As String
        Dim arr_id2(1000) As String

        ' Only this exact path and these namespaces are read; a file with another root or
        ' namespace is rejected with an exception before anything is imported.
        If xdoc.Root Is Nothing OrElse xdoc.Root.Name <> nsmsg + "request" Then
            Throw New XmlException("Файл не является пакетом локальных МСЗ ожидаемого формата.")
        End If
        ' If any level of this path is missing, the loop runs zero times, err stays 0, and the
        ' caller reports success with nothing imported.
        For Each elem In xdoc.Elements(nsmsg + "request").Elements(nspackage + "package").Elements(nspackage + "elements").Elements(nspackage + "localMSZ")
            Try

                Dim idloc As String = "" 'идентификатор меры
                ' With id_gen each measure gets a fresh GUID, so its link, funding, territory and
                ' act rows all use that GUID instead of the file's ID.
                If id_gen = True Then
                    Dim g As Guid = Guid.NewGuid
                    idloc = g.ToString
                Else
                    idloc = elem.Element(ns + "ID").Value
                End If
                Dim codeloc As String = elem.Element(ns + "code").Value 'Код меры в рамках органа власти/опорная мера/мера федерального уровня
                Dim titleloc As String = elem.Element(ns + "title").Value 'Наименование меры
                Dim dateb As String = elem.Element(ns + "dateEnact").Value 'дата ввода в действие
                ' Nullable so that a measure without an end date is passed to Insert as a database
                ' null.
                Dim datee As System.Nullable(Of Date) = Nothing 'дата окончания действия
                'проверка, если нет даты
                Try
                    ' A missing element or an unparsable date leaves datee empty, stored as null.
                    datee = CDate(elem.Element(ns + "dateExpiration").Value)
                Catch ex As Exception
                    datee = Nothing
                End Try
                ' The required elements are read with .Element(...).Value; if one is missing, the
                ' NullReferenceException goes to the outer Catch and the whole measure is skipped.
                Dim periodK As String = elem.Element(ns + "periodicityCode").Value 'код периода выплаты
                Dim codeimMSZ1 As String
                codeimMSZ1 = elem.Element(ns + "classificationKMSZ").Element(ns + "codePartKMSZ").Value
                'ИД КМСЗ по классификатору НСИ
                Dim codemsz As String = elem.Element(ns + "classificationKMSZ").Element(ns + "codeMSZ").Value 'код КМСЗ
                Dim prform As String = elem.Element(ns + "classificationKMSZ").Element(ns + "codeProvisionForm").Value  'форма предоставления кмсз
                Dim npa As String = elem.Element(ns + "classificationKMSZ").Element(ns + "codeLevelNPA").Value 'уровень нпа

                'Категории
                Dim idloccat1 As String 'ид категории КМСЗ

                For Each elcat In elem.Elements(ns + "classificationKMSZ").Elements(ns + "localCategories").Elements(ns + "localCategory")
                    idloccat1 = ""
                    ' linegr counts categories over the whole file, so it is also the slot index
                    ' for the category being handled now.
                    linegr = linegr + 1
                    If id_gen = True Then
                        ' Category IDs are mapped across the whole file, not per measure, so a
                        ' category shared by several measures gets one generated GUID and
                        ' consistent link rows. The slot arrays grow when more slots are needed.
                        If linegr > arr_id.GetUpperBound(0) Then
                            ' For example, at the 1001st category the upper bound 1000 is exceeded
                            ' and both arrays grow to upper bound 2002.
                            ReDim Preserve arr_id(linegr * 2)
                            ReDim Preserve arr_id2(linegr * 2)
                        End If
                        ' Worked case: categories A, B, A give A a new GUID g1 in slot 1 and B g2
                        ' in slot 2. The third, A, matches slot 1, reuses g1 and copies it into
                        ' slot 3.
                        If linegr > 1 Then
                            'проверяем на наличие одинаковых идентификаторов 
                            For i As Integer = 1 To linegr
                                If elcat.Element(ns + "ID").Value = arr_id(i) Then
                                    idloccat1 = arr_id2(i)
                                    arr_id2(linegr) = arr_id2(i)
                                    arr_id(linegr) = arr_id(i)
                                    GoTo met
                                End If
                            Next
                            Dim g_a As Guid = Guid.NewGuid
                            idloccat1 = g_a.ToString
                            arr_id2(linegr) = idloccat1
                            arr_id(linegr) = elcat.Element(ns + "ID").Value
                        Else
                            Dim g_a As Guid = Guid.NewGuid
                            idloccat1 = g_a.ToString
                            arr_id2(linegr) = idloccat1
                            arr_id(linegr) = elcat.Element(ns + "ID").Value
                        End If
                    Else
                        idloccat1 = elcat.Element(ns + "ID").Value
                    End If
met:
                    Dim codeloccat1 As String = elcat.Element(ns + "code").Value
                    Dim titleloccat1 As String = elcat.Element(ns + "title").Value
                    Dim idimMSZ_cat As String = elcat.Element(ns + "codeCategoryKMSZ").Value
                    Try
                        ' Each INSERT is run by putting its SQL into the adapter's DeleteCommand
                        ' and calling Delete, so the row written comes only from this text.
                        LOC_KL_MSZTableAdapter.Adapter.DeleteCommand.CommandText = "INSERT INTO LOC_CATEGORY (ID, code, title, codeCategoryKMSZ) " & _
                                "VALUES ('" & sql_txt(idloccat1) & "', '" & sql_txt(codeloccat1) & "', '" & sql_txt(titleloccat1) & "', '" & sql_txt(idimMSZ_cat) & "')"
                        ' The empty Catch lets a failed category insert pass, for example when a
                        ' category with the same ID already exists, and the link row below is
                        ' still attempted.
                        LOC_KL_MSZTableAdapter.Delete("123")
                    Catch ex As Exception

                    End Try
                    'Связка
                    Try
                        LOC_KL_MSZTableAdapter.Adapter.DeleteCommand.CommandText = "INSERT INTO LOC_sub_CATEGORY (ID_LOC_MSZ, id_LOC_CATEGORY) " & _
                               "VALUES ('" & sql_txt(idloc) & "', '" & sql_txt(idloccat1) & "')"
                        LOC_KL_MSZTableAdapter.Delete("123")
                    Catch ex As Exception

                    End Try
                Next

                'Источники финансирования
                For Each elloc In elem.Elements(ns + "classificationKMSZ").Elements(ns + "cofinancing").Elements(ns + "fundingSource")
                    Dim ist As String = elloc.Element(ns + "codeFundingSource").Value
                    Dim quata As String = elloc.Element(ns + "quota").Value
                    Try
                        LOC_KL_MSZTableAdapter.Adapter.DeleteCommand.CommandText = "INSERT INTO LOC_sub_istFIN (ID_LOC_MSZ, codeFundingSource, quota) " & _
                               "VALUES ('" & sql_txt(idloc) & "', '" & sql_txt(ist) & "', " & Trim(Str(Val(quata))) & ")"
                        LOC_KL_MSZTableAdapter.Delete("123")
                    Catch ex As Exception

                    End Try
                Next

                'Территории
                Dim oktmo As String
                ' Unlike the other child inserts, this one has no inner Try, so a failed territory
                ' insert ends the measure in the outer Catch and is counted in err.
                For Each eloc In elem.Elements(ns + "territories")
                    oktmo = eloc.Element(ns + "codeOKTMO").Value
                    LOC_KL_MSZTableAdapter.Adapter.DeleteCommand.CommandText = "INSERT INTO LOC_sub_territories (ID_LOC_MSZ, codeOKTMO) " & _
                               "VALUES ('" & sql_txt(idloc) & "', '" & sql_txt(oktmo) & "')"
                    LOC_KL_MSZTableAdapter.Delete("123")
                Next

                'НПА
                Dim numbeR As String
                Dim dateR As String
                Dim titlE As String
                Dim authoritY As String
                Dim urL As String
                For Each el In elem.Elements(ns + "reasons").Elements(ns + "NPA")
                    numbeR = el.Element(ns + "number").Value
                    dateR = el.Element(ns + "date").Value
                    titlE = el.Element(ns + "title").Value
                    authoritY = el.Element(ns + "authority").Value
                    urL = el.Element(ns + "URL").Value
                    Try
                        LOC_KL_MSZTableAdapter.Adapter.DeleteCommand.CommandText = "INSERT INTO LOC_sub_NPA (ID_LOC_MSZ, number, dateDoc, title, authority, url) " & _
                               "VALUES ('" & sql_txt(idloc) & "', '" & sql_txt(numbeR) & "', '" & sql_txt(dateR) & "', '" & sql_txt(titlE) & "', '" & sql_txt(authoritY) & "', '" & sql_txt(urL) & "')"
                        LOC_KL_MSZTableAdapter.Delete("123")
                    Catch ex As Exception

                    End Try
                Next
                ' estimation is optional: if the element is missing, .Value throws and estim stays
                ' Nothing, which is passed to Insert.
                Dim estim As String = Nothing
                Try
                    estim = elem.Element(ns + "estimation").Value
                Catch ex As Exception
                    estim = Nothing
                End Try
                'добавочка
                Dim KBK As String = elem.Element(ns + "KBKCode").Value

                ' The measure row is written after its child rows. CDate parses with the
                ' current culture, and any failure here is passed to the outer Catch and counted
                ' in err.
                LOC_KL_MSZTableAdapter.Insert(idloc, codeloc, titleloc, CDate(dateb), datee, periodK, codeimMSZ1, codemsz, prform, npa, KBK, "Импортировано", Nothing, id_postav, estim)
            Catch ex As Exception
                ' ex.ToString shows the exception type and stack trace as well as the message. The
                ' loop then goes on with the next localMSZ element.
                MessageBox.Show("Ошибка загрузки файла локальной МСЗ: " & ex.ToString, "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                err = err + 1
            End Try
        Next
    End Sub

    Private Sub ImportLocKMSZ_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The identifier-generation mode is cleared each time the form loads, so new IDs are
        ' produced only when the user checks the box again.
        CheckBox1.Checked = False
    End Sub
End Class
