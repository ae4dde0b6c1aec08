<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Select_MSZ_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Select_MSZ_Form))
        Me.LocMSZ_DataSet = New EGISSO_assistant.LocMSZ_DataSet()
        Me.LOC_KL_MSZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LOC_KL_MSZTableAdapter = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_KL_MSZTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager()
        Me.LOC_KL_MSZDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Выбрать = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.LocMSZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_KL_MSZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_KL_MSZDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableAdapterManager.Loc_catTableAdapter = Nothing
        Me.TableAdapterManager.LOC_KL_MSZTableAdapter = Me.LOC_KL_MSZTableAdapter
        Me.TableAdapterManager.LOC_sub_CategoryTableAdapter = Nothing
        Me.TableAdapterManager.LOC_sub_istFINTableAdapter = Nothing
        Me.TableAdapterManager.LOC_sub_NPATableAdapter = Nothing
        Me.TableAdapterManager.LOC_sub_territoriesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LOC_KL_MSZDataGridView
        '
        Me.LOC_KL_MSZDataGridView.AllowUserToAddRows = False
        Me.LOC_KL_MSZDataGridView.AutoGenerateColumns = False
        Me.LOC_KL_MSZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LOC_KL_MSZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Выбрать, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.LOC_KL_MSZDataGridView.DataSource = Me.LOC_KL_MSZBindingSource
        Me.LOC_KL_MSZDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LOC_KL_MSZDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.LOC_KL_MSZDataGridView.Name = "LOC_KL_MSZDataGridView"
        Me.LOC_KL_MSZDataGridView.Size = New System.Drawing.Size(701, 368)
        Me.LOC_KL_MSZDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'Выбрать
        '
        Me.Выбрать.HeaderText = ""
        Me.Выбрать.Name = "Выбрать"
        Me.Выбрать.Text = "Выбрать"
        Me.Выбрать.ToolTipText = "Выбрать"
        Me.Выбрать.UseColumnTextForLinkValue = True
        Me.Выбрать.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "codeMSZ"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Типовой код"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Локальный код"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "title"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Наименование"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Select_MSZ_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(701, 368)
        Me.Controls.Add(Me.LOC_KL_MSZDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Select_MSZ_Form"
        Me.Text = "Выбор локальной МСЗ"
        CType(Me.LocMSZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_KL_MSZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_KL_MSZDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LocMSZ_DataSet As EGISSO_assistant.LocMSZ_DataSet
    Friend WithEvents LOC_KL_MSZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOC_KL_MSZTableAdapter As EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_KL_MSZTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents LOC_KL_MSZDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Выбрать As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
