''' <summary>
''' One copy per process: a value set by one screen stays visible to every other until overwritten,
''' and String fields start as Nothing.
''' </summary>
Module Loc_Module
    Public Kl_period_pred As String 'промежуточная переменная для классификатора периодов 
    Public select_code_MSZ As String 'промежуточная переменная для выбираемого экрана
    Public select_rubricator As String 'промежуточная переменная для выбираемого экрана
    Public select_form As String 'промежуточная переменная для выбираемого экрана
    Public select_level_NPA As String 'промежуточная переменная для выбираемого экрана
    Public select_ist_fin As String 'промежуточная переменная для выбираемого экрана
    Public select_kateg As String 'промежуточная переменная для выбираемого экрана
    Public select_local_category As String 'промежуточная переменная для выбираемого экрана
    Public global_re As String 'промежуточная переменная для редактирования\вставки
    Public global_number_export As String '0- в excel 1-в Word  2-в Json 3-в Word #15.2.1.7.1 ЭГИССО. ТР. Спр. Алгоритм загрузки ЕПСНП
    Public global_kod_postav As String 'ключевой фильтр

    ''' <summary>
    ''' Shared by every form, so each insert or update sees whatever was written last.
    ''' </summary>
    Public GLOBAL_ID As String 'универсальный ключ для вставки\обновления строки

    Public report As String
End Module
