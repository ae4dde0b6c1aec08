''' <summary>
''' Values shared by the screens: the chosen supplier, and the file being processed with its import settings.
''' </summary>
Module Egisso_Modul
    Public id_postav As String 'id выбранного поставщика (Postav.id)
    Public kod_postav As String 'код поставщика
    Public kod_region As String 'код региона поставщика
    Public name_posatv As String 'наименование поставщика
    Public number_export As String 'номер выгрузки
    Public gl_snils As String 'ключевой фильтр по СНИЛС
    Public form_file As Integer '1 - файл Excel, иначе CSV
    Public arhiv As Integer '1 - в файле уже есть колонки SNILS, FA, IM, OT, POL, GOROD, RAION, OBLAST, STRANA, DR, VEDOM
    Public vedom As String 'ведомство по умолчанию
    Public file As String 'обрабатываемый файл
    Public err As Integer 'счетчик ошибок
    Public datat As DataTable 'не прошедшие сверку ответы

    ''' <summary>
    ''' Loads the first sheet of the spreadsheet named by file (.xls, .xlsx) into the grid: one column per
    ''' header cell, named by its text, then a grid row per sheet row.
    ''' </summary>
    Public Sub OpenSheet(ByVal grid As DataGridView)
        Using stream = IO.File.Open(file, IO.FileMode.Open, IO.FileAccess.Read)
            Using reader = ExcelDataReader.ExcelReaderFactory.CreateReader(stream)
                Dim header As Boolean = True
                Do While reader.Read()
                    Dim cells(reader.FieldCount - 1) As Object
                    For i = 0 To reader.FieldCount - 1
                        cells(i) = Convert.ToString(reader.GetValue(i))
                    Next
                    Fill_grid(grid, cells, header)
                    header = False
                Loop
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Loads the ";"-separated text in code page 1251 named by file into the grid, the first line naming the columns.
    ''' </summary>
    Public Sub OpenCSV(ByVal grid As DataGridView)
        Dim header As Boolean = True
        For Each line In IO.File.ReadAllLines(file, System.Text.Encoding.GetEncoding(1251))
            If line.Trim() <> "" Then
                Fill_grid(grid, line.Split(";"c), header)
                header = False
            End If
        Next
    End Sub

    Private Sub Fill_grid(ByVal grid As DataGridView, ByVal cells As Object(), ByVal header As Boolean)
        If header Then
            grid.Columns.Clear()
            For Each name In cells
                grid.Columns.Add(CStr(name).Trim(), CStr(name).Trim())
            Next
        Else
            ReDim Preserve cells(grid.ColumnCount - 1)
            ' An empty cell is left without a value, as the import forms test empty cells with Is Nothing.
            For i = 0 To cells.Length - 1
                If CStr(cells(i)) = "" Then cells(i) = Nothing
            Next
            grid.Rows.Add(cells)
        End If
    End Sub

    ''' <summary>
    ''' Brackets the wildcards and brackets of a search text, so a filter's LIKE matches them literally.
    ''' </summary>
    Public Function EscapeLike(ByVal value As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(value, "[*%\[\]]", "[$0]")
    End Function
End Module
