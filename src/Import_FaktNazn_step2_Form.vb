''' <summary>
''' Loads a source table into DataGridView1, lets the user map its columns to target fields through
''' fifteen combo boxes, and on Button2 runs zag2 to write every row into the fakt_nazn, reason and
''' recipient tables. zag2 reads each grid row by the mapped column names, cleans the values and
''' builds multi-row INSERT text. insert_zapros runs that text through AnketaTableAdapter's insert
''' command, with SqlText and SqlNumber preparing values for it. After the import, Button2 links
''' reason and recipient rows to anketa rows that have the same insurance number. Button1 returns to
''' faktNazn_import_Form.
''' </summary>
Public Class Import_FaktNazn_step2_Form

    Private Sub Import_step_2_Form_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Привязываем вызываемые формы к главному окну
        Me.MdiParent = Main_Parent
    End Sub

    ''' <summary>
    ''' The grid is filled by OpenSheet when form_file is 1 and by OpenCSV otherwise, and the combo
    ''' lists below are built from the grid's columns as they stand after that call.
    ''' </summary>
    Private Sub Import_step_2_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim bs = CType(DataGridView1.DataSource, BindingSource)

        If form_file = 1 Then
            OpenSheet(DataGridView1)
        Else
            OpenCSV(DataGridView1)
        End If

        ' When arhiv is 1 the combo boxes get no items, so no column can be picked from their
        ' lists.
        If arhiv <> 1 Then
            'заполнение формы
            For Each col In DataGridView1.Columns

                ' Every box gets the same names in grid column order, and zag2 uses each box's
                ' text directly as a column name. If the text names no column, every read of that
                ' field throws and falls back to the value set before its Try.
                ComboBox1.Items.Add(col.name.ToString)
                ComboBox2.Items.Add(col.name.ToString)
                ComboBox3.Items.Add(col.name.ToString)
                ComboBox4.Items.Add(col.name.ToString)
                ComboBox5.Items.Add(col.name.ToString)
                ComboBox6.Items.Add(col.name.ToString)
                ComboBox7.Items.Add(col.name.ToString)
                ComboBox8.Items.Add(col.name.ToString)
                ComboBox9.Items.Add(col.name.ToString)
                ComboBox10.Items.Add(col.name.ToString)
                ComboBox11.Items.Add(col.name.ToString)
                ComboBox12.Items.Add(col.name.ToString)
                ComboBox13.Items.Add(col.name.ToString)
                ComboBox14.Items.Add(col.name.ToString)
                ComboBox15.Items.Add(col.name.ToString)

            Next
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Closing this form and making faktNazn_import_Form visible again returns the user to that
        ' form.
        Me.Close()
        faktNazn_import_Form.Visible = True

    End Sub

    ''' <summary>
    ''' t1 receives the start time of the latest zag2 run as text.
    ''' </summary>
    Dim t1 As String, t2 As String
    ''' <summary>
    ''' kol returns the grid's row count, which Button2 reports as the number loaded, and rows
    ''' skipped for having no insurance number are included in it. An exception not caught inside,
    ''' such as the FormatException from SqlNumber, leaves this method and ends the import at that
    ''' row. Batches flushed before then have already been run.
    ''' </summary>
    Sub zag2(ByRef kol As Integer)
        t1 = Now.ToString
        'подготовка переменных
        Dim s_1 = "", s_2 = ""
        Dim id_f = "", id_post = "", d1 As Date, d2 As Date, d3 As Date
        Dim s_c2 = "", r1 = "", razm2 = "", c_k = "", razmU3 = "", razmU4 = "", next_string = ""
        Dim id_2 As String
        Dim s_c22 As Integer
        ' err is reset here and checked after the loop to decide whether to show the error-log
        ' message.
        err = 0
        ' The bar's range is the grid row count, and it moves only when a batch is flushed.
        ProgressBar1.Maximum = DataGridView1.Rows.Count
        Dim ii = 0
        Dim s_c1 As Integer
        Dim next_string_3 = ""
        Dim next_string_2 = ""
        Dim next_str = ""
        Dim i_s = 0
        kol = DataGridView1.RowCount
        'установка порядка индексов
        Dim n_snils1 = ComboBox1.Text
        Dim n_snils2 = ComboBox2.Text
        Dim id_fakt = ComboBox3.Text
        Dim n_post = ComboBox4.Text
        Dim fam1 = ComboBox5.Text
        Dim fam2 = ComboBox6.Text
        Dim fam3 = ComboBox7.Text
        Dim sig_crit1 = ComboBox8.Text
        Dim sig_crit2 = ComboBox9.Text
        Dim razmer1 = ComboBox10.Text
        Dim razmer2 = ComboBox11.Text
        Dim monetizaciya = ComboBox12.Text
        Dim content_col = ComboBox13.Text
        Dim comment_col = ComboBox14.Text
        Dim kod_edizm_col = ComboBox15.Text
        Dim k As Integer
        'цикл перечисления строк
        For row_index = 0 To DataGridView1.RowCount - 1
            ii = ii + 1
            ' A new GUID per row is the id of its fakt_nazn tuple and the id_fakt of its reason
            ' and recipient tuples, and it is the only link between the three.
            Dim id = System.Guid.NewGuid()
            id_2 = id.ToString
            'формирование СНИЛС
            s_1 = ""
            Try
                If Not IsNothing(DataGridView1.Item(n_snils1, row_index).Value) Then
                    ' The cell is walked character by character and only the digits are kept. If
                    ' the cell cannot be walked this way, the exception is swallowed and s_1 keeps
                    ' whatever was built before it.
                    For Each Item As String In DataGridView1.Item(n_snils1, row_index).Value
                        If IsNumeric(Item) Then s_1 = s_1 & Item
                    Next
                    ' Keeps only the digits and formats them as an insurance number, e.g. "123 456
                    ' 789 01" becomes "123-456-789 01". A cell with no digits stays empty.
                    If s_1 <> "" Then s_1 = Strings.Left(s_1, 3) & "-" & Mid$(s_1, 4, 3) & "-" & Mid$(s_1, 7, 3) & " " & Mid$(s_1, 10, 2)
                End If
            Catch ex As Exception

            End Try

            s_2 = ""
            Try
                If Not IsNothing(DataGridView1.Item(n_snils2, row_index).Value) Then
                    For Each Item As String In DataGridView1.Item(n_snils2, row_index).Value
                        If IsNumeric(Item) Then s_2 = s_2 & Item
                    Next
                    ' Uses the same formatting as the first number. With fewer than eleven digits
                    ' the later parts come out short or empty, so "12345" becomes "123-45- ", and
                    ' digits after the eleventh are dropped.
                    If s_2 <> "" Then s_2 = Strings.Left(s_2, 3) & "-" & Mid$(s_2, 4, 3) & "-" & Mid$(s_2, 7, 3) & " " & Mid$(s_2, 10, 2)
                End If
            Catch ex As Exception

            End Try

            id_f = ""
            Try
                ' Identifier cells are trimmed and upper-cased, and a missing cell or a failed
                ' read leaves an empty string.
                id_f = IIf(DataGridView1.Item(id_fakt, row_index).Value Is Nothing, "", UCase(Trim(DataGridView1.Item(id_fakt, row_index).Value)))
            Catch ex As Exception

            End Try

            id_post = ""
            Try
                id_post = IIf(DataGridView1.Item(n_post, row_index).Value Is Nothing, "", UCase(Trim(DataGridView1.Item(n_post, row_index).Value)))
            Catch ex As Exception

            End Try

            ' Assigning Nothing to a Date gives Date.MinValue, and CDate of Nothing gives the same
            ' value. A cell that does not parse as a date throws inside CDate and also leaves
            ' Date.MinValue, which the INSERT writes as null.
            d1 = Nothing
            Try
                d1 = CDate(IIf(DataGridView1.Item(fam1, row_index).Value Is Nothing, Nothing, UCase(Trim(DataGridView1.Item(fam1, row_index).Value))))
            Catch ex As Exception

            End Try

            d2 = Nothing
            Try
                d2 = CDate(IIf(DataGridView1.Item(fam2, row_index).Value Is Nothing, Nothing, UCase(Trim(DataGridView1.Item(fam2, row_index).Value))))
            Catch ex As Exception

            End Try

            d3 = Nothing
            Try
                d3 = CDate(IIf(DataGridView1.Item(fam3, row_index).Value Is Nothing, Nothing, UCase(Trim(DataGridView1.Item(fam3, row_index).Value))))
            Catch ex As Exception

            End Try

            Try
                ' "ДА" and "1" give 1, while "НЕТ", "0", any other text and a failed read all give
                ' 0.
                Select Case UCase(DataGridView1.Item(sig_crit1, row_index).Value)
                    Case "НЕТ"
                        s_c1 = 0
                    Case "ДА"
                        s_c1 = 1
                    Case "0"
                        s_c1 = 0
                    Case "1"
                        s_c1 = 1
                    Case Else
                        s_c1 = 0
                End Select
            Catch ex As Exception
                s_c1 = 0
            End Try

            s_c2 = ""
            Try
                s_c2 = IIf(DataGridView1.Item(sig_crit2, row_index).Value Is Nothing, "", UCase(Trim(DataGridView1.Item(sig_crit2, row_index).Value)))
            Catch ex As Exception

            End Try

            r1 = ""
            Try
                r1 = IIf(DataGridView1.Item(razmer1, row_index).Value Is Nothing, "", UCase(Trim(DataGridView1.Item(razmer1, row_index).Value)))
            Catch ex As Exception

            End Try

            razm2 = ""
            Try
                ' A decimal comma becomes a dot, so "12,5" becomes "12.5", which SqlNumber then
                ' accepts under the invariant culture.
                razm2 = IIf(DataGridView1.Item(razmer2, row_index).Value Is Nothing, "", Replace$((UCase(Trim(DataGridView1.Item(razmer2, row_index).Value))), ",", "."))
            Catch ex As Exception

            End Try

            c_k = ""
            Try
                c_k = IIf(DataGridView1.Item(kod_edizm_col, row_index).Value Is Nothing, "", UCase(Trim(DataGridView1.Item(kod_edizm_col, row_index).Value)))
            Catch ex As Exception

            End Try

            Try
                ' Uses the same mapping as the first flag: "ДА" or "1" gives 1, and everything
                ' else gives 0.
                Select Case UCase(DataGridView1.Item(monetizaciya, row_index).Value)
                    Case "НЕТ"
                        s_c22 = 0
                    Case "ДА"
                        s_c22 = 1
                    Case "1"
                        s_c22 = 1
                    Case "0"
                        s_c22 = 0
                    Case Else
                        s_c22 = 0
                End Select
            Catch ex As Exception
                s_c22 = 0
            End Try

            razmU3 = ""
            Try
                razmU3 = IIf(DataGridView1.Item(content_col, row_index).Value Is Nothing, "", UCase(Trim(DataGridView1.Item(content_col, row_index).Value)))
            Catch ex As Exception

            End Try

            razmU4 = ""
            Try
                razmU4 = IIf(DataGridView1.Item(comment_col, row_index).Value Is Nothing, "", UCase(Trim(DataGridView1.Item(comment_col, row_index).Value)))
            Catch ex As Exception

            End Try


            ' This is a comma-separated text copy of the row. The copy from the row that triggers
            ' a flush is passed as the second argument of that flush's insert_zapros calls.
            next_string = s_1 & ", " & s_2 & ", '" & id_f & "', '" & id_post & "', '" & d1 & "', '" & d2 & "', '" & d3 & "', " & s_c1 & ", '" & _
            s_c2 & "', '" & r1 & "', '" & razm2 & "', " & s_c22 & ", '" & razmU3 & "', '" & razmU4 & ";"
            'проверка заполненности строки (последоватлеьности)
            If s_1 = "" And s_2 = "" Then
            Else
                ' Rows are sent as multi-row INSERT statements of up to 100 rows. A counter value
                ' of 1 opens new statements, other values append a tuple, and 100 appends, flushes
                ' and resets the counter so the next row opens fresh statements. Only rows kept
                ' are counted, so a skipped row never opens or joins a statement.
                'счетчик строк
                i_s = i_s + 1
                Select Case i_s
                    Case 1
                        ' Dates go into the SQL as quoted text in the current culture's date
                        ' format, or as null while still Date.MinValue. Text goes through SqlText
                        ' and the amount through SqlNumber, whose FormatException for an empty or
                        ' non-numeric amount is not caught here. Every tuple also carries
                        ' global_kod_postav as kod_post.
                        next_string_3 = "insert into fakt_nazn(id, lmszid, categoryID, decision_date, dateStart, dateFinish, usingSign, criteria, formCode, amount, maesuryCode, monetization, content, comment, kod_post) values('" & _
                                     id_2 & "', '" & SqlText(id_f) & "', '" & _
                                    SqlText(id_post) & "', " & IIf(d1 = Date.MinValue, "null", "'" & d1 & "'") & ", " & IIf(d2 = Date.MinValue, "null", "'" & d2 & "'") & ", " & IIf(d3 = Date.MinValue, "null", "'" & d3 & "'") & ", " & _
                                    s_c1 & ", '" & SqlText(s_c2) & "', '" & SqlText(r1) & "', " & SqlNumber(razm2) & ", '" & SqlText(c_k) & "', " & _
                                    s_c22 & ", '" & SqlText(razmU3) & "', '" & SqlText(razmU4) & "', '" & SqlText(global_kod_postav) & "')"

                        next_str = "insert into recipient(id_fakt, snils) values('" & id_2 & "', '" & Trim(s_1) & "')"
                        k = 0
                        ' s_2 holds only digits, dashes and a space, so the split yields the whole
                        ' value as one item. An empty s_2 still yields one empty item, so each
                        ' kept row adds one reason tuple.
                        For Each item In Split(s_2, ",")
                            If k = 0 Then
                                next_string_2 = "insert into reason(id_fakt, snils) values('" & id_2 & "', '" & Trim(item) & "') "
                                k = k + 1
                            Else
                                next_string_2 = next_string_2 & ", ('" & id_2 & "', '" & Trim(item) & "') "
                            End If
                        Next

                        ' A batch opened on the very last grid row is sent at once, and i_s is
                        ' reset so the check after the Select does not send it again.
                        If row_index = DataGridView1.RowCount - 1 Then
                            insert_zapros(next_string_3, next_string)
                            insert_zapros(next_string_2, next_string)
                            insert_zapros(next_str, next_string)
                            i_s = 0
                            ProgressBar1.Value = ii
                            Application.DoEvents()
                        End If
                        Continue For

                    ' Kept rows 1 to 100 go out together, and kept row 101 finds i_s = 1 and opens
                    ' new statements.
                    Case 100
                        next_string_3 = next_string_3 & ", ('" & id_2 & "', '" & _
                                    SqlText(id_f) & "', '" & _
                                    SqlText(id_post) & "', " & IIf(d1 = Date.MinValue, "null", "'" & d1 & "'") & ", " & IIf(d2 = Date.MinValue, "null", "'" & d2 & "'") & ", " & IIf(d3 = Date.MinValue, "null", "'" & d3 & "'") & ", " & _
                                    s_c1 & ", '" & SqlText(s_c2) & "', '" & SqlText(r1) & "', " & SqlNumber(razm2) & ", '" & SqlText(c_k) & "', " & _
                                    s_c22 & ", '" & SqlText(razmU3) & "', '" & SqlText(razmU4) & "', '" & SqlText(global_kod_postav) & "')"
                        next_str = next_str & ", ('" & id_2 & "', '" & s_1 & "')"
                        For Each item In Split(s_2, ",")
                            next_string_2 = next_string_2 & ", ('" & id_2 & "', '" & Trim(item) & "') "
                        Next
                        ' fakt_nazn is sent before reason and recipient, each as one statement per
                        ' batch.
                        insert_zapros(next_string_3, next_string)
                        insert_zapros(next_string_2, next_string)
                        insert_zapros(next_str, next_string)
                        i_s = 0
                        ' ii counts grid rows, skipped ones included, so the bar jumps to the grid
                        ' position of the flushing row. DoEvents lets the form repaint between
                        ' batches.
                        ProgressBar1.Value = ii
                        Application.DoEvents()
                        Continue For
                    Case Else
                        next_string_3 = next_string_3 & ", ('" & id_2 & "', '" & _
                                    SqlText(id_f) & "', '" & _
                                    SqlText(id_post) & "', " & IIf(d1 = Date.MinValue, "null", "'" & d1 & "'") & ", " & IIf(d2 = Date.MinValue, "null", "'" & d2 & "'") & ", " & IIf(d3 = Date.MinValue, "null", "'" & d3 & "'") & ", " & _
                                    s_c1 & ", '" & SqlText(s_c2) & "', '" & SqlText(r1) & "', " & SqlNumber(razm2) & ", '" & SqlText(c_k) & "', " & _
                                    s_c22 & ", '" & SqlText(razmU3) & "', '" & SqlText(razmU4) & "', '" & SqlText(global_kod_postav) & "')"
                        next_str = next_str & ", ('" & id_2 & "', '" & s_1 & "')"
                        For Each item In Split(s_2, ",")
                            next_string_2 = next_string_2 & ", ('" & id_2 & "', '" & Trim(item) & "') "
                        Next
                End Select

            End If
1:
            ' The final partial batch is flushed on the last grid row, skipped or not, when the
            ' counter shows rows not yet sent.
            If row_index = DataGridView1.RowCount - 1 And i_s > 0 Then
                insert_zapros(next_string_3, next_string)
                insert_zapros(next_string_2, next_string)
                insert_zapros(next_str, next_string)
                i_s = 0
                ProgressBar1.Value = ii
                Application.DoEvents()
            End If

        Next
        ' The message points to import_doc_error_log.CSV in the current directory, and is shown
        ' only when err was raised above zero during the run.
        If err > 0 Then MessageBox.Show("Ошибка при импорте данных. Имеются не загруженные строки, описание ошибки записано в протокол ошибок " + My.Computer.FileSystem.CurrentDirectory + "\import_doc_error_log.CSV")
    End Sub
    ''' <summary>
    ''' Replaces the SQL text of the adapter's insert command and runs it through the adapter's
    ''' Insert, so any statement passed here is executed as given. The dat argument is not read.
    ''' </summary>
    Sub insert_zapros(zapros As String, dat As String)

        AnketaTableAdapter.Adapter.InsertCommand.CommandText = zapros
        AnketaTableAdapter.Insert()

    End Sub

    ''' <summary>
    ''' Doubles single quotes so the value stays inside a quoted SQL literal, for example O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Accepts text that parses as a finite number in the invariant culture, such as "12.5" or
    ''' "1e3". Empty text, "12,5", NaN or infinity throw a FormatException.
    ''' </summary>
    Private Function SqlNumber(ByVal value As String) As String
        Dim n As Double
        If Not Double.TryParse(value, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, n) _
            OrElse Double.IsNaN(n) OrElse Double.IsInfinity(n) Then
            Throw New FormatException("Недопустимое значение размера МСЗ: " & value)
        End If
        ' The check only rejects, and the caller's original text, not a reformatted n, goes into
        ' the SQL.
        Return value
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' ComboBox1 to ComboBox14 must each have text before the import starts.
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboBox3.Text = "" Or ComboBox4.Text = "" Or ComboBox5.Text = "" Or _
        ComboBox6.Text = "" Or ComboBox7.Text = "" Or ComboBox8.Text = "" Or ComboBox9.Text = "" Or ComboBox10.Text = "" Or ComboBox11.Text = "" Or _
        ComboBox12.Text = "" Or ComboBox13.Text = "" Or ComboBox14.Text = "" Then
            MessageBox.Show("Не выполнено сопоставление данных. Все поля обязательно должны быть сопоставлены с импортируемой таблицей.", "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim kol As Integer
            Try
                ' zag2 sets kol by reference, and the message shows that value.
                zag2(kol)
                Application.DoEvents()
                MessageBox.Show("Загрузка данных завершена. Загружено " + kol.ToString + " записей.", "ЗАГРУЗКА ДАННЫХ", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' The form closes only after a successful run. After a failure it stays open with
                ' the error shown.
                Me.Close()

            Catch ex As Exception
                ' The message shows the whole exception text, including its stack trace.
                MessageBox.Show("Ошибка при загрузке данных: " + ex.ToString, "ОШИБКА ЗАГРУЗКИ ДАННЫХ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            'обновляем привязку анкет и причин если есть соответсвие снилса
            AnketaTableAdapter.Adapter.InsertCommand.CommandText = "UPDATE reason SET id_anketa = (SELECT n FROM anketa AS a WHERE reason.snils = a.snils)"
            ' Runs after the Try, whether the import succeeded or failed. Each UPDATE sets
            ' id_anketa on every row of its table to the n of the anketa row with the same snils,
            ' or to null when no anketa row matches.
            AnketaTableAdapter.Insert()
            AnketaTableAdapter.Adapter.InsertCommand.CommandText = "UPDATE recipient SET id_anketa = (SELECT n FROM anketa AS a WHERE recipient.snils = a.snils)"
            AnketaTableAdapter.Insert()

        End If
    End Sub

End Class
