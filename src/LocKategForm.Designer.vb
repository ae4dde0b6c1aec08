<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LocKategForm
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
        Dim IDLabel As System.Windows.Forms.Label
        Dim CodeLabel As System.Windows.Forms.Label
        Dim TitleLabel As System.Windows.Forms.Label
        Dim CodeCategoryKMSZLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LocKategForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.LOC_CATEGORYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocMSZ_DataSet = New EGISSO_assistant.LocMSZ_DataSet()
        Me.CodeTextBox = New System.Windows.Forms.TextBox()
        Me.TitleTextBox = New System.Windows.Forms.TextBox()
        Me.CodeCategoryKMSZTextBox = New System.Windows.Forms.TextBox()
        Me.LOC_CATEGORYDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOC_CATEGORYTableAdapter = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_CATEGORYTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        IDLabel = New System.Windows.Forms.Label()
        CodeLabel = New System.Windows.Forms.Label()
        TitleLabel = New System.Windows.Forms.Label()
        CodeCategoryKMSZLabel = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.LOC_CATEGORYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocMSZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOC_CATEGORYDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(14, 33)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(28, 13)
        IDLabel.TabIndex = 0
        IDLabel.Text = "ID *:"
        '
        'CodeLabel
        '
        CodeLabel.AutoSize = True
        CodeLabel.Location = New System.Drawing.Point(14, 59)
        CodeLabel.Name = "CodeLabel"
        CodeLabel.Size = New System.Drawing.Size(93, 13)
        CodeLabel.TabIndex = 2
        CodeLabel.Text = "Локальный код*:"
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.Location = New System.Drawing.Point(14, 85)
        TitleLabel.Name = "TitleLabel"
        TitleLabel.Size = New System.Drawing.Size(86, 13)
        TitleLabel.TabIndex = 4
        TitleLabel.Text = "Наименование:"
        '
        'CodeCategoryKMSZLabel
        '
        CodeCategoryKMSZLabel.AutoSize = True
        CodeCategoryKMSZLabel.Location = New System.Drawing.Point(14, 111)
        CodeCategoryKMSZLabel.Name = "CodeCategoryKMSZLabel"
        CodeCategoryKMSZLabel.Size = New System.Drawing.Size(128, 13)
        CodeCategoryKMSZLabel.TabIndex = 6
        CodeCategoryKMSZLabel.Text = "Код типовой категории:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(IDLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.IDTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(CodeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CodeTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(TitleLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TitleTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(CodeCategoryKMSZLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CodeCategoryKMSZTextBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.LOC_CATEGORYDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(664, 460)
        Me.SplitContainer1.SplitterDistance = 134
        Me.SplitContainer1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(427, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "* - значение присваивается автоматически"
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(579, 105)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "Удалить"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(497, 105)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Сохранить"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(233, 107)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(219, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Новая категория"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'IDTextBox
        '
        Me.IDTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOC_CATEGORYBindingSource, "ID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(148, 30)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(506, 20)
        Me.IDTextBox.TabIndex = 1
        '
        'LOC_CATEGORYBindingSource
        '
        Me.LOC_CATEGORYBindingSource.DataMember = "LOC_CATEGORY"
        Me.LOC_CATEGORYBindingSource.DataSource = Me.LocMSZ_DataSet
        '
        'LocMSZ_DataSet
        '
        Me.LocMSZ_DataSet.DataSetName = "LocMSZ_DataSet"
        Me.LocMSZ_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CodeTextBox
        '
        Me.CodeTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOC_CATEGORYBindingSource, "code", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CodeTextBox.Enabled = False
        Me.CodeTextBox.Location = New System.Drawing.Point(148, 56)
        Me.CodeTextBox.Name = "CodeTextBox"
        Me.CodeTextBox.Size = New System.Drawing.Size(357, 20)
        Me.CodeTextBox.TabIndex = 3
        '
        'TitleTextBox
        '
        Me.TitleTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOC_CATEGORYBindingSource, "title", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TitleTextBox.Location = New System.Drawing.Point(148, 82)
        Me.TitleTextBox.MaxLength = 500
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(506, 20)
        Me.TitleTextBox.TabIndex = 5
        '
        'CodeCategoryKMSZTextBox
        '
        Me.CodeCategoryKMSZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOC_CATEGORYBindingSource, "codeCategoryKMSZ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CodeCategoryKMSZTextBox.Location = New System.Drawing.Point(148, 108)
        Me.CodeCategoryKMSZTextBox.Name = "CodeCategoryKMSZTextBox"
        Me.CodeCategoryKMSZTextBox.Size = New System.Drawing.Size(84, 20)
        Me.CodeCategoryKMSZTextBox.TabIndex = 7
        '
        'LOC_CATEGORYDataGridView
        '
        Me.LOC_CATEGORYDataGridView.AllowUserToAddRows = False
        Me.LOC_CATEGORYDataGridView.AllowUserToDeleteRows = False
        Me.LOC_CATEGORYDataGridView.AutoGenerateColumns = False
        Me.LOC_CATEGORYDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LOC_CATEGORYDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.LOC_CATEGORYDataGridView.DataSource = Me.LOC_CATEGORYBindingSource
        Me.LOC_CATEGORYDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LOC_CATEGORYDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.LOC_CATEGORYDataGridView.Name = "LOC_CATEGORYDataGridView"
        Me.LOC_CATEGORYDataGridView.ReadOnly = True
        Me.LOC_CATEGORYDataGridView.Size = New System.Drawing.Size(664, 322)
        Me.LOC_CATEGORYDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "codeCategoryKMSZ"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Код типовой категории"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Локальный код"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "title"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Наименование"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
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
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(511, 59)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(141, 17)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.Text = "Ручная корректировка"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'LocKategForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 460)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(680, 498)
        Me.Name = "LocKategForm"
        Me.Text = "Локальные категории получателей МСЗ"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.LOC_CATEGORYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocMSZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOC_CATEGORYDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents LocMSZ_DataSet As EGISSO_assistant.LocMSZ_DataSet
    Friend WithEvents LOC_CATEGORYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOC_CATEGORYTableAdapter As EGISSO_assistant.LocMSZ_DataSetTableAdapters.LOC_CATEGORYTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.LocMSZ_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents LOC_CATEGORYDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeCategoryKMSZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
