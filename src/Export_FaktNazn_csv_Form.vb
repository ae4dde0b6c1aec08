''' <summary>
''' Exports the facts loaded for the current supplier code to a semicolon-separated CSV file in the
''' Windows-1251 code page, one line per fact. On load, the form fills both datasets, suggests a
''' file name and, once the user confirms a path, calls vig and closes. vig reads each fact row from
''' FaktViewDataGridView and flattens the identity document, dates, flags and amounts into text. For
''' each fact, it filters ReasonViewBindingSource to that fact's id and joins the linked persons
''' from ReasonViewDataGridView into one field. The reason grid therefore has to reflect the filter
''' before it is read.
''' </summary>
Public Class Export_FaktNazn_csv_Form
    Dim err_id As String

    ''' <summary>
    ''' ReasonView is filled without a parameter, and FaktView only for global_kod_postav; the
    ''' export later narrows ReasonView per fact. If the dialog is cancelled, nothing is written and
    ''' the form stays open.
    ''' </summary>
    Private Sub Export_FaktNazn_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ReasonViewTableAdapter.Fill(Me.FaktNaznDataSet.ReasonView)
        Me.FaktViewTableAdapter.Fill(Me.FaktNaznDataSet.FaktView, global_kod_postav)
        ' The default name is built from two globals, so values X and 7 give "X_10.06.S_7.csv".
        SaveFileDialog1.FileName = global_kod_postav & "_10.06.S_" & global_number_export & ".csv"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            vig(SaveFileDialog1.FileName)
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Reads cells by row index from the grids, so it depends on each grid showing its binding
    ''' source's rows in the same order.
    ''' </summary>
    Sub vig(ByVal file As String)
        Dim sum As String
        Dim soderz As String
        Dim comment As String
        Dim i_use_sn As String
        Dim nuzh As String
        Dim kriter As String
        Dim kod_form_pred As String
        Dim ii As Integer
        Dim decision_date As String
        Dim dateStart As String
        Dim dateFinish As String
        Dim LMSZID As String
        Dim categoryID As String
        Dim snils As String
        Dim fa As String
        Dim im As String
        Dim ot As String
        Dim pol As String
        Dim dr As String
        Dim dec_num As String
        Dim pas_as_str As String
        Dim vid_dok_str As String
        Dim nomer2 As String
        Dim data_vyd2 As String
        Dim kem2 As String
        Dim seria As String
        Dim nomer As String
        Dim data_vyd As String
        Dim kem As String
        Dim dokument_pr As String
        Dim str_osn As String
        Dim snils2 As String
        Dim fa2 As String
        Dim im2 As String
        Dim ot2 As String
        Dim pol2 As String
        Dim dr2 As String
        Dim ii_dom As String
        Try
            ' WriteAllText replaces any existing file with the header line, and every row after it
            ' is appended.
            System.IO.File.WriteAllText(file, "Идентификатор; СНИЛС получателя; Фамилия полу-ля; Имя пол-ля; Отчество пол-ля; Пол пол-ля; Дата рождения пол-ля; Документ пол-ля; Правообладатель; Дата решения; Дата назначения; Дата окончания; Признак использования нуждаемости; Критерии нуждаемости; Форма предоставления; Размер; Еденица измерения; Монетизация; Содержание; Комментарий" & vbNewLine, System.Text.Encoding.GetEncoding(1251))

            ' Each fact row becomes exactly one output line; with zero facts, only the header is
            ' written.
            For i = 0 To FaktViewBindingSource.Count - 1

                dec_num = FaktViewDataGridView.Item("id", i).Value
                snils = FaktViewDataGridView.Item("snils", i).Value
                fa = FaktViewDataGridView.Item("fa", i).Value
                im = FaktViewDataGridView.Item("im", i).Value
                ot = FaktViewDataGridView.Item("ot", i).Value
                pol = ""
                ' Only the first letter is checked, after upper-casing: Cyrillic "М" gives Male,
                ' "Ж" gives Female, and anything else leaves the field empty.
                Select Case UCase(Microsoft.VisualBasic.Left(FaktViewDataGridView.Item("pol", i).Value, 1))
                    Case "М"
                        pol = "Male"
                    Case "Ж"
                        pol = "Female"
                End Select
                ' All dates are written as yyyy-MM-dd, so a birth date of 5 March 1990 becomes
                ' "1990-03-05".
                dr = Format(FaktViewDataGridView.Item("dr", i).Value, "yyyy-MM-dd")
                dokument_pr = ""
                ' The three document checks run in order and each overwrites dokument_pr. If a row
                ' has both a Russian passport and a birth certificate, the birth certificate text
                ' is kept, and a foreign passport beats both. A row with none leaves the field
                ' empty.
                If Not IsDBNull(FaktViewDataGridView.Item("pas_nomer", i).Value) AndAlso FaktViewDataGridView.Item("pas_nomer", i).Value <> "" Then
                    pas_as_str = "Паспорт РФ: " & FaktViewDataGridView.Item("pas_seria", i).Value
                    nomer = FaktViewDataGridView.Item("pas_nomer", i).Value
                    data_vyd = Format(FaktViewDataGridView.Item("pas_date", i).Value, "yyyy-MM-dd")
                    kem = FaktViewDataGridView.Item("pas_organ", i).Value
                    dokument_pr = "Паспорт РФ: " & pas_as_str & " №" & nomer & " выдан " & data_vyd & " " & kem
                End If
                If Not IsDBNull(FaktViewDataGridView.Item("rogd_nomer", i).Value) AndAlso FaktViewDataGridView.Item("rogd_nomer", i).Value <> "" Then
                    vid_dok_str = "Св. о рожд: " & FaktViewDataGridView.Item("rogd_seria", i).Value
                    nomer2 = FaktViewDataGridView.Item("rogd_nomer", i).Value
                    data_vyd2 = Format(FaktViewDataGridView.Item("rogd_date", i).Value, "yyyy-MM-dd")
                    kem2 = FaktViewDataGridView.Item("rogd_organ", i).Value
                    dokument_pr = "Свид. о рожд.: " & vid_dok_str & " №" & nomer2 & " выдан " & data_vyd2 & " " & kem2
                End If
                If Not IsDBNull(FaktViewDataGridView.Item("in_nomer", i).Value) AndAlso FaktViewDataGridView.Item("in_nomer", i).Value <> "" Then
                    seria = "Паспорт ин. гр.: " & FaktViewDataGridView.Item("in_nomer", i).Value
                    data_vyd = Format(FaktViewDataGridView.Item("in_date", i).Value, "yyyy-MM-dd")
                    kem = FaktViewDataGridView.Item("in_organ", i).Value
                    dokument_pr = "Паспорт ин. гр.: №" & seria & " выдан " & data_vyd & " " & kem
                End If
                str_osn = ""
                ' Narrowing the binding source changes which rows ReasonViewDataGridView shows, so
                ' the inner loop reads only persons whose id_fakt equals this fact's id.
                ReasonViewBindingSource.Filter = "id_fakt = '" & FaktViewDataGridView.Item("id", i).Value & "'"
                If ReasonViewBindingSource.Count > 0 Then
                    For ii = 0 To ReasonViewBindingSource.Count - 1
                        snils2 = ReasonViewDataGridView.Item("snils2", ii).Value
                        fa2 = ReasonViewDataGridView.Item("fa2", ii).Value
                        im2 = ReasonViewDataGridView.Item("im2", ii).Value
                        ot2 = ReasonViewDataGridView.Item("ot2", ii).Value
                        Select Case UCase(Microsoft.VisualBasic.Left(ReasonViewDataGridView.Item("pol2", ii).Value, 1))
                            Case "М"
                                pol2 = "Male"
                            Case "Ж"
                                pol2 = "Female"
                        End Select
                        dr2 = Format(ReasonViewDataGridView.Item("dr2", ii).Value, "yyyy-MM-dd")
                        ' Entries are numbered from 1 and each ends in ", ", so two linked persons
                        ' give "1) … , 2) … , " with a trailing separator.
                        str_osn = str_osn & Trim((ii + 1).ToString) & ") " & snils2 & " " & fa2 & " " & im2 & " " & ot2 & " " & dr2 & ", "
                    Next
                End If
                'LMSZ
                LMSZID = FaktViewDataGridView.Item("lmszid", i).Value
                'категория МСЗ
                categoryID = FaktViewDataGridView.Item("categoryid", i).Value
                decision_date = Format(FaktViewDataGridView.Item("decision_date", i).Value, "yyyy-MM-dd")
                dateStart = Format(FaktViewDataGridView.Item("dateStart", i).Value, "yyyy-MM-dd")
                ' An empty finish date is written as an empty field rather than a formatted null.
                If Not IsDBNull(FaktViewDataGridView.Item("dateFinish", i).Value) Then dateFinish = Format(FaktViewDataGridView.Item("dateFinish", i).Value, "yyyy-MM-dd") Else dateFinish = ""
                ' The two boolean columns are written as "1" or "0".
                Select Case FaktViewDataGridView.Item("usingSign", i).Value
                    Case True
                        i_use_sn = "1"
                    Case False
                        i_use_sn = "0"
                End Select
                If Not IsDBNull(FaktViewDataGridView.Item("criteria", i).Value) Then kriter = FaktViewDataGridView.Item("criteria", i).Value Else kriter = ""
                kod_form_pred = FaktViewDataGridView.Item("formCode", i).Value
                sum = FaktViewDataGridView.Item("amount", i).Value
                soderz = FaktViewDataGridView.Item("measuryCode", i).Value
                Select Case FaktViewDataGridView.Item("monetization", i).Value
                    Case True
                        ii_dom = "1"
                    Case False
                        ii_dom = "0"
                End Select
                If Not IsDBNull(FaktViewDataGridView.Item("comment", i).Value) Then comment = FaktViewDataGridView.Item("comment", i).Value Else comment = ""
                If Not IsDBNull(FaktViewDataGridView.Item("content", i).Value) Then nuzh = FaktViewDataGridView.Item("content", i).Value Else nuzh = ""
                ' Fields are joined with ";" in the header's order, and the file is reopened and
                ' appended to for every row.
                System.IO.File.AppendAllText(file, dec_num & ";" & snils & ";" & fa & ";" & im & ";" & ot & ";" & pol & ";" & dr & ";" & dokument_pr & ";" & str_osn & ";" & decision_date & ";" & dateStart & ";" & dateFinish & ";" & i_use_sn & ";" & kriter & ";" & kod_form_pred & ";" & sum & ";" & soderz & ";" & ii_dom & ";" & nuzh & ";" & comment & "" & vbNewLine, System.Text.Encoding.GetEncoding(1251))
            Next
            ' Shown only after every row has been appended.
            MsgBox("Выгрузка успешно произведена.")
        Catch ex As Exception
            ' Any exception ends the export at that row, and the lines already appended stay in
            ' the file.
            MessageBox.Show("Ошибка при выгрузке локальной меры " + err_id + ": " + ex.ToString(), "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
