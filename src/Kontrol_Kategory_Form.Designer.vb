<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kontrol_Kategory_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kontrol_Kategory_Form))
        Me.LocMSZ_DataSet = New EGISSO_assistant.LocMSZ_DataSet()
        Me.LOC_CATEGORYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LOC_CATEGORYTableAdapter = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_CATEGORYTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager()
        Me.LOC_CATEGORYDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.LocMSZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_CATEGORYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_CATEGORYDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LocMSZ_DataSet
        '
        Me.LocMSZ_DataSet.DataSetName = "LocMSZ_DataSet"
        Me.LocMSZ_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LOC_CATEGORYBindingSource
        '
        Me.LOC_CATEGORYBindingSource.DataMember = "LOC_CATEGORY"
        Me.LOC_CATEGORYBindingSource.DataSource = Me.LocMSZ_DataSet
        '
        'LOC_CATEGORYTableAdapter
        '
        Me.LOC_CATEGORYTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.LOC_CATEGORYTableAdapter = Me.LOC_CATEGORYTableAdapter
        Me.TableAdapterManager.Loc_catTableAdapter = Nothing
        Me.TableAdapterManager.LOC_KL_MSZTableAdapter = Nothing
        Me.TableAdapterManager.LOC_sub_CategoryTableAdapter = Nothing
        Me.TableAdapterManager.LOC_sub_istFINTableAdapter = Nothing
        Me.TableAdapterManager.LOC_sub_NPATableAdapter = Nothing
        Me.TableAdapterManager.LOC_sub_territoriesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LOC_CATEGORYDataGridView
        '
        Me.LOC_CATEGORYDataGridView.AllowUserToAddRows = False
        Me.LOC_CATEGORYDataGridView.AllowUserToDeleteRows = False
        Me.LOC_CATEGORYDataGridView.AutoGenerateColumns = False
        Me.LOC_CATEGORYDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LOC_CATEGORYDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.LOC_CATEGORYDataGridView.DataSource = Me.LOC_CATEGORYBindingSource
        Me.LOC_CATEGORYDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LOC_CATEGORYDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.LOC_CATEGORYDataGridView.Name = "LOC_CATEGORYDataGridView"
        Me.LOC_CATEGORYDataGridView.ReadOnly = True
        Me.LOC_CATEGORYDataGridView.Size = New System.Drawing.Size(669, 320)
        Me.LOC_CATEGORYDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID категории"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "codeCategoryKMSZ"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Типовой код"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Локальный код категории"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "title"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Наименование "
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Kontrol_Kategory_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 320)
        Me.Controls.Add(Me.LOC_CATEGORYDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Kontrol_Kategory_Form"
        Me.Text = "Контроль категорий"
        CType(Me.LocMSZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_CATEGORYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_CATEGORYDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LocMSZ_DataSet As EGISSO_assistant.LocMSZ_DataSet
    Friend WithEvents LOC_CATEGORYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOC_CATEGORYTableAdapter As EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_CATEGORYTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents LOC_CATEGORYDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
