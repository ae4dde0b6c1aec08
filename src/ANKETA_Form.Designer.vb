<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ANKETA_Form
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ANKETA_Form))
        Me.AnketaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AnketaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet = New EGISSO_assistant.DataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AnketaBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЭкспортToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ЭкспортСпискаВCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЭкспортНеПрошедшихСверкуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ИмпортToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ИмпортАнкетныхДанныхToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ИмпортДанныхПоДокументамToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ИмпортОтветовПоВАЛИДАЦИИToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ИмпортОтветовПоИДЕНТИФИКАЦИИToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ВыборToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОтметитьВсехToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ОтметитьТребующихВалидациюToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОтметитьТребующихИдентификациюToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.СписокToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.УдалитьВсехToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.РучнаяКорректировкаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AnketaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vedom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Anketa_vigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.AnketaTableAdapter1 = New EGISSO_assistant.DataSetTableAdapters.anketaTableAdapter()
        Me.TableAdapterManager1 = New EGISSO_assistant.DataSetTableAdapters.TableAdapterManager()
        Me.PostavBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostavTableAdapter1 = New EGISSO_assistant.DataSetTableAdapters.PostavTableAdapter()
        Me.Anketa_vigTableAdapter1 = New EGISSO_assistant.DataSetTableAdapters.anketa_vigTableAdapter()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anketa_vigDataGridView = New System.Windows.Forms.DataGridView()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        CType(Me.AnketaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AnketaBindingNavigator.SuspendLayout()
        CType(Me.AnketaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.AnketaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Anketa_vigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostavBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Anketa_vigDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AnketaBindingNavigator
        '
        Me.AnketaBindingNavigator.AddNewItem = Nothing
        Me.AnketaBindingNavigator.AutoSize = False
        Me.AnketaBindingNavigator.BindingSource = Me.AnketaBindingSource
        Me.AnketaBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.AnketaBindingNavigator.CountItemFormat = "{0}"
        Me.AnketaBindingNavigator.DeleteItem = Nothing
        Me.AnketaBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.AnketaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator1, Me.ToolStripButton3, Me.BindingNavigatorSeparator2, Me.ToolStripButton4, Me.ToolStripSeparator5, Me.ToolStripButton6, Me.ToolStripSeparator1, Me.AnketaBindingNavigatorSaveItem, Me.ToolStripSeparator2, Me.BindingNavigatorCountItem, Me.ToolStripLabel1})
        Me.AnketaBindingNavigator.Location = New System.Drawing.Point(0, 48)
        Me.AnketaBindingNavigator.MoveFirstItem = Nothing
        Me.AnketaBindingNavigator.MoveLastItem = Nothing
        Me.AnketaBindingNavigator.MoveNextItem = Nothing
        Me.AnketaBindingNavigator.MovePreviousItem = Nothing
        Me.AnketaBindingNavigator.Name = "AnketaBindingNavigator"
        Me.AnketaBindingNavigator.PositionItem = Nothing
        Me.AnketaBindingNavigator.Size = New System.Drawing.Size(46, 365)
        Me.AnketaBindingNavigator.TabIndex = 1
        Me.AnketaBindingNavigator.Text = "BindingNavigator1"
        '
        'AnketaBindingSource
        '
        Me.AnketaBindingSource.DataMember = "anketa"
        Me.AnketaBindingSource.DataSource = Me.DataSet
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 15)
        Me.BindingNavigatorCountItem.Text = "{0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Общее число элементов"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(44, 6)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(44, 20)
        Me.ToolStripButton3.Text = "Добавить"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(44, 6)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(44, 20)
        Me.ToolStripButton4.Text = "Удалить"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(44, 6)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.Gnome_colors_gtk_edit_svg
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(44, 20)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(44, 6)
        '
        'AnketaBindingNavigatorSaveItem
        '
        Me.AnketaBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AnketaBindingNavigatorSaveItem.Image = CType(resources.GetObject("AnketaBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.AnketaBindingNavigatorSaveItem.Name = "AnketaBindingNavigatorSaveItem"
        Me.AnketaBindingNavigatorSaveItem.Size = New System.Drawing.Size(44, 20)
        Me.AnketaBindingNavigatorSaveItem.Text = "Сохранить данные"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(44, 6)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(44, 15)
        Me.ToolStripLabel1.Text = "Кол-во"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ЭкспортToolStripMenuItem, Me.ИмпортToolStripMenuItem, Me.ВыборToolStripMenuItem, Me.СписокToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 24)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(947, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Enabled = False
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(49, 20)
        Me.ToolStripMenuItem1.Text = "          "
        '
        'ЭкспортToolStripMenuItem
        '
        Me.ЭкспортToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator9, Me.ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem, Me.ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem, Me.ToolStripSeparator8, Me.ЭкспортСпискаВCSVToolStripMenuItem, Me.ЭкспортНеПрошедшихСверкуToolStripMenuItem})
        Me.ЭкспортToolStripMenuItem.Name = "ЭкспортToolStripMenuItem"
        Me.ЭкспортToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.ЭкспортToolStripMenuItem.Text = "Экспорт"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(402, 6)
        '
        'ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem
        '
        Me.ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem.Name = "ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem"
        Me.ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem.Size = New System.Drawing.Size(405, 22)
        Me.ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem.Text = "Экспорт отмеченных в запрос на ВАЛИДАЦИЮ (XML)"
        '
        'ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem
        '
        Me.ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem.Name = "ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem"
        Me.ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem.Size = New System.Drawing.Size(405, 22)
        Me.ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem.Text = "Экспорт отмеченных в запрос на ИДЕНТИФИКАЦИЮ (XML)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(402, 6)
        '
        'ЭкспортСпискаВCSVToolStripMenuItem
        '
        Me.ЭкспортСпискаВCSVToolStripMenuItem.Name = "ЭкспортСпискаВCSVToolStripMenuItem"
        Me.ЭкспортСпискаВCSVToolStripMenuItem.Size = New System.Drawing.Size(405, 22)
        Me.ЭкспортСпискаВCSVToolStripMenuItem.Text = "Экспорт списка в CSV"
        '
        'ЭкспортНеПрошедшихСверкуToolStripMenuItem
        '
        Me.ЭкспортНеПрошедшихСверкуToolStripMenuItem.Name = "ЭкспортНеПрошедшихСверкуToolStripMenuItem"
        Me.ЭкспортНеПрошедшихСверкуToolStripMenuItem.Size = New System.Drawing.Size(405, 22)
        Me.ЭкспортНеПрошедшихСверкуToolStripMenuItem.Text = "Экспорт не прошедших сверку"
        '
        'ИмпортToolStripMenuItem
        '
        Me.ИмпортToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator7, Me.ИмпортАнкетныхДанныхToolStripMenuItem, Me.ИмпортДанныхПоДокументамToolStripMenuItem, Me.ToolStripSeparator13, Me.ИмпортОтветовПоВАЛИДАЦИИToolStripMenuItem, Me.ИмпортОтветовПоИДЕНТИФИКАЦИИToolStripMenuItem, Me.ToolStripSeparator6})
        Me.ИмпортToolStripMenuItem.Name = "ИмпортToolStripMenuItem"
        Me.ИмпортToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.ИмпортToolStripMenuItem.Text = "Импорт"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(288, 6)
        '
        'ИмпортАнкетныхДанныхToolStripMenuItem
        '
        Me.ИмпортАнкетныхДанныхToolStripMenuItem.Name = "ИмпортАнкетныхДанныхToolStripMenuItem"
        Me.ИмпортАнкетныхДанныхToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.ИмпортАнкетныхДанныхToolStripMenuItem.Text = "Импорт анкетных данных"
        '
        'ИмпортДанныхПоДокументамToolStripMenuItem
        '
        Me.ИмпортДанныхПоДокументамToolStripMenuItem.Name = "ИмпортДанныхПоДокументамToolStripMenuItem"
        Me.ИмпортДанныхПоДокументамToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.ИмпортДанныхПоДокументамToolStripMenuItem.Text = "Импорт данных по документам"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(288, 6)
        '
        'ИмпортОтветовПоВАЛИДАЦИИToolStripMenuItem
        '
        Me.ИмпортОтветовПоВАЛИДАЦИИToolStripMenuItem.Name = "ИмпортОтветовПоВАЛИДАЦИИToolStripMenuItem"
        Me.ИмпортОтветовПоВАЛИДАЦИИToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.ИмпортОтветовПоВАЛИДАЦИИToolStripMenuItem.Text = "Импорт ответов по ВАЛИДАЦИИ"
        '
        'ИмпортОтветовПоИДЕНТИФИКАЦИИToolStripMenuItem
        '
        Me.ИмпортОтветовПоИДЕНТИФИКАЦИИToolStripMenuItem.Name = "ИмпортОтветовПоИДЕНТИФИКАЦИИToolStripMenuItem"
        Me.ИмпортОтветовПоИДЕНТИФИКАЦИИToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.ИмпортОтветовПоИДЕНТИФИКАЦИИToolStripMenuItem.Text = "Импорт ответов по ИДЕНТИФИКАЦИИ"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(288, 6)
        '
        'ВыборToolStripMenuItem
        '
        Me.ВыборToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ОтметитьВсехToolStripMenuItem, Me.ToolStripSeparator4, Me.ОтметитьТребующихВалидациюToolStripMenuItem, Me.ОтметитьТребующихИдентификациюToolStripMenuItem, Me.ToolStripSeparator10})
        Me.ВыборToolStripMenuItem.Name = "ВыборToolStripMenuItem"
        Me.ВыборToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ВыборToolStripMenuItem.Text = "Выбор"
        '
        'ОтметитьВсехToolStripMenuItem
        '
        Me.ОтметитьВсехToolStripMenuItem.Name = "ОтметитьВсехToolStripMenuItem"
        Me.ОтметитьВсехToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.ОтметитьВсехToolStripMenuItem.Text = "Отметить всех"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(283, 6)
        '
        'ОтметитьТребующихВалидациюToolStripMenuItem
        '
        Me.ОтметитьТребующихВалидациюToolStripMenuItem.Name = "ОтметитьТребующихВалидациюToolStripMenuItem"
        Me.ОтметитьТребующихВалидациюToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.ОтметитьТребующихВалидациюToolStripMenuItem.Text = "Отметить требующих валидацию"
        '
        'ОтметитьТребующихИдентификациюToolStripMenuItem
        '
        Me.ОтметитьТребующихИдентификациюToolStripMenuItem.Name = "ОтметитьТребующихИдентификациюToolStripMenuItem"
        Me.ОтметитьТребующихИдентификациюToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.ОтметитьТребующихИдентификациюToolStripMenuItem.Text = "Отметить требующих идентификацию"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(283, 6)
        '
        'СписокToolStripMenuItem
        '
        Me.СписокToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.УдалитьВсехToolStripMenuItem1, Me.ToolStripSeparator11, Me.РучнаяКорректировкаToolStripMenuItem, Me.ToolStripSeparator12})
        Me.СписокToolStripMenuItem.Name = "СписокToolStripMenuItem"
        Me.СписокToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.СписокToolStripMenuItem.Text = "Список"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(257, 6)
        '
        'УдалитьВсехToolStripMenuItem1
        '
        Me.УдалитьВсехToolStripMenuItem1.Name = "УдалитьВсехToolStripMenuItem1"
        Me.УдалитьВсехToolStripMenuItem1.Size = New System.Drawing.Size(260, 22)
        Me.УдалитьВсехToolStripMenuItem1.Text = "!!!Удалить всех!!!"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(257, 6)
        '
        'РучнаяКорректировкаToolStripMenuItem
        '
        Me.РучнаяКорректировкаToolStripMenuItem.Name = "РучнаяКорректировкаToolStripMenuItem"
        Me.РучнаяКорректировкаToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.РучнаяКорректировкаToolStripMenuItem.Text = "Ручная корректировка признаков"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(257, 6)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Поиск"
        '
        'AnketaDataGridView
        '
        Me.AnketaDataGridView.AllowUserToAddRows = False
        Me.AnketaDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AnketaDataGridView.AutoGenerateColumns = False
        Me.AnketaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AnketaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.Column2, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.vedom, Me.id})
        Me.AnketaDataGridView.DataSource = Me.AnketaBindingSource
        Me.AnketaDataGridView.Location = New System.Drawing.Point(49, 48)
        Me.AnketaDataGridView.Name = "AnketaDataGridView"
        Me.AnketaDataGridView.Size = New System.Drawing.Size(898, 365)
        Me.AnketaDataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "vibor"
        Me.DataGridViewTextBoxColumn24.HeaderText = "V"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn24.Width = 25
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.Text = "Документы"
        Me.Column2.ToolTipText = "Документы"
        Me.Column2.UseColumnTextForButtonValue = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "verif"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Валид"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn23.Width = 50
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ident"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Идент"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn22.Width = 50
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "SNILS"
        Me.DataGridViewTextBoxColumn12.HeaderText = "СНИЛС"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "fa"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Фамилия"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "im"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Имя"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ot"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Отчество"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "dr"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Дата рождения"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "pol"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Пол"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 45
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "gorod"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Город рождения"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "raion"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Район рождения"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "oblast"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Регион рождения"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "strana"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Страна рождения"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'vedom
        '
        Me.vedom.DataPropertyName = "vedom"
        Me.vedom.HeaderText = "Ведомство"
        Me.vedom.Name = "vedom"
        '
        'id
        '
        Me.id.DataPropertyName = "n"
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(59, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(885, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Anketa_vigBindingSource
        '
        Me.Anketa_vigBindingSource.DataMember = "anketa_vig"
        Me.Anketa_vigBindingSource.DataSource = Me.DataSet
        '
        'AnketaTableAdapter1
        '
        Me.AnketaTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.anketa_vigTableAdapter = Nothing
        Me.TableAdapterManager1.anketaTableAdapter = Me.AnketaTableAdapter1
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.import_tableTableAdapter = Nothing
        Me.TableAdapterManager1.kl_ed_izmTableAdapter = Nothing
        Me.TableAdapterManager1.kl_formaTableAdapter = Nothing
        Me.TableAdapterManager1.kl_ist_finTableAdapter = Nothing
        Me.TableAdapterManager1.kl_mer_soc_zachTableAdapter = Nothing
        Me.TableAdapterManager1.kl_mszTableAdapter = Nothing
        Me.TableAdapterManager1.kl_period_predTableAdapter = Nothing
        Me.TableAdapterManager1.kl_rubricatorTableAdapter = Nothing
        Me.TableAdapterManager1.kl_spr_urovenTableAdapter = Nothing
        Me.TableAdapterManager1.KolTableAdapter = Nothing
        Me.TableAdapterManager1.PostavTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = EGISSO_assistant.DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.usersTableAdapter = Nothing
        '
        'PostavBindingSource
        '
        Me.PostavBindingSource.DataMember = "Postav"
        Me.PostavBindingSource.DataSource = Me.DataSet
        '
        'PostavTableAdapter1
        '
        Me.PostavTableAdapter1.ClearBeforeFill = True
        '
        'Anketa_vigTableAdapter1
        '
        Me.Anketa_vigTableAdapter1.ClearBeforeFill = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "id_postav"
        Me.DataGridViewTextBoxColumn38.HeaderText = "id_postav"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "vibor"
        Me.DataGridViewTextBoxColumn37.HeaderText = "vibor"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "verif"
        Me.DataGridViewTextBoxColumn36.HeaderText = "verif"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "ident"
        Me.DataGridViewTextBoxColumn35.HeaderText = "ident"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "strana"
        Me.DataGridViewTextBoxColumn34.HeaderText = "strana"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "oblast"
        Me.DataGridViewTextBoxColumn33.HeaderText = "oblast"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "raion"
        Me.DataGridViewTextBoxColumn32.HeaderText = "raion"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "gorod"
        Me.DataGridViewTextBoxColumn31.HeaderText = "gorod"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "pol"
        Me.DataGridViewTextBoxColumn30.HeaderText = "pol"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "dr"
        Me.DataGridViewTextBoxColumn29.HeaderText = "dr"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ot"
        Me.DataGridViewTextBoxColumn28.HeaderText = "ot"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "im"
        Me.DataGridViewTextBoxColumn27.HeaderText = "im"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "fa"
        Me.DataGridViewTextBoxColumn26.HeaderText = "fa"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "SNILS"
        Me.DataGridViewTextBoxColumn25.HeaderText = "SNILS"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "n"
        Me.DataGridViewTextBoxColumn1.HeaderText = "n"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Anketa_vigDataGridView
        '
        Me.Anketa_vigDataGridView.AllowUserToAddRows = False
        Me.Anketa_vigDataGridView.AutoGenerateColumns = False
        Me.Anketa_vigDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Anketa_vigDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38})
        Me.Anketa_vigDataGridView.DataSource = Me.Anketa_vigBindingSource
        Me.Anketa_vigDataGridView.Location = New System.Drawing.Point(538, 344)
        Me.Anketa_vigDataGridView.Name = "Anketa_vigDataGridView"
        Me.Anketa_vigDataGridView.Size = New System.Drawing.Size(10, 15)
        Me.Anketa_vigDataGridView.TabIndex = 9
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(947, 24)
        Me.MenuStrip2.TabIndex = 11
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'ANKETA_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(947, 413)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.AnketaBindingNavigator)
        Me.Controls.Add(Me.AnketaDataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Controls.Add(Me.Anketa_vigDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(853, 389)
        Me.Name = "ANKETA_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Картотека застрахованных лиц"
        CType(Me.AnketaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AnketaBindingNavigator.ResumeLayout(False)
        Me.AnketaBindingNavigator.PerformLayout()
        CType(Me.AnketaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AnketaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Anketa_vigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostavBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Anketa_vigDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Anketa_vigTableAdapter As EGISSO_assistant.DataSetTableAdapters.anketa_vigTableAdapter
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PostavTableAdapter As EGISSO_assistant.DataSetTableAdapters.PostavTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataSet As EGISSO_assistant.DataSet
    Friend WithEvents AnketaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AnketaTableAdapter1 As EGISSO_assistant.DataSetTableAdapters.anketaTableAdapter
    Friend WithEvents TableAdapterManager1 As EGISSO_assistant.DataSetTableAdapters.TableAdapterManager
    Friend WithEvents AnketaBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AnketaBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents AnketaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PostavBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostavTableAdapter1 As EGISSO_assistant.DataSetTableAdapters.PostavTableAdapter
    Friend WithEvents Anketa_vigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Anketa_vigTableAdapter1 As EGISSO_assistant.DataSetTableAdapters.anketa_vigTableAdapter
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ЭкспортToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЭкспортОтмеченныхВЗапросНаВАЛИДАЦИЮToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЭкспорртОтмеченныхВЗапросНаИДЕНТИФИКАЦИЮToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ИмпортToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ИмпортОтветовПоВАЛИДАЦИИToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ИмпортОтветовПоИДЕНТИФИКАЦИИToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ЭкспортСпискаВCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЭкспортНеПрошедшихСверкуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВыборToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОтметитьВсехToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОтметитьТребующихВалидациюToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОтметитьТребующихИдентификациюToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents СписокToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents УдалитьВсехToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents РучнаяКорректировкаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anketa_vigDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents ИмпортАнкетныхДанныхToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ИмпортДанныхПоДокументамToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vedom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
