<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Parent
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ПоставщикиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.АнкетыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ФактыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЛМСЗToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СтатистикаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроверкаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СправочникиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СервисToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВыборПоставщикаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.КартотекаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ФактыНазначенияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЗагрузкаРеестра102ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЗагрузкаРеестра103ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВыгрузкаРеестраToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СтатистикаОтветовToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СтатистикаЗапросовToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроверкаЗапросовToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроверкаРеестровToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ФормыПредоставленияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ИсточникиФинансированияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.КатегорииМСЗToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПериодичностьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.КатегорииПолучателейToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.РубрикаторToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.УровниНПАToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СменаПароляToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.КонтрольДанныхToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОбновлениеБДToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПоставщикиToolStripMenuItem, Me.АнкетыToolStripMenuItem, Me.ФактыToolStripMenuItem, Me.ЛМСЗToolStripMenuItem, Me.СтатистикаToolStripMenuItem, Me.ПроверкаToolStripMenuItem, Me.СправочникиToolStripMenuItem, Me.СервисToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'ПоставщикиToolStripMenuItem
        '
        Me.ПоставщикиToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ВыборПоставщикаToolStripMenuItem})
        Me.ПоставщикиToolStripMenuItem.Name = "ПоставщикиToolStripMenuItem"
        Me.ПоставщикиToolStripMenuItem.Text = "Поставщики"
        '
        'ВыборПоставщикаToolStripMenuItem
        '
        Me.ВыборПоставщикаToolStripMenuItem.Name = "ВыборПоставщикаToolStripMenuItem"
        Me.ВыборПоставщикаToolStripMenuItem.Text = "Выбор поставщика"
        '
        'АнкетыToolStripMenuItem
        '
        Me.АнкетыToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.КартотекаToolStripMenuItem})
        Me.АнкетыToolStripMenuItem.Name = "АнкетыToolStripMenuItem"
        Me.АнкетыToolStripMenuItem.Text = "Застрахованные лица"
        '
        'КартотекаToolStripMenuItem
        '
        Me.КартотекаToolStripMenuItem.Name = "КартотекаToolStripMenuItem"
        Me.КартотекаToolStripMenuItem.Text = "Картотека застрахованных лиц"
        '
        'ФактыToolStripMenuItem
        '
        Me.ФактыToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ФактыНазначенияToolStripMenuItem})
        Me.ФактыToolStripMenuItem.Name = "ФактыToolStripMenuItem"
        Me.ФактыToolStripMenuItem.Text = "Факты назначения"
        '
        'ФактыНазначенияToolStripMenuItem
        '
        Me.ФактыНазначенияToolStripMenuItem.Name = "ФактыНазначенияToolStripMenuItem"
        Me.ФактыНазначенияToolStripMenuItem.Text = "Факты назначения МСЗ"
        '
        'ЛМСЗToolStripMenuItem
        '
        Me.ЛМСЗToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ЗагрузкаРеестра102ToolStripMenuItem, Me.ЗагрузкаРеестра103ToolStripMenuItem, Me.ВыгрузкаРеестраToolStripMenuItem})
        Me.ЛМСЗToolStripMenuItem.Name = "ЛМСЗToolStripMenuItem"
        Me.ЛМСЗToolStripMenuItem.Text = "Реестр ЛМСЗ"
        '
        'ЗагрузкаРеестра102ToolStripMenuItem
        '
        Me.ЗагрузкаРеестра102ToolStripMenuItem.Name = "ЗагрузкаРеестра102ToolStripMenuItem"
        Me.ЗагрузкаРеестра102ToolStripMenuItem.Text = "Загрузка реестра ЛМСЗ (формат 1.0.2)"
        '
        'ЗагрузкаРеестра103ToolStripMenuItem
        '
        Me.ЗагрузкаРеестра103ToolStripMenuItem.Name = "ЗагрузкаРеестра103ToolStripMenuItem"
        Me.ЗагрузкаРеестра103ToolStripMenuItem.Text = "Загрузка реестра ЛМСЗ (формат 1.0.3)"
        '
        'ВыгрузкаРеестраToolStripMenuItem
        '
        Me.ВыгрузкаРеестраToolStripMenuItem.Name = "ВыгрузкаРеестраToolStripMenuItem"
        Me.ВыгрузкаРеестраToolStripMenuItem.Text = "Контроль категорий и выгрузка реестра ЛМСЗ"
        '
        'СтатистикаToolStripMenuItem
        '
        Me.СтатистикаToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СтатистикаОтветовToolStripMenuItem, Me.СтатистикаЗапросовToolStripMenuItem})
        Me.СтатистикаToolStripMenuItem.Name = "СтатистикаToolStripMenuItem"
        Me.СтатистикаToolStripMenuItem.Text = "Статистика"
        '
        'СтатистикаОтветовToolStripMenuItem
        '
        Me.СтатистикаОтветовToolStripMenuItem.Name = "СтатистикаОтветовToolStripMenuItem"
        Me.СтатистикаОтветовToolStripMenuItem.Text = "Статистика по файлам ответов"
        '
        'СтатистикаЗапросовToolStripMenuItem
        '
        Me.СтатистикаЗапросовToolStripMenuItem.Name = "СтатистикаЗапросовToolStripMenuItem"
        Me.СтатистикаЗапросовToolStripMenuItem.Text = "Статистика по файлам запросов"
        '
        'ПроверкаToolStripMenuItem
        '
        Me.ПроверкаToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПроверкаЗапросовToolStripMenuItem, Me.ПроверкаРеестровToolStripMenuItem})
        Me.ПроверкаToolStripMenuItem.Name = "ПроверкаToolStripMenuItem"
        Me.ПроверкаToolStripMenuItem.Text = "Проверка файлов"
        '
        'ПроверкаЗапросовToolStripMenuItem
        '
        Me.ПроверкаЗапросовToolStripMenuItem.Name = "ПроверкаЗапросовToolStripMenuItem"
        Me.ПроверкаЗапросовToolStripMenuItem.Text = "Проверка файлов запросов"
        '
        'ПроверкаРеестровToolStripMenuItem
        '
        Me.ПроверкаРеестровToolStripMenuItem.Name = "ПроверкаРеестровToolStripMenuItem"
        Me.ПроверкаРеестровToolStripMenuItem.Text = "Проверка реестров ЛМСЗ"
        '
        'СправочникиToolStripMenuItem
        '
        Me.СправочникиToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ФормыПредоставленияToolStripMenuItem, Me.ИсточникиФинансированияToolStripMenuItem, Me.КатегорииМСЗToolStripMenuItem, Me.ПериодичностьToolStripMenuItem, Me.КатегорииПолучателейToolStripMenuItem, Me.РубрикаторToolStripMenuItem, Me.УровниНПАToolStripMenuItem})
        Me.СправочникиToolStripMenuItem.Name = "СправочникиToolStripMenuItem"
        Me.СправочникиToolStripMenuItem.Text = "Справочники"
        '
        'ФормыПредоставленияToolStripMenuItem
        '
        Me.ФормыПредоставленияToolStripMenuItem.Name = "ФормыПредоставленияToolStripMenuItem"
        Me.ФормыПредоставленияToolStripMenuItem.Text = "Формы предоставления МСЗ"
        '
        'ИсточникиФинансированияToolStripMenuItem
        '
        Me.ИсточникиФинансированияToolStripMenuItem.Name = "ИсточникиФинансированияToolStripMenuItem"
        Me.ИсточникиФинансированияToolStripMenuItem.Text = "Источники финансирования"
        '
        'КатегорииМСЗToolStripMenuItem
        '
        Me.КатегорииМСЗToolStripMenuItem.Name = "КатегорииМСЗToolStripMenuItem"
        Me.КатегорииМСЗToolStripMenuItem.Text = "Категории МСЗ"
        '
        'ПериодичностьToolStripMenuItem
        '
        Me.ПериодичностьToolStripMenuItem.Name = "ПериодичностьToolStripMenuItem"
        Me.ПериодичностьToolStripMenuItem.Text = "Периодичность предоставления МСЗ"
        '
        'КатегорииПолучателейToolStripMenuItem
        '
        Me.КатегорииПолучателейToolStripMenuItem.Name = "КатегорииПолучателейToolStripMenuItem"
        Me.КатегорииПолучателейToolStripMenuItem.Text = "Категории получателей МСЗ"
        '
        'РубрикаторToolStripMenuItem
        '
        Me.РубрикаторToolStripMenuItem.Name = "РубрикаторToolStripMenuItem"
        Me.РубрикаторToolStripMenuItem.Text = "Рубрикатор разделов соцподдержки"
        '
        'УровниНПАToolStripMenuItem
        '
        Me.УровниНПАToolStripMenuItem.Name = "УровниНПАToolStripMenuItem"
        Me.УровниНПАToolStripMenuItem.Text = "Уровни нормативно-правового регулирования"
        '
        'СервисToolStripMenuItem
        '
        Me.СервисToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СменаПароляToolStripMenuItem, Me.КонтрольДанныхToolStripMenuItem, Me.ОбновлениеБДToolStripMenuItem})
        Me.СервисToolStripMenuItem.Name = "СервисToolStripMenuItem"
        Me.СервисToolStripMenuItem.Text = "Сервис"
        '
        'СменаПароляToolStripMenuItem
        '
        Me.СменаПароляToolStripMenuItem.Name = "СменаПароляToolStripMenuItem"
        Me.СменаПароляToolStripMenuItem.Text = "Смена пароля"
        '
        'КонтрольДанныхToolStripMenuItem
        '
        Me.КонтрольДанныхToolStripMenuItem.Name = "КонтрольДанныхToolStripMenuItem"
        Me.КонтрольДанныхToolStripMenuItem.Text = "Внутренний контроль данных"
        '
        'ОбновлениеБДToolStripMenuItem
        '
        Me.ОбновлениеБДToolStripMenuItem.Name = "ОбновлениеБДToolStripMenuItem"
        Me.ОбновлениеБДToolStripMenuItem.Text = "Обновление БД"
        '
        'Main_Parent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main_Parent"
        Me.Text = "Помощник ЕГИССО"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ПоставщикиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents АнкетыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ФактыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЛМСЗToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СтатистикаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроверкаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СправочникиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СервисToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВыборПоставщикаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents КартотекаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ФактыНазначенияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЗагрузкаРеестра102ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЗагрузкаРеестра103ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВыгрузкаРеестраToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СтатистикаОтветовToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СтатистикаЗапросовToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроверкаЗапросовToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроверкаРеестровToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ФормыПредоставленияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ИсточникиФинансированияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents КатегорииМСЗToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПериодичностьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents КатегорииПолучателейToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents РубрикаторToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents УровниНПАToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СменаПароляToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents КонтрольДанныхToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОбновлениеБДToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
