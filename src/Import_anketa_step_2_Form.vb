''' <summary>
''' Maps the columns of a loaded spreadsheet or CSV onto person-record fields and bulk-inserts the
''' rows into the anketa table. On load the grid is filled and the eleven combo boxes get either
''' fixed column names or the grid's own column names. Button2 checks the mapping, then zag2 reads
''' each row, normalises and quote-escapes the values, and sends INSERT statements in transactional
''' batches through insert_zapros. insert_zapros shares the global err counter with zag2 and writes
''' failures to import_error_log.CSV. After the import, duplicates are removed for id_postav and
''' recipient and reason rows are linked to anketa by SNILS.
''' </summary>
Public Class Import_anketa_step_2_Form

    ''' <summary>
    ''' Runs on every activation, so the form is placed back under Main_Parent each time it gains
    ''' focus.
    ''' </summary>
    Private Sub Import_step_2_Form_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.MdiParent = Main_Parent
    End Sub

    ''' <summary>
    ''' The global form_file picks the reader: 1 loads a sheet, any other value loads a CSV.
    ''' </summary>
    Private Sub Import_step_2_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If form_file = 1 Then
            Call EGISSO_assistant.OpenSheet(Me.DataGridView1)
        Else
            Call EGISSO_assistant.OpenCSV(Me.DataGridView1)
        End If
        ' In archive mode the combos only get fixed texts and no items, so the grid must contain
        ' columns with exactly these names for the lookups in zag2 to find them.
        If arhiv = 1 Then
            Me.ComboBox1.Text = "SNILS"
            Me.ComboBox2.Text = "FA"
            Me.ComboBox3.Text = "IM"
            Me.ComboBox4.Text = "OT"
            Me.ComboBox5.Text = "POL"
            Me.ComboBox6.Text = "GOROD"
            Me.ComboBox7.Text = "RAION"
            Me.ComboBox8.Text = "OBLAST"
            Me.ComboBox9.Text = "STRANA"
            Me.ComboBox10.Text = "DR"
            Me.ComboBox11.Text = "VEDOM"
        Else
            ' Each combo gets every grid column name, so the user can map any column to any field.
            Dim column As Object
            For Each column In Me.DataGridView1.Columns
                Me.ComboBox1.Items.Add(column.name.ToString)
                Me.ComboBox2.Items.Add(column.name.ToString)
                Me.ComboBox3.Items.Add(column.name.ToString)
                Me.ComboBox4.Items.Add(column.name.ToString)
                Me.ComboBox5.Items.Add(column.name.ToString)
                Me.ComboBox6.Items.Add(column.name.ToString)
                Me.ComboBox7.Items.Add(column.name.ToString)
                Me.ComboBox8.Items.Add(column.name.ToString)
                Me.ComboBox9.Items.Add(column.name.ToString)
                Me.ComboBox10.Items.Add(column.name.ToString)
                Me.ComboBox11.Items.Add(column.name.ToString)
            Next
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Form1.Visible = True
    End Sub

    Dim t1 As String
    Dim t2 As String

    ''' <summary>
    ''' Builds one INSERT per grid row and flushes batches of 300, leaving the number of rows
    ''' processed in kol. A combo whose text names no grid column makes the cell lookup throw; the
    ''' Try blocks catch this and the field stays empty.
    ''' </summary>
    Sub zag2(ByRef kol As Integer)
        Dim t_snils As String
        Dim t_fa As String
        Dim t_im As String
        Dim t_ot As String
        Dim t_pol As String
        Dim t_dr As Date
        Dim t_gorod As String
        Dim t_raion As String
        Dim t_oblast As String
        Dim t_strana As String
        Dim t_vedom As String
        Dim dat As String
        Dim t_snils1 As String
        Dim t_fa1 As String
        Dim t_im1 As String
        Dim t_ot1 As String
        Dim t_pol1 As String
        Dim t_dr1 As String
        Dim t_gorod1 As String
        Dim t_raion1 As String
        Dim t_oblast1 As String
        Dim t_strana1 As String
        Dim t_vedom1 As String

        t1 = Now.ToString
        t_snils = ""
        t_fa = ""
        t_im = ""
        t_ot = ""
        t_pol = ""
        t_dr = Nothing
        t_gorod = ""
        t_raion = ""
        t_oblast = ""
        t_strana = ""
        t_vedom = ""
        dat = ""

        t_snils1 = Me.ComboBox1.Text
        t_fa1 = Me.ComboBox2.Text
        t_im1 = Me.ComboBox3.Text
        t_ot1 = Me.ComboBox4.Text
        t_pol1 = Me.ComboBox5.Text
        t_gorod1 = Me.ComboBox6.Text
        t_raion1 = Me.ComboBox7.Text
        t_oblast1 = Me.ComboBox8.Text
        t_strana1 = Me.ComboBox9.Text
        t_dr1 = Me.ComboBox10.Text
        t_vedom1 = Me.ComboBox11.Text

        ' err is global and is incremented by insert_zapros. Resetting it here limits the report
        ' after the loop to this import.
        err = 0
        Dim n As Integer = 0

        Dim zapros1 As String = ""
        Dim zapros As String = ""
        Dim i As Integer = 0

        ' i counts the rows in the current batch, while i1 is the absolute row index used for cell
        ' access and progress.
        Me.ProgressBar1.Maximum = Me.DataGridView1.RowCount
        For i1 = 0 To (Me.DataGridView1.RowCount - 1)
            i = i + 1
            t_snils = ""
            Try
                If Not IsNothing(Me.DataGridView1.Item(t_snils1, i1).value) Then
                    Dim sn As String
                    ' Only values that can be enumerated, such as strings, are walked character by
                    ' character. For any other value the cast throws and SNILS stays empty.
                    For Each sn In CType(Me.DataGridView1.Item(t_snils1, i1).value, System.Collections.IEnumerable)
                        If IsNumeric(sn) Then
                            t_snils = t_snils + sn
                        End If
                    Next
                    ' Keeps the digits and formats them as 3-3-3 space 2: "123 456 789 01" gives
                    ' "12345678901" and then "123-456-789 01". Shorter digit runs give shorter
                    ' parts, and a value with no digits still produces the separators.
                    t_snils = Microsoft.VisualBasic.Left(t_snils, 3) & "-" _
                            & Mid(t_snils, 4, 3) & "-" _
                            & Mid(t_snils, 7, 3) & " " _
                            & Mid(t_snils, 10, 2)
                End If
            Catch ex As Exception

            End Try
            t_fa = ""
            Try
                ' Text fields are trimmed and upper-cased. A missing cell or a failed conversion
                ' leaves "".
                t_fa = IIf(Me.DataGridView1.Item(t_fa1, i1).value Is Nothing, "", UCase(Trim(CType(Me.DataGridView1.Item(t_fa1, i1).value, String))))
            Catch ex As Exception

            End Try
            t_im = ""
            Try
                t_im = IIf(Me.DataGridView1.Item(t_im1, i1).value Is Nothing, "", UCase(Trim(CType(Me.DataGridView1.Item(t_im1, i1).value, String))))
            Catch ex As Exception

            End Try
            t_ot = ""
            Try
                t_ot = IIf(Me.DataGridView1.Item(t_ot1, i1).value Is Nothing, "", UCase(Trim(CType(Me.DataGridView1.Item(t_ot1, i1).value, String))))
            Catch ex As Exception

            End Try
            t_pol = ""
            Try
                t_pol = IIf(Me.DataGridView1.Item(t_pol1, i1).value Is Nothing, "", UCase(Trim(CType(Me.DataGridView1.Item(t_pol1, i1).value, String))))
            Catch ex As Exception

            End Try
            t_dr = Nothing
            Try
                ' Only a cell that IsDate accepts is kept as a date. Otherwise the Date default
                ' applies, and any exception here leaves that default too.
                t_dr = IIf(Not (IsDate(Me.DataGridView1.Item(t_dr1, i1).value)), Nothing, UCase(Trim(CType(Me.DataGridView1.Item(t_dr1, i1).value, String))))
                If t_dr = "" Then t_dr = Nothing
            Catch ex As Exception

            End Try
            t_gorod = ""
            Try
                t_gorod = IIf(Me.DataGridView1.Item(t_gorod1, i1).value Is Nothing, "", UCase(Trim(CType(Me.DataGridView1.Item(t_gorod1, i1).value, String))))
            Catch ex As Exception

            End Try
            t_raion = ""
            Try
                t_raion = IIf(Me.DataGridView1.Item(t_raion1, i1).value Is Nothing, "", UCase(Trim(CType(Me.DataGridView1.Item(t_raion1, i1).value, String))))
            Catch ex As Exception

            End Try
            t_oblast = ""
            Try
                t_oblast = IIf(Me.DataGridView1.Item(t_oblast1, i1).value Is Nothing, "", UCase(Trim(CType(Me.DataGridView1.Item(t_oblast1, i1).value, String))))
            Catch ex As Exception

            End Try
            t_strana = ""
            Try
                t_strana = IIf(Me.DataGridView1.Item(t_strana1, i1).value Is Nothing, "", UCase(Trim(CType(Me.DataGridView1.Item(t_strana1, i1).value, String))))
            Catch ex As Exception

            End Try
            t_vedom = ""
            Try
                t_vedom = IIf(Me.DataGridView1.Item(t_vedom1, i1).value Is Nothing, "", UCase(Trim(CType(Me.DataGridView1.Item(t_vedom1, i1).value, String))))
            Catch ex As Exception

            End Try

            ' Doubling single quotes keeps names such as O'Neil from ending the SQL string
            ' literal, because values are concatenated into the statement text.
            t_fa = Replace(t_fa, "'", "''")
            t_im = Replace(t_im, "'", "''")
            t_ot = Replace(t_ot, "'", "''")
            t_pol = Replace(t_pol, "'", "''")
            t_gorod = Replace(t_gorod, "'", "''")
            t_raion = Replace(t_raion, "'", "''")
            t_oblast = Replace(t_oblast, "'", "''")
            t_strana = Replace(t_strana, "'", "''")
            t_vedom = Replace(t_vedom, "'", "''")

            ' With 650 rows, batches go out at rows 300 and 600, and the last 50 are sent when i1
            ' reaches 649. With exactly 600 rows, the final row hits Case 300, so nothing remains
            ' for the last-row check.
            Select Case i
                Case 300
                    ' ident, verif and vibor start at 0, and id_postav is inserted unquoted. A
                    ' blank department cell falls back to the global vedom, with its quotes
                    ' escaped here.
                    zapros = zapros & " insert into anketa(SNILS, fa, im, ot, dr, pol, gorod, raion, oblast, strana, ident, verif, vibor, id_postav,vedom) values('" & t_snils & "', '" & _
                    t_fa & "', '" & _
                    t_im & "', '" & _
                    t_ot & "', '" & _
                    t_dr & "', '" & _
                    t_pol & "', '" & _
                    t_gorod & "', '" & _
                    t_raion & "', '" & _
                    t_oblast & "', '" & _
                    t_strana & "', " & _
                    "0, 0, 0, " & _
                    id_postav & "," & _
                    "'" & IIf(Trim(t_vedom).Length > 0, t_vedom, Replace(vedom, "'", "''")) & "'" & "); " _
                    & vbCr
                    ' The whole batch runs as one begin/commit script, so a failing statement
                    ' costs the entire batch, which is counted once in err.
                    Call insert_zapros("begin; " & zapros & " commit; ", dat)
                    zapros = ""
                    i = 0
                    Me.ProgressBar1.Value = i1
                    ' Lets the form repaint and the progress bar move once per batch during a long
                    ' loop.
                    System.Windows.Forms.Application.DoEvents()
                Case Else
                    zapros = zapros & " insert into anketa(SNILS, fa, im, ot, dr, pol, gorod, raion, oblast, strana, ident, verif, vibor, id_postav,vedom) values('" & t_snils & "', '" & _
                    t_fa & "', '" & _
                    t_im & "', '" & _
                    t_ot & "', '" & _
                    t_dr & "', '" & _
                    t_pol & "', '" & _
                    t_gorod & "', '" & _
                    t_raion & "', '" & _
                    t_oblast & "', '" & _
                    t_strana & "', " & _
                    "0, 0, 0, " & _
                    id_postav & "," & _
                    "'" & IIf(Trim(t_vedom).Length > 0, t_vedom, Replace(vedom, "'", "''")) & "'" & "); " _
                    & vbCr
                    ' The remainder after the last full batch is sent only when the final row is
                    ' reached. With zero rows the loop never runs and nothing is sent.
                    If i1 = (Me.DataGridView1.RowCount - 1) Then
                        Call insert_zapros("begin; " & zapros & " commit; ", dat)
                        zapros = ""
                    End If
                    Me.ProgressBar1.Value = i1

            End Select
            ' After the loop kol equals the row count, which Button2 reports as the number loaded.
            kol = i1 + 1
        Next i1
        ' The log path shown is the current directory because insert_zapros appends to a relative
        ' file name.
        If err > 0 Then
            MessageBox.Show("Ошибка при импорте данных. Строка проигнорирована, описание ошибки записано в протокол ошибок " & My.Computer.FileSystem.CurrentDirectory & "\" & "import_error_log.CSV")

        End If
    End Sub


    ''' <summary>
    ''' Reuses the table adapter's InsertCommand as a carrier for any SQL text, so UPDATE statements
    ''' go through it too. Exceptions never reach the caller: they only increment err and are
    ''' appended to the log in Windows-1251.
    ''' </summary>
    Sub insert_zapros(ByVal zapros As String, ByVal dat As String)
        Me.AnketaTableAdapter.Adapter.InsertCommand.CommandText = zapros


        Try
            Me.AnketaTableAdapter.Insert()
        Catch ex As Exception
            err = err + 1
            System.IO.File.AppendAllText("import_error_log.CSV", ex.ToString & vbCr, System.Text.Encoding.GetEncoding(1251))
        End Try



    End Sub
    ''' <summary>
    ''' Surname, name, patronymic and birth date (combos 2, 3, 4 and 10) must be mapped before
    ''' anything runs.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Me.ComboBox2.Text = "" Or
           Me.ComboBox3.Text = "" Or
           Me.ComboBox4.Text = "" Or
           Me.ComboBox10.Text = "" Then
            MsgBox("Не выполнено сопоставление основных данных. Фамилия, имя, отчетсво, дата рождения обязательны для заполнения.")
            Exit Sub
        End If
        Dim kolanketa As Integer
        Try
            Dim kol_dubl As Integer
            Dim text_mes As String
            ' Each unmapped field adds "NAME, ", and Left with Len - 2 drops the trailing comma
            ' and space before the list is shown.
            text_mes = IIf(Me.ComboBox1.Text = "", "СНИЛС, ", "") &
                IIf(Me.ComboBox2.Text = "", "ФАМИЛИЯ, ", "") &
                IIf(Me.ComboBox3.Text = "", "ИМЯ, ", "") &
                IIf(Me.ComboBox4.Text = "", "ОТЧЕСТВО, ", "") &
                IIf(Me.ComboBox5.Text = "", "ПОЛ, ", "") &
                IIf(Me.ComboBox10.Text = "", "ДАТА РОЖДЕНИЯ, ", "") &
                IIf(Me.ComboBox6.Text = "", "ГОРОД РОЖДЕНИЯ, ", "") &
                IIf(Me.ComboBox7.Text = "", "РАЙОН РОЖДЕНИЯ, ", "") &
                IIf(Me.ComboBox8.Text = "", "ОБЛАСТЬ РОЖДЕНИЯ, ", "") &
                IIf(Me.ComboBox9.Text = "", "СТРАНА РОЖДЕНИЯ, ", "") &
                IIf(Me.ComboBox11.Text = "", "ВЕДОМСТВО, ", "")

            If text_mes <> "" Then
                ' Answering No skips only zag2. The duplicate removal, linking and summary below
                ' still run, and kolanketa stays 0.
                If MessageBox.Show("ВНИМАНИЕ! Найдены поля не имеющие сопоставлений: " & Microsoft.VisualBasic.Left(text_mes, Microsoft.VisualBasic.Len(text_mes) - 2) & ". Продолжить импорт сведений без заполнения данных полей?", "ПРЕДУПРЕЖДЕНИЕ", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly, False) = Windows.Forms.DialogResult.Yes Then
                    zag2(kolanketa)
                End If
            Else
                zag2(kolanketa)

            End If

            System.Windows.Forms.Application.DoEvents()
            ' DeleteDouble returns the count it reports as duplicates removed for this supplier.
            kol_dubl = Me.AnketaTableAdapter.DeleteDouble(id_postav)
            ' These link updates go through insert_zapros, so their failures are logged and
            ' counted in err but never reach the Catch below, and no message reports them.
            Call insert_zapros("UPDATE recipient SET id_anketa = (SELECT n FROM anketa AS a WHERE recipient.snils = a.snils)", "dat")
            Call insert_zapros("UPDATE reason SET id_anketa = (SELECT n FROM anketa AS a WHERE reason.snils = a.snils)", "")
            MessageBox.Show("Загрузка данных завершена. Загружено  записей: " & kolanketa.ToString & ". Удалено дублей: " & kol_dubl.ToString, "ЗАГРУЗКА ДАННЫХ", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Me.Close()
            ANKETA_Form.Show()
        Catch ex As Exception
            ' Reached only by exceptions thrown outside insert_zapros. The links are retried
            ' directly, and any failure there is ignored, so the original error is still shown.
            Try
                Me.AnketaTableAdapter.Adapter.InsertCommand.CommandText = "UPDATE reason SET id_anketa = (SELECT n FROM anketa AS a WHERE reason.snils = a.snils)"
                Me.AnketaTableAdapter.Insert()
                Me.AnketaTableAdapter.Adapter.InsertCommand.CommandText = "UPDATE recipient SET id_anketa = (SELECT n FROM anketa AS a WHERE recipient.snils = a.snils)"
                Me.AnketaTableAdapter.Insert()
            Catch exp As Exception

            End Try
            MessageBox.Show("Ошибка при загрузке данных: " & ex.ToString, "ОШИБКА ЗАГРУЗКИ ДАННЫХ", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

End Class
