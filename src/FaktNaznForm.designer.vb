<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaktNaznForm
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
        Dim SNILSLabel As System.Windows.Forms.Label
        Dim FaLabel As System.Windows.Forms.Label
        Dim ImLabel As System.Windows.Forms.Label
        Dim OtLabel As System.Windows.Forms.Label
        Dim DrLabel As System.Windows.Forms.Label
        Dim LMSZIDLabel As System.Windows.Forms.Label
        Dim FormCodeLabel As System.Windows.Forms.Label
        Dim CategoryIDLabel As System.Windows.Forms.Label
        Dim CriteriaLabel As System.Windows.Forms.Label
        Dim AmountLabel As System.Windows.Forms.Label
        Dim CommentLabel As System.Windows.Forms.Label
        Dim Decision_dateLabel As System.Windows.Forms.Label
        Dim UsingSignLabel As System.Windows.Forms.Label
        Dim MaesuryCodeLabel As System.Windows.Forms.Label
        Dim ContentLabel As System.Windows.Forms.Label
        Dim DateStartLabel As System.Windows.Forms.Label
        Dim DateFinishLabel As System.Windows.Forms.Label
        Dim MonetizationLabel As System.Windows.Forms.Label
        Dim SNILSLabel1 As System.Windows.Forms.Label
        Dim FaLabel1 As System.Windows.Forms.Label
        Dim ImLabel1 As System.Windows.Forms.Label
        Dim OtLabel1 As System.Windows.Forms.Label
        Dim DrLabel1 As System.Windows.Forms.Label
        Dim PolLabel1 As System.Windows.Forms.Label
        Dim Pas_seriaLabel As System.Windows.Forms.Label
        Dim Pas_nomerLabel As System.Windows.Forms.Label
        Dim Pas_dateLabel As System.Windows.Forms.Label
        Dim Pas_kemLabel As System.Windows.Forms.Label
        Dim In_nomerLabel As System.Windows.Forms.Label
        Dim In_dateLabel As System.Windows.Forms.Label
        Dim In_kemLabel As System.Windows.Forms.Label
        Dim Rogd_seriaLabel As System.Windows.Forms.Label
        Dim Rogd_nomerLabel As System.Windows.Forms.Label
        Dim Rogd_dateLabel As System.Windows.Forms.Label
        Dim Rogd_kemLabel As System.Windows.Forms.Label
        Dim Pas_seriaLabel1 As System.Windows.Forms.Label
        Dim Pas_nomerLabel1 As System.Windows.Forms.Label
        Dim Pas_dateLabel1 As System.Windows.Forms.Label
        Dim Pas_kemLabel1 As System.Windows.Forms.Label
        Dim Rogd_seriaLabel1 As System.Windows.Forms.Label
        Dim Rogd_nomerLabel1 As System.Windows.Forms.Label
        Dim Rogd_dateLabel1 As System.Windows.Forms.Label
        Dim Rogd_kemLabel1 As System.Windows.Forms.Label
        Dim In_nomerLabel1 As System.Windows.Forms.Label
        Dim In_dateLabel1 As System.Windows.Forms.Label
        Dim In_kemLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaktNaznForm))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Pas_seriaLabel2 = New System.Windows.Forms.Label()
        Me.Pas_nomerLabel2 = New System.Windows.Forms.Label()
        Me.Pas_kemLabel2 = New System.Windows.Forms.Label()
        Me.Pas_dateLabel2 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Rogd_kemLabel2 = New System.Windows.Forms.Label()
        Me.Rogd_dateLabel2 = New System.Windows.Forms.Label()
        Me.Rogd_nomerLabel2 = New System.Windows.Forms.Label()
        Me.Rogd_seriaLabel2 = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.In_kemLabel2 = New System.Windows.Forms.Label()
        Me.In_dateLabel2 = New System.Windows.Forms.Label()
        Me.In_nomerLabel2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.SNILSTextBox = New System.Windows.Forms.TextBox()
        Me.DrDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.FaTextBox = New System.Windows.Forms.TextBox()
        Me.OtTextBox = New System.Windows.Forms.TextBox()
        Me.ImTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.FormCodeTextBox = New System.Windows.Forms.TextBox()
        Me.CommentTextBox = New System.Windows.Forms.TextBox()
        Me.AmountTextBox = New System.Windows.Forms.TextBox()
        Me.ContentTextBox = New System.Windows.Forms.TextBox()
        Me.MaesuryCodeTextBox = New System.Windows.Forms.TextBox()
        Me.MonetizationCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CriteriaTextBox = New System.Windows.Forms.TextBox()
        Me.UsingSignCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DateFinishMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.DateStartMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Decision_dateMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LMSZIDTextBox = New System.Windows.Forms.TextBox()
        Me.CategoryIDTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ReasonViewDataGridView = New System.Windows.Forms.DataGridView()
        Me.reason_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.SNILSTextBox1 = New System.Windows.Forms.TextBox()
        Me.PolTextBox1 = New System.Windows.Forms.TextBox()
        Me.DrDateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.FaTextBox1 = New System.Windows.Forms.TextBox()
        Me.OtTextBox1 = New System.Windows.Forms.TextBox()
        Me.ImTextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Pas_seriaTextBox = New System.Windows.Forms.TextBox()
        Me.Pas_kemTextBox = New System.Windows.Forms.TextBox()
        Me.Pas_dateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Pas_nomerTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Rogd_seriaTextBox = New System.Windows.Forms.TextBox()
        Me.Rogd_kemTextBox = New System.Windows.Forms.TextBox()
        Me.Rogd_dateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Rogd_nomerTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.In_nomerTextBox = New System.Windows.Forms.TextBox()
        Me.In_kemTextBox = New System.Windows.Forms.TextBox()
        Me.In_dateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Id_anketaTextBox = New System.Windows.Forms.TextBox()
        Me.Id_faktTextBox = New System.Windows.Forms.TextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.FaktViewDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.Kod_postTextBox = New System.Windows.Forms.TextBox()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_rec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaktViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FaktNaznDataSet = New EGISSO_assistant.FaktNaznDataSet()
        Me.Fakt_naznBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecipientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReasonViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReasonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New EGISSO_assistant.FaktNaznDataSetTableAdapters.TableAdapterManager()
        Me.Fakt_naznTableAdapter = New EGISSO_assistant.FaktNaznDataSetTableAdapters.Fakt_naznTableAdapter()
        Me.ReasonTableAdapter = New EGISSO_assistant.FaktNaznDataSetTableAdapters.reasonTableAdapter()
        Me.RecipientTableAdapter = New EGISSO_assistant.FaktNaznDataSetTableAdapters.recipientTableAdapter()
        Me.ReasonViewTableAdapter = New EGISSO_assistant.FaktNaznDataSetTableAdapters.ReasonViewTableAdapter()
        Me.FaktViewTableAdapter = New EGISSO_assistant.FaktNaznDataSetTableAdapters.FaktViewTableAdapter()
        SNILSLabel = New System.Windows.Forms.Label()
        FaLabel = New System.Windows.Forms.Label()
        ImLabel = New System.Windows.Forms.Label()
        OtLabel = New System.Windows.Forms.Label()
        DrLabel = New System.Windows.Forms.Label()
        LMSZIDLabel = New System.Windows.Forms.Label()
        FormCodeLabel = New System.Windows.Forms.Label()
        CategoryIDLabel = New System.Windows.Forms.Label()
        CriteriaLabel = New System.Windows.Forms.Label()
        AmountLabel = New System.Windows.Forms.Label()
        CommentLabel = New System.Windows.Forms.Label()
        Decision_dateLabel = New System.Windows.Forms.Label()
        UsingSignLabel = New System.Windows.Forms.Label()
        MaesuryCodeLabel = New System.Windows.Forms.Label()
        ContentLabel = New System.Windows.Forms.Label()
        DateStartLabel = New System.Windows.Forms.Label()
        DateFinishLabel = New System.Windows.Forms.Label()
        MonetizationLabel = New System.Windows.Forms.Label()
        SNILSLabel1 = New System.Windows.Forms.Label()
        FaLabel1 = New System.Windows.Forms.Label()
        ImLabel1 = New System.Windows.Forms.Label()
        OtLabel1 = New System.Windows.Forms.Label()
        DrLabel1 = New System.Windows.Forms.Label()
        PolLabel1 = New System.Windows.Forms.Label()
        Pas_seriaLabel = New System.Windows.Forms.Label()
        Pas_nomerLabel = New System.Windows.Forms.Label()
        Pas_dateLabel = New System.Windows.Forms.Label()
        Pas_kemLabel = New System.Windows.Forms.Label()
        In_nomerLabel = New System.Windows.Forms.Label()
        In_dateLabel = New System.Windows.Forms.Label()
        In_kemLabel = New System.Windows.Forms.Label()
        Rogd_seriaLabel = New System.Windows.Forms.Label()
        Rogd_nomerLabel = New System.Windows.Forms.Label()
        Rogd_dateLabel = New System.Windows.Forms.Label()
        Rogd_kemLabel = New System.Windows.Forms.Label()
        Pas_seriaLabel1 = New System.Windows.Forms.Label()
        Pas_nomerLabel1 = New System.Windows.Forms.Label()
        Pas_dateLabel1 = New System.Windows.Forms.Label()
        Pas_kemLabel1 = New System.Windows.Forms.Label()
        Rogd_seriaLabel1 = New System.Windows.Forms.Label()
        Rogd_nomerLabel1 = New System.Windows.Forms.Label()
        Rogd_dateLabel1 = New System.Windows.Forms.Label()
        Rogd_kemLabel1 = New System.Windows.Forms.Label()
        In_nomerLabel1 = New System.Windows.Forms.Label()
        In_dateLabel1 = New System.Windows.Forms.Label()
        In_kemLabel1 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.ReasonViewDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.FaktViewDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaktViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaktNaznDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fakt_naznBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecipientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReasonViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReasonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SNILSLabel
        '
        SNILSLabel.AutoSize = True
        SNILSLabel.Location = New System.Drawing.Point(10, 29)
        SNILSLabel.Name = "SNILSLabel"
        SNILSLabel.Size = New System.Drawing.Size(52, 13)
        SNILSLabel.TabIndex = 0
        SNILSLabel.Text = "СНИЛС*:"
        '
        'FaLabel
        '
        FaLabel.AutoSize = True
        FaLabel.Location = New System.Drawing.Point(10, 55)
        FaLabel.Name = "FaLabel"
        FaLabel.Size = New System.Drawing.Size(63, 13)
        FaLabel.TabIndex = 2
        FaLabel.Text = "Фамилия*:"
        '
        'ImLabel
        '
        ImLabel.AutoSize = True
        ImLabel.Location = New System.Drawing.Point(10, 81)
        ImLabel.Name = "ImLabel"
        ImLabel.Size = New System.Drawing.Size(36, 13)
        ImLabel.TabIndex = 4
        ImLabel.Text = "Имя*:"
        '
        'OtLabel
        '
        OtLabel.AutoSize = True
        OtLabel.Location = New System.Drawing.Point(10, 107)
        OtLabel.Name = "OtLabel"
        OtLabel.Size = New System.Drawing.Size(61, 13)
        OtLabel.TabIndex = 6
        OtLabel.Text = "Отчество*:"
        '
        'DrLabel
        '
        DrLabel.AutoSize = True
        DrLabel.Location = New System.Drawing.Point(10, 134)
        DrLabel.Name = "DrLabel"
        DrLabel.Size = New System.Drawing.Size(93, 13)
        DrLabel.TabIndex = 8
        DrLabel.Text = "Дата рождения*:"
        '
        'LMSZIDLabel
        '
        LMSZIDLabel.AutoSize = True
        LMSZIDLabel.Location = New System.Drawing.Point(7, 14)
        LMSZIDLabel.Name = "LMSZIDLabel"
        LMSZIDLabel.Size = New System.Drawing.Size(119, 13)
        LMSZIDLabel.TabIndex = 38
        LMSZIDLabel.Text = "ID назначенной МСЗ*:"
        '
        'FormCodeLabel
        '
        FormCodeLabel.AutoSize = True
        FormCodeLabel.Location = New System.Drawing.Point(9, 23)
        FormCodeLabel.Name = "FormCodeLabel"
        FormCodeLabel.Size = New System.Drawing.Size(158, 13)
        FormCodeLabel.TabIndex = 52
        FormCodeLabel.Text = "Код формы предоставления*:"
        '
        'CategoryIDLabel
        '
        CategoryIDLabel.AutoSize = True
        CategoryIDLabel.Location = New System.Drawing.Point(7, 40)
        CategoryIDLabel.Name = "CategoryIDLabel"
        CategoryIDLabel.Size = New System.Drawing.Size(140, 13)
        CategoryIDLabel.TabIndex = 40
        CategoryIDLabel.Text = "ID категории получателя*:"
        '
        'CriteriaLabel
        '
        CriteriaLabel.AutoSize = True
        CriteriaLabel.Location = New System.Drawing.Point(8, 46)
        CriteriaLabel.Name = "CriteriaLabel"
        CriteriaLabel.Size = New System.Drawing.Size(274, 13)
        CriteriaLabel.TabIndex = 50
        CriteriaLabel.Text = "Перечень использованных критериев нуждаемости:"
        '
        'AmountLabel
        '
        AmountLabel.AutoSize = True
        AmountLabel.Location = New System.Drawing.Point(9, 49)
        AmountLabel.Name = "AmountLabel"
        AmountLabel.Size = New System.Drawing.Size(53, 13)
        AmountLabel.TabIndex = 54
        AmountLabel.Text = "Размер*:"
        '
        'CommentLabel
        '
        CommentLabel.AutoSize = True
        CommentLabel.Location = New System.Drawing.Point(373, 74)
        CommentLabel.Name = "CommentLabel"
        CommentLabel.Size = New System.Drawing.Size(80, 13)
        CommentLabel.TabIndex = 62
        CommentLabel.Text = "Комментарии:"
        '
        'Decision_dateLabel
        '
        Decision_dateLabel.AutoSize = True
        Decision_dateLabel.Location = New System.Drawing.Point(9, 26)
        Decision_dateLabel.Name = "Decision_dateLabel"
        Decision_dateLabel.Size = New System.Drawing.Size(208, 13)
        Decision_dateLabel.TabIndex = 42
        Decision_dateLabel.Text = "Дата принятия решения о назначении*:"
        '
        'UsingSignLabel
        '
        UsingSignLabel.AutoSize = True
        UsingSignLabel.Location = New System.Drawing.Point(8, 24)
        UsingSignLabel.Name = "UsingSignLabel"
        UsingSignLabel.Size = New System.Drawing.Size(261, 13)
        UsingSignLabel.TabIndex = 48
        UsingSignLabel.Text = "При назначении МСЗ учитывалась нуждаемость*:"
        '
        'MaesuryCodeLabel
        '
        MaesuryCodeLabel.AutoSize = True
        MaesuryCodeLabel.Location = New System.Drawing.Point(9, 75)
        MaesuryCodeLabel.Name = "MaesuryCodeLabel"
        MaesuryCodeLabel.Size = New System.Drawing.Size(139, 13)
        MaesuryCodeLabel.TabIndex = 56
        MaesuryCodeLabel.Text = "Код единицы измерения*:"
        '
        'ContentLabel
        '
        ContentLabel.AutoSize = True
        ContentLabel.Location = New System.Drawing.Point(373, 48)
        ContentLabel.Name = "ContentLabel"
        ContentLabel.Size = New System.Drawing.Size(73, 13)
        ContentLabel.TabIndex = 60
        ContentLabel.Text = "Содержание:"
        '
        'DateStartLabel
        '
        DateStartLabel.AutoSize = True
        DateStartLabel.Location = New System.Drawing.Point(9, 52)
        DateStartLabel.Name = "DateStartLabel"
        DateStartLabel.Size = New System.Drawing.Size(128, 13)
        DateStartLabel.TabIndex = 44
        DateStartLabel.Text = "Дата начала действия*:"
        '
        'DateFinishLabel
        '
        DateFinishLabel.AutoSize = True
        DateFinishLabel.Location = New System.Drawing.Point(9, 78)
        DateFinishLabel.Name = "DateFinishLabel"
        DateFinishLabel.Size = New System.Drawing.Size(204, 13)
        DateFinishLabel.TabIndex = 46
        DateFinishLabel.Text = "Дата окончания действия назначения:"
        '
        'MonetizationLabel
        '
        MonetizationLabel.AutoSize = True
        MonetizationLabel.Location = New System.Drawing.Point(373, 20)
        MonetizationLabel.Name = "MonetizationLabel"
        MonetizationLabel.Size = New System.Drawing.Size(128, 13)
        MonetizationLabel.TabIndex = 58
        MonetizationLabel.Text = "Признак монетизации*:"
        '
        'SNILSLabel1
        '
        SNILSLabel1.AutoSize = True
        SNILSLabel1.Location = New System.Drawing.Point(11, 13)
        SNILSLabel1.Name = "SNILSLabel1"
        SNILSLabel1.Size = New System.Drawing.Size(48, 13)
        SNILSLabel1.TabIndex = 0
        SNILSLabel1.Text = "СНИЛС:"
        '
        'FaLabel1
        '
        FaLabel1.AutoSize = True
        FaLabel1.Location = New System.Drawing.Point(11, 39)
        FaLabel1.Name = "FaLabel1"
        FaLabel1.Size = New System.Drawing.Size(59, 13)
        FaLabel1.TabIndex = 2
        FaLabel1.Text = "Фамилия:"
        '
        'ImLabel1
        '
        ImLabel1.AutoSize = True
        ImLabel1.Location = New System.Drawing.Point(11, 65)
        ImLabel1.Name = "ImLabel1"
        ImLabel1.Size = New System.Drawing.Size(32, 13)
        ImLabel1.TabIndex = 4
        ImLabel1.Text = "Имя:"
        '
        'OtLabel1
        '
        OtLabel1.AutoSize = True
        OtLabel1.Location = New System.Drawing.Point(11, 91)
        OtLabel1.Name = "OtLabel1"
        OtLabel1.Size = New System.Drawing.Size(57, 13)
        OtLabel1.TabIndex = 6
        OtLabel1.Text = "Отчество:"
        '
        'DrLabel1
        '
        DrLabel1.AutoSize = True
        DrLabel1.Location = New System.Drawing.Point(11, 118)
        DrLabel1.Name = "DrLabel1"
        DrLabel1.Size = New System.Drawing.Size(89, 13)
        DrLabel1.TabIndex = 8
        DrLabel1.Text = "Дата рождения:"
        '
        'PolLabel1
        '
        PolLabel1.AutoSize = True
        PolLabel1.Location = New System.Drawing.Point(11, 143)
        PolLabel1.Name = "PolLabel1"
        PolLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        PolLabel1.Size = New System.Drawing.Size(30, 13)
        PolLabel1.TabIndex = 10
        PolLabel1.Text = "Пол:"
        '
        'Pas_seriaLabel
        '
        Pas_seriaLabel.AutoSize = True
        Pas_seriaLabel.Location = New System.Drawing.Point(12, 9)
        Pas_seriaLabel.Name = "Pas_seriaLabel"
        Pas_seriaLabel.Size = New System.Drawing.Size(41, 13)
        Pas_seriaLabel.TabIndex = 14
        Pas_seriaLabel.Text = "Серия:"
        '
        'Pas_nomerLabel
        '
        Pas_nomerLabel.AutoSize = True
        Pas_nomerLabel.Location = New System.Drawing.Point(12, 35)
        Pas_nomerLabel.Name = "Pas_nomerLabel"
        Pas_nomerLabel.Size = New System.Drawing.Size(44, 13)
        Pas_nomerLabel.TabIndex = 16
        Pas_nomerLabel.Text = "Номер:"
        '
        'Pas_dateLabel
        '
        Pas_dateLabel.AutoSize = True
        Pas_dateLabel.Location = New System.Drawing.Point(12, 62)
        Pas_dateLabel.Name = "Pas_dateLabel"
        Pas_dateLabel.Size = New System.Drawing.Size(36, 13)
        Pas_dateLabel.TabIndex = 18
        Pas_dateLabel.Text = "Дата:"
        '
        'Pas_kemLabel
        '
        Pas_kemLabel.AutoSize = True
        Pas_kemLabel.Location = New System.Drawing.Point(12, 87)
        Pas_kemLabel.Name = "Pas_kemLabel"
        Pas_kemLabel.Size = New System.Drawing.Size(31, 13)
        Pas_kemLabel.TabIndex = 20
        Pas_kemLabel.Text = "Кем:"
        '
        'In_nomerLabel
        '
        In_nomerLabel.AutoSize = True
        In_nomerLabel.Location = New System.Drawing.Point(8, 9)
        In_nomerLabel.Name = "In_nomerLabel"
        In_nomerLabel.Size = New System.Drawing.Size(44, 13)
        In_nomerLabel.TabIndex = 22
        In_nomerLabel.Text = "Номер:"
        '
        'In_dateLabel
        '
        In_dateLabel.AutoSize = True
        In_dateLabel.Location = New System.Drawing.Point(8, 36)
        In_dateLabel.Name = "In_dateLabel"
        In_dateLabel.Size = New System.Drawing.Size(36, 13)
        In_dateLabel.TabIndex = 24
        In_dateLabel.Text = "Дата:"
        '
        'In_kemLabel
        '
        In_kemLabel.AutoSize = True
        In_kemLabel.Location = New System.Drawing.Point(8, 61)
        In_kemLabel.Name = "In_kemLabel"
        In_kemLabel.Size = New System.Drawing.Size(43, 13)
        In_kemLabel.TabIndex = 26
        In_kemLabel.Text = "Выдан:"
        '
        'Rogd_seriaLabel
        '
        Rogd_seriaLabel.AutoSize = True
        Rogd_seriaLabel.Location = New System.Drawing.Point(6, 9)
        Rogd_seriaLabel.Name = "Rogd_seriaLabel"
        Rogd_seriaLabel.Size = New System.Drawing.Size(41, 13)
        Rogd_seriaLabel.TabIndex = 28
        Rogd_seriaLabel.Text = "Серия:"
        '
        'Rogd_nomerLabel
        '
        Rogd_nomerLabel.AutoSize = True
        Rogd_nomerLabel.Location = New System.Drawing.Point(6, 35)
        Rogd_nomerLabel.Name = "Rogd_nomerLabel"
        Rogd_nomerLabel.Size = New System.Drawing.Size(44, 13)
        Rogd_nomerLabel.TabIndex = 30
        Rogd_nomerLabel.Text = "Номер:"
        '
        'Rogd_dateLabel
        '
        Rogd_dateLabel.AutoSize = True
        Rogd_dateLabel.Location = New System.Drawing.Point(6, 62)
        Rogd_dateLabel.Name = "Rogd_dateLabel"
        Rogd_dateLabel.Size = New System.Drawing.Size(36, 13)
        Rogd_dateLabel.TabIndex = 32
        Rogd_dateLabel.Text = "Дата:"
        '
        'Rogd_kemLabel
        '
        Rogd_kemLabel.AutoSize = True
        Rogd_kemLabel.Location = New System.Drawing.Point(6, 87)
        Rogd_kemLabel.Name = "Rogd_kemLabel"
        Rogd_kemLabel.Size = New System.Drawing.Size(43, 13)
        Rogd_kemLabel.TabIndex = 34
        Rogd_kemLabel.Text = "Выдан:"
        '
        'Pas_seriaLabel1
        '
        Pas_seriaLabel1.AutoSize = True
        Pas_seriaLabel1.Location = New System.Drawing.Point(18, 14)
        Pas_seriaLabel1.Name = "Pas_seriaLabel1"
        Pas_seriaLabel1.Size = New System.Drawing.Size(41, 13)
        Pas_seriaLabel1.TabIndex = 15
        Pas_seriaLabel1.Text = "Серия:"
        '
        'Pas_nomerLabel1
        '
        Pas_nomerLabel1.AutoSize = True
        Pas_nomerLabel1.Location = New System.Drawing.Point(18, 37)
        Pas_nomerLabel1.Name = "Pas_nomerLabel1"
        Pas_nomerLabel1.Size = New System.Drawing.Size(44, 13)
        Pas_nomerLabel1.TabIndex = 17
        Pas_nomerLabel1.Text = "Номер:"
        '
        'Pas_dateLabel1
        '
        Pas_dateLabel1.AutoSize = True
        Pas_dateLabel1.Location = New System.Drawing.Point(18, 59)
        Pas_dateLabel1.Name = "Pas_dateLabel1"
        Pas_dateLabel1.Size = New System.Drawing.Size(36, 13)
        Pas_dateLabel1.TabIndex = 19
        Pas_dateLabel1.Text = "Дата:"
        '
        'Pas_kemLabel1
        '
        Pas_kemLabel1.AutoSize = True
        Pas_kemLabel1.Location = New System.Drawing.Point(18, 82)
        Pas_kemLabel1.Name = "Pas_kemLabel1"
        Pas_kemLabel1.Size = New System.Drawing.Size(43, 13)
        Pas_kemLabel1.TabIndex = 21
        Pas_kemLabel1.Text = "Выдан:"
        '
        'Rogd_seriaLabel1
        '
        Rogd_seriaLabel1.AutoSize = True
        Rogd_seriaLabel1.Location = New System.Drawing.Point(16, 12)
        Rogd_seriaLabel1.Name = "Rogd_seriaLabel1"
        Rogd_seriaLabel1.Size = New System.Drawing.Size(41, 13)
        Rogd_seriaLabel1.TabIndex = 0
        Rogd_seriaLabel1.Text = "Серия:"
        '
        'Rogd_nomerLabel1
        '
        Rogd_nomerLabel1.AutoSize = True
        Rogd_nomerLabel1.Location = New System.Drawing.Point(16, 32)
        Rogd_nomerLabel1.Name = "Rogd_nomerLabel1"
        Rogd_nomerLabel1.Size = New System.Drawing.Size(44, 13)
        Rogd_nomerLabel1.TabIndex = 2
        Rogd_nomerLabel1.Text = "Номер:"
        '
        'Rogd_dateLabel1
        '
        Rogd_dateLabel1.AutoSize = True
        Rogd_dateLabel1.Location = New System.Drawing.Point(16, 55)
        Rogd_dateLabel1.Name = "Rogd_dateLabel1"
        Rogd_dateLabel1.Size = New System.Drawing.Size(36, 13)
        Rogd_dateLabel1.TabIndex = 4
        Rogd_dateLabel1.Text = "Дата:"
        '
        'Rogd_kemLabel1
        '
        Rogd_kemLabel1.AutoSize = True
        Rogd_kemLabel1.Location = New System.Drawing.Point(16, 77)
        Rogd_kemLabel1.Name = "Rogd_kemLabel1"
        Rogd_kemLabel1.Size = New System.Drawing.Size(43, 13)
        Rogd_kemLabel1.TabIndex = 6
        Rogd_kemLabel1.Text = "Выдан:"
        '
        'In_nomerLabel1
        '
        In_nomerLabel1.AutoSize = True
        In_nomerLabel1.Location = New System.Drawing.Point(17, 13)
        In_nomerLabel1.Name = "In_nomerLabel1"
        In_nomerLabel1.Size = New System.Drawing.Size(44, 13)
        In_nomerLabel1.TabIndex = 0
        In_nomerLabel1.Text = "Номер:"
        '
        'In_dateLabel1
        '
        In_dateLabel1.AutoSize = True
        In_dateLabel1.Location = New System.Drawing.Point(17, 36)
        In_dateLabel1.Name = "In_dateLabel1"
        In_dateLabel1.Size = New System.Drawing.Size(36, 13)
        In_dateLabel1.TabIndex = 2
        In_dateLabel1.Text = "Дата:"
        '
        'In_kemLabel1
        '
        In_kemLabel1.AutoSize = True
        In_kemLabel1.Location = New System.Drawing.Point(17, 59)
        In_kemLabel1.Name = "In_kemLabel1"
        In_kemLabel1.Size = New System.Drawing.Size(43, 13)
        In_kemLabel1.TabIndex = 4
        In_kemLabel1.Text = "Выдан:"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Enabled = False
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1034, 317)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1026, 291)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Получатель МСЗ"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TabControl3)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(SNILSLabel)
        Me.GroupBox1.Controls.Add(Me.SNILSTextBox)
        Me.GroupBox1.Controls.Add(FaLabel)
        Me.GroupBox1.Controls.Add(Me.DrDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.FaTextBox)
        Me.GroupBox1.Controls.Add(DrLabel)
        Me.GroupBox1.Controls.Add(ImLabel)
        Me.GroupBox1.Controls.Add(Me.OtTextBox)
        Me.GroupBox1.Controls.Add(Me.ImTextBox)
        Me.GroupBox1.Controls.Add(OtLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1013, 279)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Получатель МСЗ                         "
        '
        'TabControl3
        '
        Me.TabControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Location = New System.Drawing.Point(300, 10)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(707, 263)
        Me.TabControl3.TabIndex = 25
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Pas_seriaLabel2)
        Me.TabPage8.Controls.Add(Pas_seriaLabel1)
        Me.TabPage8.Controls.Add(Me.Pas_nomerLabel2)
        Me.TabPage8.Controls.Add(Pas_kemLabel1)
        Me.TabPage8.Controls.Add(Pas_nomerLabel1)
        Me.TabPage8.Controls.Add(Me.Pas_kemLabel2)
        Me.TabPage8.Controls.Add(Me.Pas_dateLabel2)
        Me.TabPage8.Controls.Add(Pas_dateLabel1)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(699, 237)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Паспорт РФ"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Pas_seriaLabel2
        '
        Me.Pas_seriaLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FaktViewBindingSource, "pas_seria", True))
        Me.Pas_seriaLabel2.Location = New System.Drawing.Point(83, 14)
        Me.Pas_seriaLabel2.Name = "Pas_seriaLabel2"
        Me.Pas_seriaLabel2.Size = New System.Drawing.Size(100, 23)
        Me.Pas_seriaLabel2.TabIndex = 16
        '
        'Pas_nomerLabel2
        '
        Me.Pas_nomerLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FaktViewBindingSource, "pas_nomer", True))
        Me.Pas_nomerLabel2.Location = New System.Drawing.Point(83, 37)
        Me.Pas_nomerLabel2.Name = "Pas_nomerLabel2"
        Me.Pas_nomerLabel2.Size = New System.Drawing.Size(100, 23)
        Me.Pas_nomerLabel2.TabIndex = 18
        '
        'Pas_kemLabel2
        '
        Me.Pas_kemLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FaktViewBindingSource, "pas_kem", True))
        Me.Pas_kemLabel2.Location = New System.Drawing.Point(83, 82)
        Me.Pas_kemLabel2.Name = "Pas_kemLabel2"
        Me.Pas_kemLabel2.Size = New System.Drawing.Size(100, 23)
        Me.Pas_kemLabel2.TabIndex = 22
        '
        'Pas_dateLabel2
        '
        Me.Pas_dateLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FaktViewBindingSource, "pas_date", True))
        Me.Pas_dateLabel2.Location = New System.Drawing.Point(83, 59)
        Me.Pas_dateLabel2.Name = "Pas_dateLabel2"
        Me.Pas_dateLabel2.Size = New System.Drawing.Size(100, 23)
        Me.Pas_dateLabel2.TabIndex = 20
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Rogd_kemLabel1)
        Me.TabPage9.Controls.Add(Me.Rogd_kemLabel2)
        Me.TabPage9.Controls.Add(Rogd_dateLabel1)
        Me.TabPage9.Controls.Add(Me.Rogd_dateLabel2)
        Me.TabPage9.Controls.Add(Rogd_nomerLabel1)
        Me.TabPage9.Controls.Add(Me.Rogd_nomerLabel2)
        Me.TabPage9.Controls.Add(Rogd_seriaLabel1)
        Me.TabPage9.Controls.Add(Me.Rogd_seriaLabel2)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(699, 237)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Свидетельство о рождении"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Rogd_kemLabel2
        '
        Me.Rogd_kemLabel2.Location = New System.Drawing.Point(85, 77)
        Me.Rogd_kemLabel2.Name = "Rogd_kemLabel2"
        Me.Rogd_kemLabel2.Size = New System.Drawing.Size(100, 23)
        Me.Rogd_kemLabel2.TabIndex = 7
        '
        'Rogd_dateLabel2
        '
        Me.Rogd_dateLabel2.Location = New System.Drawing.Point(85, 55)
        Me.Rogd_dateLabel2.Name = "Rogd_dateLabel2"
        Me.Rogd_dateLabel2.Size = New System.Drawing.Size(100, 23)
        Me.Rogd_dateLabel2.TabIndex = 5
        '
        'Rogd_nomerLabel2
        '
        Me.Rogd_nomerLabel2.Location = New System.Drawing.Point(85, 32)
        Me.Rogd_nomerLabel2.Name = "Rogd_nomerLabel2"
        Me.Rogd_nomerLabel2.Size = New System.Drawing.Size(100, 23)
        Me.Rogd_nomerLabel2.TabIndex = 3
        '
        'Rogd_seriaLabel2
        '
        Me.Rogd_seriaLabel2.Location = New System.Drawing.Point(85, 12)
        Me.Rogd_seriaLabel2.Name = "Rogd_seriaLabel2"
        Me.Rogd_seriaLabel2.Size = New System.Drawing.Size(100, 23)
        Me.Rogd_seriaLabel2.TabIndex = 1
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(In_kemLabel1)
        Me.TabPage10.Controls.Add(Me.In_kemLabel2)
        Me.TabPage10.Controls.Add(In_dateLabel1)
        Me.TabPage10.Controls.Add(Me.In_dateLabel2)
        Me.TabPage10.Controls.Add(In_nomerLabel1)
        Me.TabPage10.Controls.Add(Me.In_nomerLabel2)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(699, 237)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "Паспорт иностранного гражданина"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'In_kemLabel2
        '
        Me.In_kemLabel2.Location = New System.Drawing.Point(73, 59)
        Me.In_kemLabel2.Name = "In_kemLabel2"
        Me.In_kemLabel2.Size = New System.Drawing.Size(100, 23)
        Me.In_kemLabel2.TabIndex = 5
        '
        'In_dateLabel2
        '
        Me.In_dateLabel2.Location = New System.Drawing.Point(73, 36)
        Me.In_dateLabel2.Name = "In_dateLabel2"
        Me.In_dateLabel2.Size = New System.Drawing.Size(100, 23)
        Me.In_dateLabel2.TabIndex = 3
        '
        'In_nomerLabel2
        '
        Me.In_nomerLabel2.Location = New System.Drawing.Point(73, 13)
        Me.In_nomerLabel2.Name = "In_nomerLabel2"
        Me.In_nomerLabel2.Size = New System.Drawing.Size(100, 23)
        Me.In_nomerLabel2.TabIndex = 1
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(107, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(51, 13)
        Me.LinkLabel1.TabIndex = 12
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Выбрать"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(6, 246)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(268, 27)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Удалить"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'SNILSTextBox
        '
        Me.SNILSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FaktViewBindingSource, "SNILS", True))
        Me.SNILSTextBox.Enabled = False
        Me.SNILSTextBox.Location = New System.Drawing.Point(103, 26)
        Me.SNILSTextBox.Name = "SNILSTextBox"
        Me.SNILSTextBox.Size = New System.Drawing.Size(171, 20)
        Me.SNILSTextBox.TabIndex = 1
        '
        'DrDateTimePicker
        '
        Me.DrDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FaktViewBindingSource, "dr", True))
        Me.DrDateTimePicker.Enabled = False
        Me.DrDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DrDateTimePicker.Location = New System.Drawing.Point(103, 130)
        Me.DrDateTimePicker.Name = "DrDateTimePicker"
        Me.DrDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.DrDateTimePicker.TabIndex = 9
        '
        'FaTextBox
        '
        Me.FaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FaktViewBindingSource, "fa", True))
        Me.FaTextBox.Enabled = False
        Me.FaTextBox.Location = New System.Drawing.Point(103, 52)
        Me.FaTextBox.Name = "FaTextBox"
        Me.FaTextBox.Size = New System.Drawing.Size(171, 20)
        Me.FaTextBox.TabIndex = 3
        '
        'OtTextBox
        '
        Me.OtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FaktViewBindingSource, "ot", True))
        Me.OtTextBox.Enabled = False
        Me.OtTextBox.Location = New System.Drawing.Point(103, 104)
        Me.OtTextBox.Name = "OtTextBox"
        Me.OtTextBox.Size = New System.Drawing.Size(171, 20)
        Me.OtTextBox.TabIndex = 7
        '
        'ImTextBox
        '
        Me.ImTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FaktViewBindingSource, "im", True))
        Me.ImTextBox.Enabled = False
        Me.ImTextBox.Location = New System.Drawing.Point(103, 78)
        Me.ImTextBox.Name = "ImTextBox"
        Me.ImTextBox.Size = New System.Drawing.Size(171, 20)
        Me.ImTextBox.TabIndex = 5
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(LMSZIDLabel)
        Me.TabPage2.Controls.Add(Me.LMSZIDTextBox)
        Me.TabPage2.Controls.Add(CategoryIDLabel)
        Me.TabPage2.Controls.Add(Me.CategoryIDTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1026, 291)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Сведения о МСЗ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(FormCodeLabel)
        Me.GroupBox4.Controls.Add(Me.FormCodeTextBox)
        Me.GroupBox4.Controls.Add(Me.CommentTextBox)
        Me.GroupBox4.Controls.Add(AmountLabel)
        Me.GroupBox4.Controls.Add(CommentLabel)
        Me.GroupBox4.Controls.Add(Me.AmountTextBox)
        Me.GroupBox4.Controls.Add(Me.ContentTextBox)
        Me.GroupBox4.Controls.Add(MaesuryCodeLabel)
        Me.GroupBox4.Controls.Add(ContentLabel)
        Me.GroupBox4.Controls.Add(Me.MaesuryCodeTextBox)
        Me.GroupBox4.Controls.Add(Me.MonetizationCheckBox)
        Me.GroupBox4.Controls.Add(MonetizationLabel)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 183)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1013, 102)
        Me.GroupBox4.TabIndex = 69
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Сведения о фактах назначения"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(315, 70)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 23)
        Me.Button5.TabIndex = 69
        Me.Button5.Text = "..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(315, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 23)
        Me.Button3.TabIndex = 68
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FormCodeTextBox
        '
        Me.FormCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "formCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormCodeTextBox.Enabled = False
        Me.FormCodeTextBox.Location = New System.Drawing.Point(245, 20)
        Me.FormCodeTextBox.Name = "FormCodeTextBox"
        Me.FormCodeTextBox.Size = New System.Drawing.Size(68, 20)
        Me.FormCodeTextBox.TabIndex = 53
        '
        'CommentTextBox
        '
        Me.CommentTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CommentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "comment", True))
        Me.CommentTextBox.Location = New System.Drawing.Point(452, 71)
        Me.CommentTextBox.Name = "CommentTextBox"
        Me.CommentTextBox.Size = New System.Drawing.Size(555, 20)
        Me.CommentTextBox.TabIndex = 63
        '
        'AmountTextBox
        '
        Me.AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "amount", True))
        Me.AmountTextBox.Location = New System.Drawing.Point(245, 46)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.Size = New System.Drawing.Size(68, 20)
        Me.AmountTextBox.TabIndex = 55
        '
        'ContentTextBox
        '
        Me.ContentTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "content", True))
        Me.ContentTextBox.Location = New System.Drawing.Point(452, 45)
        Me.ContentTextBox.Name = "ContentTextBox"
        Me.ContentTextBox.Size = New System.Drawing.Size(555, 20)
        Me.ContentTextBox.TabIndex = 61
        '
        'MaesuryCodeTextBox
        '
        Me.MaesuryCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "maesuryCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MaesuryCodeTextBox.Enabled = False
        Me.MaesuryCodeTextBox.Location = New System.Drawing.Point(245, 72)
        Me.MaesuryCodeTextBox.Name = "MaesuryCodeTextBox"
        Me.MaesuryCodeTextBox.Size = New System.Drawing.Size(68, 20)
        Me.MaesuryCodeTextBox.TabIndex = 57
        '
        'MonetizationCheckBox
        '
        Me.MonetizationCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fakt_naznBindingSource, "monetization", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MonetizationCheckBox.Location = New System.Drawing.Point(503, 15)
        Me.MonetizationCheckBox.Name = "MonetizationCheckBox"
        Me.MonetizationCheckBox.Size = New System.Drawing.Size(38, 24)
        Me.MonetizationCheckBox.TabIndex = 59
        Me.MonetizationCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.CriteriaTextBox)
        Me.GroupBox3.Controls.Add(CriteriaLabel)
        Me.GroupBox3.Controls.Add(Me.UsingSignCheckBox)
        Me.GroupBox3.Controls.Add(UsingSignLabel)
        Me.GroupBox3.Location = New System.Drawing.Point(375, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(645, 169)
        Me.GroupBox3.TabIndex = 67
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Сведения о нуждаемости"
        '
        'CriteriaTextBox
        '
        Me.CriteriaTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CriteriaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "criteria", True))
        Me.CriteriaTextBox.Location = New System.Drawing.Point(11, 62)
        Me.CriteriaTextBox.MaxLength = 500
        Me.CriteriaTextBox.Multiline = True
        Me.CriteriaTextBox.Name = "CriteriaTextBox"
        Me.CriteriaTextBox.Size = New System.Drawing.Size(628, 101)
        Me.CriteriaTextBox.TabIndex = 51
        '
        'UsingSignCheckBox
        '
        Me.UsingSignCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fakt_naznBindingSource, "usingSign", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.UsingSignCheckBox.Location = New System.Drawing.Point(271, 19)
        Me.UsingSignCheckBox.Name = "UsingSignCheckBox"
        Me.UsingSignCheckBox.Size = New System.Drawing.Size(31, 24)
        Me.UsingSignCheckBox.TabIndex = 49
        Me.UsingSignCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DateFinishMaskedTextBox)
        Me.GroupBox2.Controls.Add(Me.DateStartMaskedTextBox)
        Me.GroupBox2.Controls.Add(Me.Decision_dateMaskedTextBox)
        Me.GroupBox2.Controls.Add(Decision_dateLabel)
        Me.GroupBox2.Controls.Add(DateStartLabel)
        Me.GroupBox2.Controls.Add(DateFinishLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 68)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(362, 107)
        Me.GroupBox2.TabIndex = 66
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Сроки действия МСЗ"
        '
        'DateFinishMaskedTextBox
        '
        Me.DateFinishMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "dateFinish", True))
        Me.DateFinishMaskedTextBox.Location = New System.Drawing.Point(245, 75)
        Me.DateFinishMaskedTextBox.Mask = "00.00.0000"
        Me.DateFinishMaskedTextBox.Name = "DateFinishMaskedTextBox"
        Me.DateFinishMaskedTextBox.Size = New System.Drawing.Size(73, 20)
        Me.DateFinishMaskedTextBox.TabIndex = 49
        '
        'DateStartMaskedTextBox
        '
        Me.DateStartMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "dateStart", True))
        Me.DateStartMaskedTextBox.Location = New System.Drawing.Point(245, 49)
        Me.DateStartMaskedTextBox.Mask = "00.00.0000"
        Me.DateStartMaskedTextBox.Name = "DateStartMaskedTextBox"
        Me.DateStartMaskedTextBox.Size = New System.Drawing.Size(72, 20)
        Me.DateStartMaskedTextBox.TabIndex = 48
        '
        'Decision_dateMaskedTextBox
        '
        Me.Decision_dateMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "decision_date", True))
        Me.Decision_dateMaskedTextBox.Location = New System.Drawing.Point(245, 23)
        Me.Decision_dateMaskedTextBox.Mask = "00.00.0000"
        Me.Decision_dateMaskedTextBox.Name = "Decision_dateMaskedTextBox"
        Me.Decision_dateMaskedTextBox.Size = New System.Drawing.Size(73, 20)
        Me.Decision_dateMaskedTextBox.TabIndex = 47
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(326, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 23)
        Me.Button2.TabIndex = 65
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(326, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 23)
        Me.Button1.TabIndex = 64
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LMSZIDTextBox
        '
        Me.LMSZIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "LMSZID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LMSZIDTextBox.Enabled = False
        Me.LMSZIDTextBox.Location = New System.Drawing.Point(148, 11)
        Me.LMSZIDTextBox.Name = "LMSZIDTextBox"
        Me.LMSZIDTextBox.Size = New System.Drawing.Size(177, 20)
        Me.LMSZIDTextBox.TabIndex = 39
        '
        'CategoryIDTextBox
        '
        Me.CategoryIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "categoryID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CategoryIDTextBox.Enabled = False
        Me.CategoryIDTextBox.Location = New System.Drawing.Point(148, 37)
        Me.CategoryIDTextBox.Name = "CategoryIDTextBox"
        Me.CategoryIDTextBox.Size = New System.Drawing.Size(177, 20)
        Me.CategoryIDTextBox.TabIndex = 41
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.SplitContainer2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1026, 291)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Сведения о лицах, являющимся основанием для возниконования права"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button9)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button8)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ReasonViewDataGridView)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AutoScroll = True
        Me.SplitContainer2.Panel2.Controls.Add(Me.TabControl2)
        Me.SplitContainer2.Size = New System.Drawing.Size(1020, 285)
        Me.SplitContainer2.SplitterDistance = 487
        Me.SplitContainer2.TabIndex = 1
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(177, 1)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(171, 23)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "Удалить"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(0, 1)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(171, 23)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "Добавить"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ReasonViewDataGridView
        '
        Me.ReasonViewDataGridView.AllowUserToAddRows = False
        Me.ReasonViewDataGridView.AllowUserToDeleteRows = False
        Me.ReasonViewDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReasonViewDataGridView.AutoGenerateColumns = False
        Me.ReasonViewDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReasonViewDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.reason_id, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.ReasonViewDataGridView.DataSource = Me.ReasonViewBindingSource
        Me.ReasonViewDataGridView.Location = New System.Drawing.Point(0, 26)
        Me.ReasonViewDataGridView.Name = "ReasonViewDataGridView"
        Me.ReasonViewDataGridView.ReadOnly = True
        Me.ReasonViewDataGridView.Size = New System.Drawing.Size(484, 255)
        Me.ReasonViewDataGridView.TabIndex = 0
        '
        'reason_id
        '
        Me.reason_id.DataPropertyName = "reason_id"
        Me.reason_id.HeaderText = "reason_id"
        Me.reason_id.Name = "reason_id"
        Me.reason_id.ReadOnly = True
        Me.reason_id.Visible = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(529, 285)
        Me.TabControl2.TabIndex = 36
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.SNILSTextBox1)
        Me.TabPage4.Controls.Add(SNILSLabel1)
        Me.TabPage4.Controls.Add(Me.PolTextBox1)
        Me.TabPage4.Controls.Add(PolLabel1)
        Me.TabPage4.Controls.Add(FaLabel1)
        Me.TabPage4.Controls.Add(Me.DrDateTimePicker1)
        Me.TabPage4.Controls.Add(Me.FaTextBox1)
        Me.TabPage4.Controls.Add(DrLabel1)
        Me.TabPage4.Controls.Add(ImLabel1)
        Me.TabPage4.Controls.Add(Me.OtTextBox1)
        Me.TabPage4.Controls.Add(Me.ImTextBox1)
        Me.TabPage4.Controls.Add(OtLabel1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(521, 259)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Анкетные данные"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'SNILSTextBox1
        '
        Me.SNILSTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "SNILS", True))
        Me.SNILSTextBox1.Enabled = False
        Me.SNILSTextBox1.Location = New System.Drawing.Point(103, 10)
        Me.SNILSTextBox1.Name = "SNILSTextBox1"
        Me.SNILSTextBox1.Size = New System.Drawing.Size(200, 20)
        Me.SNILSTextBox1.TabIndex = 1
        '
        'PolTextBox1
        '
        Me.PolTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "pol", True))
        Me.PolTextBox1.Enabled = False
        Me.PolTextBox1.Location = New System.Drawing.Point(103, 140)
        Me.PolTextBox1.Name = "PolTextBox1"
        Me.PolTextBox1.Size = New System.Drawing.Size(43, 20)
        Me.PolTextBox1.TabIndex = 11
        '
        'DrDateTimePicker1
        '
        Me.DrDateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReasonViewBindingSource, "dr", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, System.Windows.Forms.DateTimePicker.MinimumDateTime))
        Me.DrDateTimePicker1.Enabled = False
        Me.DrDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DrDateTimePicker1.Location = New System.Drawing.Point(103, 114)
        Me.DrDateTimePicker1.Name = "DrDateTimePicker1"
        Me.DrDateTimePicker1.Size = New System.Drawing.Size(106, 20)
        Me.DrDateTimePicker1.TabIndex = 9
        '
        'FaTextBox1
        '
        Me.FaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "fa", True))
        Me.FaTextBox1.Enabled = False
        Me.FaTextBox1.Location = New System.Drawing.Point(103, 36)
        Me.FaTextBox1.Name = "FaTextBox1"
        Me.FaTextBox1.Size = New System.Drawing.Size(200, 20)
        Me.FaTextBox1.TabIndex = 3
        '
        'OtTextBox1
        '
        Me.OtTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "ot", True))
        Me.OtTextBox1.Enabled = False
        Me.OtTextBox1.Location = New System.Drawing.Point(103, 88)
        Me.OtTextBox1.Name = "OtTextBox1"
        Me.OtTextBox1.Size = New System.Drawing.Size(200, 20)
        Me.OtTextBox1.TabIndex = 7
        '
        'ImTextBox1
        '
        Me.ImTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "im", True))
        Me.ImTextBox1.Enabled = False
        Me.ImTextBox1.Location = New System.Drawing.Point(103, 62)
        Me.ImTextBox1.Name = "ImTextBox1"
        Me.ImTextBox1.Size = New System.Drawing.Size(200, 20)
        Me.ImTextBox1.TabIndex = 5
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Pas_seriaTextBox)
        Me.TabPage5.Controls.Add(Pas_seriaLabel)
        Me.TabPage5.Controls.Add(Me.Pas_kemTextBox)
        Me.TabPage5.Controls.Add(Pas_kemLabel)
        Me.TabPage5.Controls.Add(Pas_nomerLabel)
        Me.TabPage5.Controls.Add(Me.Pas_dateDateTimePicker)
        Me.TabPage5.Controls.Add(Me.Pas_nomerTextBox)
        Me.TabPage5.Controls.Add(Pas_dateLabel)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(521, 259)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "Паспорт РФ"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Pas_seriaTextBox
        '
        Me.Pas_seriaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "pas_seria", True))
        Me.Pas_seriaTextBox.Enabled = False
        Me.Pas_seriaTextBox.Location = New System.Drawing.Point(81, 6)
        Me.Pas_seriaTextBox.Name = "Pas_seriaTextBox"
        Me.Pas_seriaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Pas_seriaTextBox.TabIndex = 15
        '
        'Pas_kemTextBox
        '
        Me.Pas_kemTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pas_kemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "pas_kem", True))
        Me.Pas_kemTextBox.Enabled = False
        Me.Pas_kemTextBox.Location = New System.Drawing.Point(81, 84)
        Me.Pas_kemTextBox.Name = "Pas_kemTextBox"
        Me.Pas_kemTextBox.Size = New System.Drawing.Size(434, 20)
        Me.Pas_kemTextBox.TabIndex = 21
        '
        'Pas_dateDateTimePicker
        '
        Me.Pas_dateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReasonViewBindingSource, "pas_date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, System.Windows.Forms.DateTimePicker.MinimumDateTime))
        Me.Pas_dateDateTimePicker.Enabled = False
        Me.Pas_dateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Pas_dateDateTimePicker.Location = New System.Drawing.Point(81, 58)
        Me.Pas_dateDateTimePicker.Name = "Pas_dateDateTimePicker"
        Me.Pas_dateDateTimePicker.Size = New System.Drawing.Size(93, 20)
        Me.Pas_dateDateTimePicker.TabIndex = 19
        '
        'Pas_nomerTextBox
        '
        Me.Pas_nomerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "pas_nomer", True))
        Me.Pas_nomerTextBox.Enabled = False
        Me.Pas_nomerTextBox.Location = New System.Drawing.Point(81, 32)
        Me.Pas_nomerTextBox.Name = "Pas_nomerTextBox"
        Me.Pas_nomerTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Pas_nomerTextBox.TabIndex = 17
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Rogd_seriaTextBox)
        Me.TabPage6.Controls.Add(Me.Rogd_kemTextBox)
        Me.TabPage6.Controls.Add(Rogd_kemLabel)
        Me.TabPage6.Controls.Add(Me.Rogd_dateDateTimePicker)
        Me.TabPage6.Controls.Add(Rogd_dateLabel)
        Me.TabPage6.Controls.Add(Me.Rogd_nomerTextBox)
        Me.TabPage6.Controls.Add(Rogd_nomerLabel)
        Me.TabPage6.Controls.Add(Rogd_seriaLabel)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(521, 259)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "Свидетельство о рождении"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Rogd_seriaTextBox
        '
        Me.Rogd_seriaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "rogd_seria", True))
        Me.Rogd_seriaTextBox.Enabled = False
        Me.Rogd_seriaTextBox.Location = New System.Drawing.Point(75, 6)
        Me.Rogd_seriaTextBox.MaxLength = 4
        Me.Rogd_seriaTextBox.Name = "Rogd_seriaTextBox"
        Me.Rogd_seriaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Rogd_seriaTextBox.TabIndex = 29
        '
        'Rogd_kemTextBox
        '
        Me.Rogd_kemTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rogd_kemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "rogd_kem", True))
        Me.Rogd_kemTextBox.Enabled = False
        Me.Rogd_kemTextBox.Location = New System.Drawing.Point(75, 84)
        Me.Rogd_kemTextBox.Name = "Rogd_kemTextBox"
        Me.Rogd_kemTextBox.Size = New System.Drawing.Size(440, 20)
        Me.Rogd_kemTextBox.TabIndex = 35
        '
        'Rogd_dateDateTimePicker
        '
        Me.Rogd_dateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReasonViewBindingSource, "rogd_date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, System.Windows.Forms.DateTimePicker.MinimumDateTime))
        Me.Rogd_dateDateTimePicker.Enabled = False
        Me.Rogd_dateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Rogd_dateDateTimePicker.Location = New System.Drawing.Point(75, 58)
        Me.Rogd_dateDateTimePicker.Name = "Rogd_dateDateTimePicker"
        Me.Rogd_dateDateTimePicker.Size = New System.Drawing.Size(98, 20)
        Me.Rogd_dateDateTimePicker.TabIndex = 33
        '
        'Rogd_nomerTextBox
        '
        Me.Rogd_nomerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "rogd_nomer", True))
        Me.Rogd_nomerTextBox.Enabled = False
        Me.Rogd_nomerTextBox.Location = New System.Drawing.Point(75, 32)
        Me.Rogd_nomerTextBox.MaxLength = 6
        Me.Rogd_nomerTextBox.Name = "Rogd_nomerTextBox"
        Me.Rogd_nomerTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Rogd_nomerTextBox.TabIndex = 31
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.In_nomerTextBox)
        Me.TabPage7.Controls.Add(In_nomerLabel)
        Me.TabPage7.Controls.Add(Me.In_kemTextBox)
        Me.TabPage7.Controls.Add(In_kemLabel)
        Me.TabPage7.Controls.Add(In_dateLabel)
        Me.TabPage7.Controls.Add(Me.In_dateDateTimePicker)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(521, 259)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "Паспорт иностранного гражданина"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'In_nomerTextBox
        '
        Me.In_nomerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "in_nomer", True))
        Me.In_nomerTextBox.Enabled = False
        Me.In_nomerTextBox.Location = New System.Drawing.Point(148, 6)
        Me.In_nomerTextBox.MaxLength = 25
        Me.In_nomerTextBox.Name = "In_nomerTextBox"
        Me.In_nomerTextBox.Size = New System.Drawing.Size(129, 20)
        Me.In_nomerTextBox.TabIndex = 23
        '
        'In_kemTextBox
        '
        Me.In_kemTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.In_kemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReasonViewBindingSource, "in_kem", True))
        Me.In_kemTextBox.Enabled = False
        Me.In_kemTextBox.Location = New System.Drawing.Point(148, 58)
        Me.In_kemTextBox.Name = "In_kemTextBox"
        Me.In_kemTextBox.Size = New System.Drawing.Size(367, 20)
        Me.In_kemTextBox.TabIndex = 200
        '
        'In_dateDateTimePicker
        '
        Me.In_dateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReasonViewBindingSource, "in_date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, System.Windows.Forms.DateTimePicker.MinimumDateTime))
        Me.In_dateDateTimePicker.Enabled = False
        Me.In_dateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.In_dateDateTimePicker.Location = New System.Drawing.Point(148, 32)
        Me.In_dateDateTimePicker.Name = "In_dateDateTimePicker"
        Me.In_dateDateTimePicker.Size = New System.Drawing.Size(95, 20)
        Me.In_dateDateTimePicker.TabIndex = 25
        '
        'Id_anketaTextBox
        '
        Me.Id_anketaTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Id_anketaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipientBindingSource, "id_anketa", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Id_anketaTextBox.Location = New System.Drawing.Point(367, 78)
        Me.Id_anketaTextBox.Name = "Id_anketaTextBox"
        Me.Id_anketaTextBox.Size = New System.Drawing.Size(21, 20)
        Me.Id_anketaTextBox.TabIndex = 14
        '
        'Id_faktTextBox
        '
        Me.Id_faktTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Id_faktTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipientBindingSource, "id_fakt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Id_faktTextBox.Location = New System.Drawing.Point(367, 78)
        Me.Id_faktTextBox.Name = "Id_faktTextBox"
        Me.Id_faktTextBox.Size = New System.Drawing.Size(21, 20)
        Me.Id_faktTextBox.TabIndex = 13
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.LinkLabel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FaktViewDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Kod_postTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Id_faktTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.IdTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Id_anketaTextBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button6)
        Me.SplitContainer1.Size = New System.Drawing.Size(1037, 486)
        Me.SplitContainer1.SplitterDistance = 127
        Me.SplitContainer1.TabIndex = 7
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(9, 109)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(94, 13)
        Me.LinkLabel2.TabIndex = 40
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Выгрузить в CSV"
        '
        'FaktViewDataGridView
        '
        Me.FaktViewDataGridView.AllowUserToAddRows = False
        Me.FaktViewDataGridView.AllowUserToDeleteRows = False
        Me.FaktViewDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FaktViewDataGridView.AutoGenerateColumns = False
        Me.FaktViewDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FaktViewDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.Column1, Me.id_rec, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn27})
        Me.FaktViewDataGridView.DataSource = Me.FaktViewBindingSource
        Me.FaktViewDataGridView.Location = New System.Drawing.Point(4, 0)
        Me.FaktViewDataGridView.Name = "FaktViewDataGridView"
        Me.FaktViewDataGridView.ReadOnly = True
        Me.FaktViewDataGridView.Size = New System.Drawing.Size(1033, 106)
        Me.FaktViewDataGridView.TabIndex = 6
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Text = "Выбрать"
        Me.Column1.ToolTipText = "Выбрать"
        Me.Column1.UseColumnTextForLinkValue = True
        Me.Column1.Width = 70
        '
        'Kod_postTextBox
        '
        Me.Kod_postTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Kod_postTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "kod_post", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Kod_postTextBox.Location = New System.Drawing.Point(367, 80)
        Me.Kod_postTextBox.Name = "Kod_postTextBox"
        Me.Kod_postTextBox.Size = New System.Drawing.Size(21, 20)
        Me.Kod_postTextBox.TabIndex = 41
        '
        'IdTextBox
        '
        Me.IdTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fakt_naznBindingSource, "id", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IdTextBox.Location = New System.Drawing.Point(367, 80)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(21, 20)
        Me.IdTextBox.TabIndex = 40
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Button10.Location = New System.Drawing.Point(887, 319)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(143, 33)
        Me.Button10.TabIndex = 7
        Me.Button10.Text = "Экспорт в XML"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(147, 322)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(125, 26)
        Me.Button4.TabIndex = 39
        Me.Button4.Text = "Сохранить"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button6.Location = New System.Drawing.Point(4, 322)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(137, 26)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Добавить"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'id
        '
        Me.id.DataPropertyName = "id"
        Me.id.HeaderText = ""
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Width = 5
        '
        'id_rec
        '
        Me.id_rec.DataPropertyName = "id_recipient"
        Me.id_rec.HeaderText = "id_recipient"
        Me.id_rec.Name = "id_rec"
        Me.id_rec.ReadOnly = True
        Me.id_rec.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SNILS"
        Me.DataGridViewTextBoxColumn3.HeaderText = "СНИЛС"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "fa"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Фамилия"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "im"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Имя"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ot"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Отчество"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "dr"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Дата рождения"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LMSZID"
        Me.DataGridViewTextBoxColumn9.HeaderText = "ID МСЗ"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "categoryID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ID категории"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "amount"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Размер"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "n"
        Me.DataGridViewTextBoxColumn27.HeaderText = "n"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'FaktViewBindingSource
        '
        Me.FaktViewBindingSource.DataMember = "FaktView"
        Me.FaktViewBindingSource.DataSource = Me.FaktNaznDataSet
        '
        'FaktNaznDataSet
        '
        Me.FaktNaznDataSet.DataSetName = "FaktNaznDataSet"
        Me.FaktNaznDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Fakt_naznBindingSource
        '
        Me.Fakt_naznBindingSource.DataMember = "Fakt_nazn"
        Me.Fakt_naznBindingSource.DataSource = Me.FaktNaznDataSet
        '
        'RecipientBindingSource
        '
        Me.RecipientBindingSource.DataMember = "recipient"
        Me.RecipientBindingSource.DataSource = Me.FaktNaznDataSet
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "n"
        Me.DataGridViewTextBoxColumn26.HeaderText = "n"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "SNILS"
        Me.DataGridViewTextBoxColumn20.HeaderText = "СНИЛС"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 70
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "fa"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Фамилия"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "im"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Имя"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ot"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Отчество"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "dr"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Дата рождения"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 70
        '
        'ReasonViewBindingSource
        '
        Me.ReasonViewBindingSource.DataMember = "ReasonView"
        Me.ReasonViewBindingSource.DataSource = Me.FaktNaznDataSet
        '
        'ReasonBindingSource
        '
        Me.ReasonBindingSource.DataMember = "reason"
        Me.ReasonBindingSource.DataSource = Me.FaktNaznDataSet
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.anketaTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.docTableAdapter = Nothing
        Me.TableAdapterManager.Fakt_naznTableAdapter = Me.Fakt_naznTableAdapter
        Me.TableAdapterManager.kl_formaTableAdapter = Nothing
        Me.TableAdapterManager.LOC_CATEGORYTableAdapter = Nothing
        Me.TableAdapterManager.LOC_KL_MSZTableAdapter = Nothing
        Me.TableAdapterManager.PostavTableAdapter = Nothing
        Me.TableAdapterManager.reasonTableAdapter = Me.ReasonTableAdapter
        Me.TableAdapterManager.ReasonViewTableAdapter = Nothing
        Me.TableAdapterManager.recipientTableAdapter = Me.RecipientTableAdapter
        Me.TableAdapterManager.UpdateOrder = EGISSO_assistant.FaktNaznDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Fakt_naznTableAdapter
        '
        Me.Fakt_naznTableAdapter.ClearBeforeFill = True
        '
        'ReasonTableAdapter
        '
        Me.ReasonTableAdapter.ClearBeforeFill = True
        '
        'RecipientTableAdapter
        '
        Me.RecipientTableAdapter.ClearBeforeFill = True
        '
        'ReasonViewTableAdapter
        '
        Me.ReasonViewTableAdapter.ClearBeforeFill = True
        '
        'FaktViewTableAdapter
        '
        Me.FaktViewTableAdapter.ClearBeforeFill = True
        '
        'FaktNaznForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1037, 486)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1053, 524)
        Me.Name = "FaktNaznForm"
        Me.Text = "Факты назначения МСЗ"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.ReasonViewDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.FaktViewDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaktViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaktNaznDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fakt_naznBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReasonViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReasonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FaktNaznDataSet As EGISSO_assistant.FaktNaznDataSet
    Friend WithEvents TableAdapterManager As EGISSO_assistant.FaktNaznDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents SNILSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DrDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CriteriaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UsingSignCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LMSZIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FormCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaesuryCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MonetizationCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ReasonViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReasonViewTableAdapter As EGISSO_assistant.FaktNaznDataSetTableAdapters.ReasonViewTableAdapter
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ReasonViewDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents SNILSTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PolTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DrDateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents FaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OtTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ImTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Pas_seriaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pas_kemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pas_dateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Pas_nomerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Rogd_seriaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rogd_kemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rogd_dateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Rogd_nomerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents In_nomerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents In_kemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents In_dateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Fakt_naznBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fakt_naznTableAdapter As EGISSO_assistant.FaktNaznDataSetTableAdapters.Fakt_naznTableAdapter
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RecipientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecipientTableAdapter As EGISSO_assistant.FaktNaznDataSetTableAdapters.recipientTableAdapter
    Friend WithEvents Id_anketaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Id_faktTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateStartMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Decision_dateMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Kod_postTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Pas_seriaLabel2 As System.Windows.Forms.Label
    Friend WithEvents Pas_nomerLabel2 As System.Windows.Forms.Label
    Friend WithEvents Pas_kemLabel2 As System.Windows.Forms.Label
    Friend WithEvents Pas_dateLabel2 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Rogd_kemLabel2 As System.Windows.Forms.Label
    Friend WithEvents Rogd_dateLabel2 As System.Windows.Forms.Label
    Friend WithEvents Rogd_nomerLabel2 As System.Windows.Forms.Label
    Friend WithEvents Rogd_seriaLabel2 As System.Windows.Forms.Label
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents In_kemLabel2 As System.Windows.Forms.Label
    Friend WithEvents In_dateLabel2 As System.Windows.Forms.Label
    Friend WithEvents In_nomerLabel2 As System.Windows.Forms.Label
    Friend WithEvents FaktViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FaktViewTableAdapter As EGISSO_assistant.FaktNaznDataSetTableAdapters.FaktViewTableAdapter
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents FaktViewDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ReasonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReasonTableAdapter As EGISSO_assistant.FaktNaznDataSetTableAdapters.reasonTableAdapter
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents reason_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents id_rec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateFinishMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

End Class
