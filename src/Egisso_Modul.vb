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
End Module
