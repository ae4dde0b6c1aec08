<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Posatv_Form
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
        Dim Kod_postavLabel As System.Windows.Forms.Label
        Dim Name_postavLabel As System.Windows.Forms.Label
        Dim Number_exportLabel As System.Windows.Forms.Label
        Dim RegionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Posatv_Form))
        Me.DataSet = New EGISSO_assistant.DataSet()
        Me.PostavBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostavTableAdapter = New EGISSO_assistant.DataSetTableAdapters.PostavTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.DataSetTableAdapters.TableAdapterManager()
        Me.Name_postavTextBox = New System.Windows.Forms.TextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Number_exportTextBox = New System.Windows.Forms.TextBox()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.PostavDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.AnketaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AnketaTableAdapter = New EGISSO_assistant.DataSetTableAdapters.anketaTableAdapter()
        RegionLabel = New System.Windows.Forms.Label()
        Kod_postavLabel = New System.Windows.Forms.Label()
        Number_exportLabel = New System.Windows.Forms.Label()
        Name_postavLabel = New System.Windows.Forms.Label()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostavBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PostavDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.AnketaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RegionLabel
        '
        RegionLabel.AutoSize = True
        RegionLabel.Location = New System.Drawing.Point(36, 37)
        RegionLabel.Name = "RegionLabel"
        RegionLabel.Size = New System.Drawing.Size(70, 13)
        RegionLabel.TabIndex = 3
        RegionLabel.Text = "Код региона"
        '
        'Kod_postavLabel
        '
        Kod_postavLabel.AutoSize = True
        Kod_postavLabel.Location = New System.Drawing.Point(36, 84)
        Kod_postavLabel.Name = "Kod_postavLabel"
        Kod_postavLabel.Size = New System.Drawing.Size(91, 13)
        Kod_postavLabel.TabIndex = 5
        Kod_postavLabel.Text = "Код поставщика"
        '
        'Number_exportLabel
        '
        Number_exportLabel.AutoSize = True
        Number_exportLabel.Location = New System.Drawing.Point(36, 123)
        Number_exportLabel.Name = "Number_exportLabel"
        Number_exportLabel.Size = New System.Drawing.Size(92, 13)
        Number_exportLabel.TabIndex = 7
        Number_exportLabel.Text = "Номер выгрузки"
        '
        'Name_postavLabel
        '
        Name_postavLabel.AutoSize = True
        Name_postavLabel.Location = New System.Drawing.Point(36, 158)
        Name_postavLabel.Name = "Name_postavLabel"
        Name_postavLabel.Size = New System.Drawing.Size(148, 13)
        Name_postavLabel.TabIndex = 9
        Name_postavLabel.Text = "Наименование поставщика"
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PostavBindingSource
        '
        Me.PostavBindingSource.DataMember = "Postav"
        Me.PostavBindingSource.DataSource = Me.DataSet
        '
        'PostavTableAdapter
        '
        Me.PostavTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.anketa_vigTableAdapter = Nothing
        Me.TableAdapterManager.anketaTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.import_tableTableAdapter = Nothing
        Me.TableAdapterManager.kl_ed_izmTableAdapter = Nothing
        Me.TableAdapterManager.kl_formaTableAdapter = Nothing
        Me.TableAdapterManager.kl_ist_finTableAdapter = Nothing
        Me.TableAdapterManager.kl_mer_soc_zachTableAdapter = Nothing
        Me.TableAdapterManager.kl_mszTableAdapter = Nothing
        Me.TableAdapterManager.kl_period_predTableAdapter = Nothing
        Me.TableAdapterManager.kl_rubricatorTableAdapter = Nothing
        Me.TableAdapterManager.kl_spr_urovenTableAdapter = Nothing
        Me.TableAdapterManager.KolTableAdapter = Nothing
        Me.TableAdapterManager.PostavTableAdapter = Me.PostavTableAdapter
        Me.TableAdapterManager.UpdateOrder = EGISSO_assistant.DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usersTableAdapter = Nothing
        '
        'Name_postavTextBox
        '
        Me.Name_postavTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Name_postavTextBox.Location = New System.Drawing.Point(39, 174)
        Me.Name_postavTextBox.Multiline = True
        Me.Name_postavTextBox.Name = "Name_postavTextBox"
        Me.Name_postavTextBox.Size = New System.Drawing.Size(0, 164)
        Me.Name_postavTextBox.TabIndex = 10
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Number_exportTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MaskedTextBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MaskedTextBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Name_postavTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Name_postavLabel)
        Me.SplitContainer1.Panel1.Controls.Add(RegionLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Number_exportLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Kod_postavLabel)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.PostavDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.IdTextBox)
        Me.SplitContainer1.Size = New System.Drawing.Size(653, 382)
        Me.SplitContainer1.SplitterDistance = 25
        Me.SplitContainer1.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "(формат ХХХ)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(215, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "(формат ХХХХ.ХХХХХХ)"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(139, 344)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(94, 25)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "Отмена"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(39, 344)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 25)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Добавить"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Number_exportTextBox
        '
        Me.Number_exportTextBox.Location = New System.Drawing.Point(133, 120)
        Me.Number_exportTextBox.Name = "Number_exportTextBox"
        Me.Number_exportTextBox.Size = New System.Drawing.Size(37, 20)
        Me.Number_exportTextBox.TabIndex = 14
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Location = New System.Drawing.Point(133, 81)
        Me.MaskedTextBox2.Mask = "0000.000000"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(76, 20)
        Me.MaskedTextBox2.TabIndex = 13
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Location = New System.Drawing.Point(133, 34)
        Me.MaskedTextBox1.Mask = "000"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(37, 20)
        Me.MaskedTextBox1.TabIndex = 12
        '
        'PostavDataGridView
        '
        Me.PostavDataGridView.AllowUserToAddRows = False
        Me.PostavDataGridView.AutoGenerateColumns = False
        Me.PostavDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PostavDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.PostavDataGridView.DataSource = Me.PostavBindingSource
        Me.PostavDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PostavDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.PostavDataGridView.Name = "PostavDataGridView"
        Me.PostavDataGridView.Size = New System.Drawing.Size(624, 382)
        Me.PostavDataGridView.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "id"
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 5
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Name_postav"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Наименование поставщика"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "region"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Регион"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 75
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "kod_postav"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Код поставщика"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 75
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "number_export"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Номер выгрузки"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 75
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostavBindingSource, "id", True))
        Me.IdTextBox.Location = New System.Drawing.Point(55, 211)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdTextBox.TabIndex = 13
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(519, 388)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 31)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Выбрать"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.ToolStripButton1
        Me.BindingNavigator1.BindingSource = Me.PostavBindingSource
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.CountItemFormat = "из {0}"
        Me.BindingNavigator1.DeleteItem = Me.ToolStripButton2
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Left
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator5, Me.ToolStripButton1, Me.ToolStripSeparator6, Me.ToolStripButton6, Me.ToolStripSeparator8, Me.ToolStripButton2, Me.ToolStripSeparator7, Me.ToolStripButton3})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.BindingNavigator1.Size = New System.Drawing.Size(24, 424)
        Me.BindingNavigator1.TabIndex = 13
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(21, 20)
        Me.ToolStripButton1.Text = "Добавить"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(21, 20)
        Me.ToolStripButton2.Text = "Удалить"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(21, 6)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(21, 6)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.Gnome_colors_gtk_edit_svg
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(21, 20)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(21, 6)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(21, 6)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(21, 20)
        Me.ToolStripButton3.Text = "Сохранить данные"
        '
        'AnketaBindingSource
        '
        Me.AnketaBindingSource.DataMember = "anketa"
        Me.AnketaBindingSource.DataSource = Me.DataSet
        '
        'AnketaTableAdapter
        '
        Me.AnketaTableAdapter.ClearBeforeFill = True
        '
        'Posatv_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 424)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(646, 393)
        Me.Name = "Posatv_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Выбор поставщика"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostavBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PostavDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.AnketaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet As EGISSO_assistant.DataSet
    Friend WithEvents PostavBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostavTableAdapter As EGISSO_assistant.DataSetTableAdapters.PostavTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Name_postavTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PostavDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Number_exportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents AnketaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AnketaTableAdapter As EGISSO_assistant.DataSetTableAdapters.anketaTableAdapter
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
