' Imports local social-protection measures from an XML package into database tables. The user
' picks a file, and can choose whether every measure and category gets a fresh GUID. For each
' localMSZ element, xml_im writes category, link, funding, territory and legal-act rows first,
' then the main measure row. Each measure's failure is counted in err, which xml_im resets and the
' file handler reads afterward to choose the closing message.
Imports System.IO
Imports System.Xml


Public Class ImportLocKMSZ_103

    ''' <summary>
    ''' The import itself starts only from the FileOk handler, which fires when the user confirms a
    ''' file in this dialog.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        If IO.File.Exists(OpenFileDialog1.FileName) Then
            ' Exceptions not handled inside xml_im, such as a failed XML load, are reported here,
            ' and the form stays open.
            Try
                ' In new-ID mode, declining the confirmation leaves without importing and the form
                ' stays open. In both other outcomes the form closes after its message.
                Dim id_gen As Boolean = False
                If CheckBox1.Checked = True Then
                    id_gen = True
                    If MessageBox.Show("Вы установили режим генерации новых идентификаторов. Импортируемым категориям и мерам будут присвоены новые идентификаторы. Продолжить импорт???", "ВНИМАНИЕ!!!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        xml_im(OpenFileDialog1.FileName, id_gen)
                    Else
                        Exit Sub
                    End If
                Else
                    id_gen = False
                    xml_im(OpenFileDialog1.FileName, id_gen)
                End If

                ' err holds the number of measures that failed. IIf appends a note about new
                ' identifiers only when new-ID mode was used.
                If err = 0 Then
                    MessageBox.Show("Импорт данных успешно завершен." & IIf(id_gen = True, " При импорте сгенерированы новые идентификаторы для мер и категорий.", ""), "УСПЕШНО", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Me.Close()
                Else
                    MessageBox.Show("Импорт данных завершен с ошибками." & IIf(id_gen = True, " При импорте сгенерированы новые идентификаторы для мер и категорий.", ""), "ЗАГРУЖЕНО С ОШИБКАМИ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.Close()
                End If
            Catch ex As Exception
                MessageBox.Show("Ошибка загрузки файла локальной МСЗ: " & ex.Message, "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''' обработка XML-файла с классификатором
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Sub xml_im(ByVal file As String, ByVal id_gen As Boolean)
        ' The three namespaces must match the file exactly. Elements looked up under another
        ' namespace come back empty, and the measure loop then runs zero times.
        Dim Ofx As XDocument = Nothing
        'загрузка фала в XDocument
        Ofx = XDocument.Load(file)
        Dim typeNS As XNamespace = "urn://egisso-ru/types/package-LMSZ/1.0.3"
        Dim typeNS10 As XNamespace = "urn://egisso-ru/types/local-MSZ/1.0.3"
        Dim msgNS As XNamespace = "urn://egisso-ru/msg/10.05.I/1.0.3"

        ' err is reset here so that a count from a previous run does not carry over into this
        ' import.
        err = 0

        'массивы для хранения ID категорий и их ИД
        Dim id_categ(1000) As String
        ' These arrays form a map from source category ID to generated ID, filled only in new-ID
        ' mode. They are indexed from 1 by i_categ, and index 0 stays unused. Both are sized
        ' together so the same index refers to one pair.
        Dim id_new_1(1000) As String
        ' The counter is declared outside the measure loop, so the map covers every category in
        ' the file, not just those of one measure.
        Dim i_categ As Integer = 0

        ' A file with another root or namespace version is rejected before anything is imported.
        If Ofx.Root Is Nothing OrElse Ofx.Root.Name <> msgNS + "request" Then
            Throw New XmlException("Файл не является пакетом локальных МСЗ ожидаемого формата.")
        End If
        'перебор всех элементов localMSZ
        For Each rootElement In Ofx.Elements(msgNS + "request").Elements(typeNS + "package").Elements(typeNS + "elements").Elements(typeNS + "localMSZ")
            ' A missing required element makes .Value throw a NullReferenceException. That is
            ' caught below, so one bad measure is reported and skipped while the rest of the file
            ' is still imported.
            Try
                Dim ID, id_new, ID_SPR, ID_POSTUP, ID_VID, ID_SECT, codePartKMSZ, codeMSZ, codeProvisionForm, codeLevelNPA, KBKCode As String
                Dim id_proc As System.Nullable(Of Integer)
                Dim dateEnd As System.Nullable(Of Date)

                '''''''''''''''''''''''''''''''''''''''''
                ''' формирование нового ИД для меры
                id_new = ""
                ' id_new is the key written into every child row and into the main row, so all
                ' rows for one measure share it. In new-ID mode that key is a fresh GUID;
                ' otherwise it is the file's own ID.
                If id_gen = True Then
                    Dim new_uuid As System.Guid = System.Guid.NewGuid
                    id_new = new_uuid.ToString
                Else
                    id_new = rootElement.Element(typeNS10 + "ID").Value
                End If

                ID = rootElement.Element(typeNS10 + "code").Value
                'ID_VID - наименование локальной меры
                ID_VID = rootElement.Element(typeNS10 + "title").Value
                ID_POSTUP = rootElement.Element(typeNS10 + "dateEnact").Value
                'дата утраты силы локальной меры
                dateEnd = New Date
                ' A missing dateExpiration element throws when .Value is read, and the date falls
                ' back to Nothing, stored as null.
                Try
                    ' A dateExpiration that is present but cannot be parsed by CDate also ends up
                    ' as Nothing.
                    dateEnd = CDate(rootElement.Element(typeNS10 + "dateExpiration").Value)
                Catch ex As Exception
                    dateEnd = Nothing
                End Try

                ID_SECT = rootElement.Element(typeNS10 + "periodicityCode").Value


                'классификатор локальных мер по категориям нуждаемости и основаниям для назначения
                codePartKMSZ = rootElement.Element(typeNS10 + "classificationKMSZ").Element(typeNS10 + "codePartKMSZ").Value
                'NUMBER(1)
                codeMSZ = rootElement.Element(typeNS10 + "classificationKMSZ").Element(typeNS10 + "codeMSZ").Value
                'NUMBER(1)
                codeProvisionForm = rootElement.Element(typeNS10 + "classificationKMSZ").Element(typeNS10 + "codeProvisionForm").Value
                'NUMBER(3)
                codeLevelNPA = rootElement.Element(typeNS10 + "classificationKMSZ").Element(typeNS10 + "codeLevelNPA").Value

                Dim code, titleCateg, codeCategoryKMSZ As String

                'формирование категорий нуждаемости
                For Each eleCateg In rootElement.Elements(typeNS10 + "classificationKMSZ").Elements(typeNS10 + "localCategories").Elements(typeNS10 + "localCategory")
                    Dim id_category As String = ""

                    i_categ = i_categ + 1
                    ' The arrays double when the counter passes their upper bound. For example,
                    ' the 1001st category grows them from 1000 to 2000.
                    If i_categ > UBound(id_categ) Then
                        ReDim Preserve id_categ(UBound(id_categ) * 2)
                        ReDim Preserve id_new_1(UBound(id_new_1) * 2)
                    End If
                    'замена номеров всех спр по новому алгоритму
                    If id_gen = True Then
                        ' A category ID already seen anywhere in the file reuses its generated
                        ' GUID. For example, if ID "A" got g1 at slot 1 and appears again at slot
                        ' 5, slot 5 copies both "A" and g1. Measures that share a category
                        ' therefore stay linked to the same new ID.
                        If i_categ > 1 Then
                            For ii = 1 To i_categ
                                If eleCateg.Element(typeNS10 + "ID").Value = id_categ(ii) Then
                                    id_category = id_new_1(ii)
                                    id_new_1(i_categ) = id_new_1(ii)
                                    id_categ(i_categ) = id_categ(ii)
                                    GoTo next_two
                                End If
                            Next
                        End If
                        Dim new_uuid As System.Guid = System.Guid.NewGuid
                        id_category = new_uuid.ToString
                        id_new_1(i_categ) = id_category
                        id_categ(i_categ) = eleCateg.Element(typeNS10 + "ID").Value
                    Else
                        id_category = eleCateg.Element(typeNS10 + "ID").Value
                    End If

' This point is reached either after a reused ID is found or by falling through from the branches
' above.
next_two:
                    'NUMBER(3) код категории нуждаемости
                    code = eleCateg.Element(typeNS10 + "code").Value
                    'VARCHAR2(max) наименование категории нуждаемости
                    titleCateg = eleCateg.Element(typeNS10 + "title").Value
                    'FK195 код категории нуждаемости
                    codeCategoryKMSZ = eleCateg.Element(typeNS10 + "codeCategoryKMSZ").Value

                    Try
                        ' The INSERT is placed in the adapter's DeleteCommand and run through
                        ' Delete. Any failure is discarded, and the link row below is still
                        ' attempted.
                        Me.LOC_KL_MSZTableAdapter.Adapter.DeleteCommand.CommandText = "INSERT INTO LOC_CATEGORY (ID, code, title, codeCategoryKMSZ) VALUES ('" & SqlText(id_category) & "', '" & SqlText(code) & "', '" & SqlText(titleCateg) & "', '" & SqlText(codeCategoryKMSZ) & "')"
                        Me.LOC_KL_MSZTableAdapter.Delete("123")
                    Catch ex As Exception

                    End Try
                    'ЗАПОЛНЕНИЕ ПОДЧИНЕННЫХ ТАБЛИЦ
                    Try
                        ' This link row joins the measure, through id_new, to the category ID
                        ' chosen above, whether new or reused.
                        Me.LOC_KL_MSZTableAdapter.Adapter.DeleteCommand.CommandText = "INSERT INTO LOC_sub_CATEGORY (ID_LOC_MSZ, id_LOC_CATEGORY) VALUES ('" & SqlText(id_new) & "', '" & SqlText(id_category) & "')"
                        Me.LOC_KL_MSZTableAdapter.Delete("123")
                    Catch ex As Exception

                    End Try

                Next

                'формирование источников финансирования меры
                For Each sprMere As XElement In rootElement.Elements(typeNS10 + "classificationKMSZ").Elements(typeNS10 + "cofinancing").Elements(typeNS10 + "fundingSource")
                    Dim kodFundSource, celevPars As String

                    kodFundSource = sprMere.Element(typeNS10 + "codeFundingSource").Value
                    'NUMBER(10,2) доля стороны из ист. фин. в стоимос. меры соцзащиты
                    celevPars = sprMere.Element(typeNS10 + "quota").Value

                    'ЗАПОЛНЕНИЕ ПОДЧИНЕННЫХ ТАБЛИЦ
                    Try
                        ' quota is passed as text, quote-escaped, just as it appears in the file.
                        Me.LOC_KL_MSZTableAdapter.Adapter.DeleteCommand.CommandText = "INSERT INTO LOC_sub_istFIN (ID_LOC_MSZ, codeFundingSource, quota) VALUES ('" & SqlText(id_new) & "', '" & SqlText(kodFundSource) & "', '" & SqlText(celevPars) & "')"
                        Me.LOC_KL_MSZTableAdapter.Delete("123")
                    Catch ex As Exception

                    End Try

                Next

                'территории действия
                For Each terr As XElement In rootElement.Elements(typeNS10 + "territories")
                    Dim kod_OKTMO As String

                    kod_OKTMO = terr.Element(typeNS10 + "codeOKTMO").Value

                    'ЗАПОЛНЕНИЕ ПОДЧИНЕННЫХ ТАБЛИЦ
                    Me.LOC_KL_MSZTableAdapter.Adapter.DeleteCommand.CommandText = "INSERT INTO LOC_sub_territories (ID_LOC_MSZ, codeOKTMO) VALUES ('" & SqlText(id_new) & "', '" & SqlText(kod_OKTMO) & "')"
                    Me.LOC_KL_MSZTableAdapter.Delete("123")

                Next

                'список НПА меры
                For Each sprtype20 As XElement In rootElement.Elements(typeNS10 + "reasons").Elements(typeNS10 + "NPA")
                    Dim doc_number, doc_date, doc_foundation, doc_title, url As String

                    ' These reads sit outside the inner Try. A legal act missing any of number,
                    ' date, title, authority or URL fails the whole measure, not just this row.
                    doc_number = sprtype20.Element(typeNS10 + "number").Value
                    doc_date = sprtype20.Element(typeNS10 + "date").Value
                    doc_title = sprtype20.Element(typeNS10 + "title").Value
                    doc_foundation = sprtype20.Element(typeNS10 + "authority").Value
                    url = sprtype20.Element(typeNS10 + "URL").Value

                    'ЗАПОЛНЕНИЕ ПОДЧИНЕННЫХ ТАБЛИЦ
                    Try
                        Me.LOC_KL_MSZTableAdapter.Adapter.DeleteCommand.CommandText = "INSERT INTO LOC_sub_NPA (ID_LOC_MSZ, number, dateDoc, title, authority, url) VALUES ('" & SqlText(id_new) & "', '" & SqlText(doc_number) & "', '" & SqlText(doc_date) & "', '" & SqlText(doc_title) & "', '" & SqlText(doc_foundation) & "', '" & SqlText(url) & "')"
                        Me.LOC_KL_MSZTableAdapter.Delete("123")
                    Catch ex As Exception

                    End Try

                Next
                ID_SPR = Nothing
                Try
                    ' estimation is optional, and a missing element leaves ID_SPR as Nothing.
                    ID_SPR = rootElement.Element(typeNS10 + "estimation").Value
                Catch ex As Exception
                    ID_SPR = Nothing
                End Try

                ' KBKCode is required, and its absence fails the measure before the main row is
                ' written.
                KBKCode = rootElement.Element(typeNS10 + "KBKCode").Value

                'ЗАПОЛНЕНИЕ ГЛАВНОЙ ТАБЛИЦЫ
                ' The main row is written last, after its child rows. A failure here, including
                ' an unparsable dateEnact, goes to the outer handler, which counts it in err; the
                ' child rows stay in place. id_proc is never assigned, so it is always passed as
                ' Nothing.
                Me.LOC_KL_MSZTableAdapter.Insert(id_new, ID, ID_VID, CDate(ID_POSTUP), dateEnd, ID_SECT, codePartKMSZ, codeMSZ, codeProvisionForm, codeLevelNPA, KBKCode, "Импортировано", id_proc, id_postav, ID_SPR)

            Catch ex As Exception
                ' ex.ToString includes the stack trace. One such message appears for each failing
                ' measure, before the import moves on.
                MessageBox.Show("Ошибка загрузки файла локальной МСЗ: " & ex.ToString, "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                err = err + 1
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Doubles each single quote so that the value can sit inside a quoted SQL literal. For
    ''' example, O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub ImportLocKMSZ_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' New-ID mode is cleared each time the form loads, so it must be chosen again for every
        ' import.
        CheckBox1.Checked = False
    End Sub
End Class
