''' <summary>
''' Shared across all forms for the whole run; unassigned String fields are Nothing and
''' fakt_id_anketa starts at 0.
''' </summary>
Module FaktModule
    Public fakt_snils As String 'ключевой фильтр снилсу
    Public fakt_fam As String 'ключевой фильтр по ФИО
    Public fakt_im As String 'ключевой фильтр по ФИО
    Public fakt_ot As String 'ключевой фильтр по ФИО
    Public fakt_dr As String 'ключевой фильтр по ФИО
    Public global_id_anketa As String 'ключевой фильтр
    Public global_id_LMSZ As String 'ключевой фильтр
    Public fakt_id_anketa As Integer 'ключевой фильтр
    Public select_LMSZ As String 'выбираем код ЛМСЗ
    Public select_ed_izm As String 'выбираем код ЕДИЗМ
    Public global_kod_postav_anketa As String 'ключевой фильтр
    Public global_kod_postav_full As String 'ключевой фильтр  15.2.1.1.1.1.xxxx
End Module
