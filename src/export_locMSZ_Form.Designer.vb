<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class export_locMSZ_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(export_locMSZ_Form))
        Me.LocMSZ_DataSet = New EGISSO_assistant.LocMSZ_DataSet()
        Me.LOC_KL_MSZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LOC_KL_MSZTableAdapter = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_KL_MSZTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager()
        Me.Loc_catTableAdapter = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.Loc_catTableAdapter()
        Me.LOC_sub_istFINTableAdapter = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_sub_istFINTableAdapter()
        Me.LOC_sub_NPATableAdapter = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_sub_NPATableAdapter()
        Me.LOC_sub_territoriesTableAdapter = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_sub_territoriesTableAdapter()
        Me.LOC_KL_MSZDataGridView = New System.Windows.Forms.DataGridView()
        Me.Loc_catBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Loc_catDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOC_sub_istFINBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LOC_sub_istFINDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOC_sub_territoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LOC_sub_territoriesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOC_sub_NPABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LOC_sub_NPADataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.estimation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.LocMSZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_KL_MSZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_KL_MSZDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Loc_catBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Loc_catDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_sub_istFINBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_sub_istFINDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_sub_territoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_sub_territoriesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_sub_NPABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_sub_NPADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LocMSZ_DataSet
        '
        Me.LocMSZ_DataSet.DataSetName = "LocMSZ_DataSet"
        Me.LocMSZ_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LOC_KL_MSZBindingSource
        '
        Me.LOC_KL_MSZBindingSource.DataMember = "LOC_KL_MSZ"
        Me.LOC_KL_MSZBindingSource.DataSource = Me.LocMSZ_DataSet
        '
        'LOC_KL_MSZTableAdapter
        '
        Me.LOC_KL_MSZTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.LOC_CATEGORYTableAdapter = Nothing
        Me.TableAdapterManager.Loc_catTableAdapter = Me.Loc_catTableAdapter
        Me.TableAdapterManager.LOC_KL_MSZTableAdapter = Me.LOC_KL_MSZTableAdapter
        Me.TableAdapterManager.LOC_sub_CategoryTableAdapter = Nothing
        Me.TableAdapterManager.LOC_sub_istFINTableAdapter = Me.LOC_sub_istFINTableAdapter
        Me.TableAdapterManager.LOC_sub_NPATableAdapter = Me.LOC_sub_NPATableAdapter
        Me.TableAdapterManager.LOC_sub_territoriesTableAdapter = Me.LOC_sub_territoriesTableAdapter
        Me.TableAdapterManager.UpdateOrder = EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Loc_catTableAdapter
        '
        Me.Loc_catTableAdapter.ClearBeforeFill = True
        '
        'LOC_sub_istFINTableAdapter
        '
        Me.LOC_sub_istFINTableAdapter.ClearBeforeFill = True
        '
        'LOC_sub_NPATableAdapter
        '
        Me.LOC_sub_NPATableAdapter.ClearBeforeFill = True
        '
        'LOC_sub_territoriesTableAdapter
        '
        Me.LOC_sub_territoriesTableAdapter.ClearBeforeFill = True
        '
        'LOC_KL_MSZDataGridView
        '
        Me.LOC_KL_MSZDataGridView.AllowUserToAddRows = False
        Me.LOC_KL_MSZDataGridView.AutoGenerateColumns = False
        Me.LOC_KL_MSZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LOC_KL_MSZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.estimation})
        Me.LOC_KL_MSZDataGridView.DataSource = Me.LOC_KL_MSZBindingSource
        Me.LOC_KL_MSZDataGridView.Location = New System.Drawing.Point(23, 205)
        Me.LOC_KL_MSZDataGridView.Name = "LOC_KL_MSZDataGridView"
        Me.LOC_KL_MSZDataGridView.Size = New System.Drawing.Size(1233, 496)
        Me.LOC_KL_MSZDataGridView.TabIndex = 2
        '
        'Loc_catBindingSource
        '
        Me.Loc_catBindingSource.DataMember = "Loc_cat"
        Me.Loc_catBindingSource.DataSource = Me.LocMSZ_DataSet
        '
        'Loc_catDataGridView
        '
        Me.Loc_catDataGridView.AllowUserToAddRows = False
        Me.Loc_catDataGridView.AutoGenerateColumns = False
        Me.Loc_catDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Loc_catDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.Loc_catDataGridView.DataSource = Me.Loc_catBindingSource
        Me.Loc_catDataGridView.Location = New System.Drawing.Point(23, 249)
        Me.Loc_catDataGridView.Name = "Loc_catDataGridView"
        Me.Loc_catDataGridView.Size = New System.Drawing.Size(970, 129)
        Me.Loc_catDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ID_LOC_MSZ"
        Me.DataGridViewTextBoxColumn16.HeaderText = "ID_LOC_MSZ"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn17.HeaderText = "code"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "title"
        Me.DataGridViewTextBoxColumn18.HeaderText = "title"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "codeCategoryKMSZ"
        Me.DataGridViewTextBoxColumn19.HeaderText = "codeCategoryKMSZ"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'LOC_sub_istFINBindingSource
        '
        Me.LOC_sub_istFINBindingSource.DataMember = "LOC_sub_istFIN"
        Me.LOC_sub_istFINBindingSource.DataSource = Me.LocMSZ_DataSet
        '
        'LOC_sub_istFINDataGridView
        '
        Me.LOC_sub_istFINDataGridView.AllowUserToAddRows = False
        Me.LOC_sub_istFINDataGridView.AutoGenerateColumns = False
        Me.LOC_sub_istFINDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LOC_sub_istFINDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.LOC_sub_istFINDataGridView.DataSource = Me.LOC_sub_istFINBindingSource
        Me.LOC_sub_istFINDataGridView.Location = New System.Drawing.Point(23, 340)
        Me.LOC_sub_istFINDataGridView.Name = "LOC_sub_istFINDataGridView"
        Me.LOC_sub_istFINDataGridView.Size = New System.Drawing.Size(962, 120)
        Me.LOC_sub_istFINDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ID_LOC_MSZ"
        Me.DataGridViewTextBoxColumn20.HeaderText = "ID_LOC_MSZ"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn21.HeaderText = "id"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "codeFundingSource"
        Me.DataGridViewTextBoxColumn22.HeaderText = "codeFundingSource"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "quota"
        Me.DataGridViewTextBoxColumn23.HeaderText = "quota"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "estimation"
        Me.DataGridViewTextBoxColumn24.HeaderText = "estimation"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'LOC_sub_territoriesBindingSource
        '
        Me.LOC_sub_territoriesBindingSource.DataMember = "LOC_sub_territories"
        Me.LOC_sub_territoriesBindingSource.DataSource = Me.LocMSZ_DataSet
        '
        'LOC_sub_territoriesDataGridView
        '
        Me.LOC_sub_territoriesDataGridView.AllowUserToAddRows = False
        Me.LOC_sub_territoriesDataGridView.AutoGenerateColumns = False
        Me.LOC_sub_territoriesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LOC_sub_territoriesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        Me.LOC_sub_territoriesDataGridView.DataSource = Me.LOC_sub_territoriesBindingSource
        Me.LOC_sub_territoriesDataGridView.Location = New System.Drawing.Point(23, 466)
        Me.LOC_sub_territoriesDataGridView.Name = "LOC_sub_territoriesDataGridView"
        Me.LOC_sub_territoriesDataGridView.Size = New System.Drawing.Size(962, 99)
        Me.LOC_sub_territoriesDataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ID_LOC_MSZ"
        Me.DataGridViewTextBoxColumn25.HeaderText = "ID_LOC_MSZ"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn26.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "codeOKTMO"
        Me.DataGridViewTextBoxColumn27.HeaderText = "codeOKTMO"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'LOC_sub_NPABindingSource
        '
        Me.LOC_sub_NPABindingSource.DataMember = "LOC_sub_NPA"
        Me.LOC_sub_NPABindingSource.DataSource = Me.LocMSZ_DataSet
        '
        'LOC_sub_NPADataGridView
        '
        Me.LOC_sub_NPADataGridView.AllowUserToAddRows = False
        Me.LOC_sub_NPADataGridView.AutoGenerateColumns = False
        Me.LOC_sub_NPADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LOC_sub_NPADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34})
        Me.LOC_sub_NPADataGridView.DataSource = Me.LOC_sub_NPABindingSource
        Me.LOC_sub_NPADataGridView.Location = New System.Drawing.Point(23, 547)
        Me.LOC_sub_NPADataGridView.Name = "LOC_sub_NPADataGridView"
        Me.LOC_sub_NPADataGridView.Size = New System.Drawing.Size(615, 130)
        Me.LOC_sub_NPADataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ID_LOC_MSZ"
        Me.DataGridViewTextBoxColumn28.HeaderText = "ID_LOC_MSZ"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn29.HeaderText = "id"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "number"
        Me.DataGridViewTextBoxColumn30.HeaderText = "number"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "dateDoc"
        Me.DataGridViewTextBoxColumn31.HeaderText = "dateDoc"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "title"
        Me.DataGridViewTextBoxColumn32.HeaderText = "title"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Authority"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Authority"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "URL"
        Me.DataGridViewTextBoxColumn34.HeaderText = "URL"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(91, 726)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CheckPathExists = False
        Me.SaveFileDialog1.Filter = """XML файлы|*.xml"""
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn2.HeaderText = "code"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "title"
        Me.DataGridViewTextBoxColumn3.HeaderText = "title"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "dateEnact"
        Me.DataGridViewTextBoxColumn4.HeaderText = "dateEnact"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "dateexpiration"
        Me.DataGridViewTextBoxColumn5.HeaderText = "dateexpiration"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "periodicityCode"
        Me.DataGridViewTextBoxColumn6.HeaderText = "periodicityCode"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "codePartKMSZ"
        Me.DataGridViewTextBoxColumn7.HeaderText = "codePartKMSZ"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "codeMSZ"
        Me.DataGridViewTextBoxColumn8.HeaderText = "codeMSZ"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "codeProvisionForm"
        Me.DataGridViewTextBoxColumn9.HeaderText = "codeProvisionForm"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "codeLevelNPA"
        Me.DataGridViewTextBoxColumn10.HeaderText = "codeLevelNPA"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "KBK"
        Me.DataGridViewTextBoxColumn11.HeaderText = "KBK"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "status"
        Me.DataGridViewTextBoxColumn12.HeaderText = "status"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "p1"
        Me.DataGridViewTextBoxColumn13.HeaderText = "p1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "p2"
        Me.DataGridViewTextBoxColumn14.HeaderText = "p2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'estimation
        '
        Me.estimation.DataPropertyName = "estimation"
        Me.estimation.HeaderText = "estimation"
        Me.estimation.Name = "estimation"
        '
        'export_locMSZ_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 38)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LOC_sub_NPADataGridView)
        Me.Controls.Add(Me.LOC_sub_territoriesDataGridView)
        Me.Controls.Add(Me.LOC_sub_istFINDataGridView)
        Me.Controls.Add(Me.Loc_catDataGridView)
        Me.Controls.Add(Me.LOC_KL_MSZDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(431, 76)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(431, 76)
        Me.Name = "export_locMSZ_Form"
        Me.Text = "Ждите... идет формирование локального реестра МСЗ..."
        CType(Me.LocMSZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_KL_MSZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_KL_MSZDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Loc_catBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Loc_catDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_sub_istFINBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_sub_istFINDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_sub_territoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_sub_territoriesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_sub_NPABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_sub_NPADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LocMSZ_DataSet As EGISSO_assistant.LocMSZ_DataSet
    Friend WithEvents LOC_KL_MSZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOC_KL_MSZTableAdapter As EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_KL_MSZTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Loc_catTableAdapter As EGISSO_assistant.LocMSZ_DataSetTableAdapters.Loc_catTableAdapter
    Friend WithEvents LOC_KL_MSZDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Loc_catBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOC_sub_istFINTableAdapter As EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_sub_istFINTableAdapter
    Friend WithEvents Loc_catDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOC_sub_istFINBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOC_sub_territoriesTableAdapter As EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_sub_territoriesTableAdapter
    Friend WithEvents LOC_sub_istFINDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOC_sub_territoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOC_sub_NPATableAdapter As EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_sub_NPATableAdapter
    Friend WithEvents LOC_sub_territoriesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOC_sub_NPABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOC_sub_NPADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents estimation As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
