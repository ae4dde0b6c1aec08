<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class select_kateg_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(select_kateg_Form))
        Me.Kl_mszDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kl_mszBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet = New EGISSO_assistant.DataSet()
        Me.Kl_mszTableAdapter = New EGISSO_assistant.DataSetTableAdapters.kl_mszTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.DataSetTableAdapters.TableAdapterManager()
        CType(Me.Kl_mszDataGridView,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Kl_mszBindingSource,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DataSet,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Kl_mszDataGridView
        '
        Me.Kl_mszDataGridView.AllowUserToAddRows = false
        Me.Kl_mszDataGridView.AllowUserToDeleteRows = false
        Me.Kl_mszDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Kl_mszDataGridView.AutoGenerateColumns = false
        Me.Kl_mszDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kl_mszDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.Kl_mszDataGridView.DataSource = Me.Kl_mszBindingSource
        Me.Kl_mszDataGridView.Location = New System.Drawing.Point(1, 32)
        Me.Kl_mszDataGridView.Name = "Kl_mszDataGridView"
        Me.Kl_mszDataGridView.ReadOnly = true
        Me.Kl_mszDataGridView.Size = New System.Drawing.Size(632, 346)
        Me.Kl_mszDataGridView.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = true
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Text = "Выбор"
        Me.Column1.ToolTipText = "Выбор"
        Me.Column1.UseColumnTextForLinkValue = true
        Me.Column1.Width = 50
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "ПОИСК:"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(66, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(567, 20)
        Me.TextBox1.TabIndex = 3
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "kod"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Код"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = true
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Наименование"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = true
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "prim"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Примечание"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = true
        '
        'Kl_mszBindingSource
        '
        Me.Kl_mszBindingSource.DataMember = "kl_msz"
        Me.Kl_mszBindingSource.DataSource = Me.DataSet
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Kl_mszTableAdapter
        '
        Me.Kl_mszTableAdapter.ClearBeforeFill = true
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.anketa_vigTableAdapter = Nothing
        Me.TableAdapterManager.anketaTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = false
        Me.TableAdapterManager.import_tableTableAdapter = Nothing
        Me.TableAdapterManager.kl_formaTableAdapter = Nothing
        Me.TableAdapterManager.kl_ist_finTableAdapter = Nothing
        Me.TableAdapterManager.kl_mer_soc_zachTableAdapter = Nothing
        Me.TableAdapterManager.kl_mszTableAdapter = Me.Kl_mszTableAdapter
        Me.TableAdapterManager.kl_period_predTableAdapter = Nothing
        Me.TableAdapterManager.kl_rubricatorTableAdapter = Nothing
        Me.TableAdapterManager.kl_spr_urovenTableAdapter = Nothing
        Me.TableAdapterManager.KolTableAdapter = Nothing
        Me.TableAdapterManager.PostavTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EGISSO_assistant.DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usersTableAdapter = Nothing
        '
        'select_kateg_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 379)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Kl_mszDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "select_kateg_Form"
        Me.Text = "Выбор категории"
        CType(Me.Kl_mszDataGridView,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Kl_mszBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DataSet,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents DataSet As EGISSO_assistant.DataSet
    Friend WithEvents Kl_mszBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kl_mszTableAdapter As EGISSO_assistant.DataSetTableAdapters.kl_mszTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Kl_mszDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
