<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Select_local_cat_FAKTForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Select_local_cat_FAKTForm))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LocMSZ_DataSet = New EGISSO_assistant.LocMSZ_DataSet()
        Me.LOC_CATEGORYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LOC_CATEGORYTableAdapter = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_CATEGORYTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager()
        Me.LOC_CATEGORYDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CType(Me.LocMSZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_CATEGORYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_CATEGORYDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(57, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(576, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "ПОИСК"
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
        Me.LOC_CATEGORYDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LOC_CATEGORYDataGridView.AutoGenerateColumns = False
        Me.LOC_CATEGORYDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LOC_CATEGORYDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Column1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3})
        Me.LOC_CATEGORYDataGridView.DataSource = Me.LOC_CATEGORYBindingSource
        Me.LOC_CATEGORYDataGridView.Location = New System.Drawing.Point(3, 30)
        Me.LOC_CATEGORYDataGridView.Name = "LOC_CATEGORYDataGridView"
        Me.LOC_CATEGORYDataGridView.ReadOnly = True
        Me.LOC_CATEGORYDataGridView.Size = New System.Drawing.Size(630, 248)
        Me.LOC_CATEGORYDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 5
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Text = "Выбор"
        Me.Column1.ToolTipText = "Выбор"
        Me.Column1.UseColumnTextForLinkValue = True
        Me.Column1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Локальный код"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "codeCategoryKMSZ"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Типовой код"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "title"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Наименование"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 285)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(447, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "*для пополнения списка категорий перейдите в локальный классификатор категорий"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(574, 285)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(50, 13)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Перейти"
        '
        'Select_local_cat_FAKTForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 304)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LOC_CATEGORYDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Select_local_cat_Form"
        Me.Text = "Выбор локальной категории"
        CType(Me.LocMSZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_CATEGORYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_CATEGORYDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LocMSZ_DataSet As EGISSO_assistant.LocMSZ_DataSet
    Friend WithEvents LOC_CATEGORYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOC_CATEGORYTableAdapter As EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_CATEGORYTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents LOC_CATEGORYDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
