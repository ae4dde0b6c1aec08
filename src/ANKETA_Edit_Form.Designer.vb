<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ANKETA_Edit_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ANKETA_Edit_Form))
        Me.AnketaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AnketaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet = New EGISSO_assistant.DataSet()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AnketaBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AnketaDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        CType(Me.AnketaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AnketaBindingNavigator.SuspendLayout()
        CType(Me.AnketaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.AnketaBindingNavigator.CountItem = Nothing
        Me.AnketaBindingNavigator.CountItemFormat = "{0}"
        Me.AnketaBindingNavigator.DeleteItem = Nothing
        Me.AnketaBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.AnketaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator1, Me.ToolStripButton3, Me.BindingNavigatorSeparator2, Me.ToolStripButton4, Me.ToolStripSeparator5, Me.ToolStripButton6, Me.ToolStripSeparator1, Me.AnketaBindingNavigatorSaveItem, Me.ToolStripSeparator2})
        Me.AnketaBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AnketaBindingNavigator.MoveFirstItem = Nothing
        Me.AnketaBindingNavigator.MoveLastItem = Nothing
        Me.AnketaBindingNavigator.MoveNextItem = Nothing
        Me.AnketaBindingNavigator.MovePreviousItem = Nothing
        Me.AnketaBindingNavigator.Name = "AnketaBindingNavigator"
        Me.AnketaBindingNavigator.PositionItem = Nothing
        Me.AnketaBindingNavigator.Size = New System.Drawing.Size(46, 290)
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
        'AnketaDataGridView
        '
        Me.AnketaDataGridView.AllowUserToAddRows = False
        Me.AnketaDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AnketaDataGridView.AutoGenerateColumns = False
        Me.AnketaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AnketaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.id})
        Me.AnketaDataGridView.DataSource = Me.AnketaBindingSource
        Me.AnketaDataGridView.Location = New System.Drawing.Point(49, 0)
        Me.AnketaDataGridView.Name = "AnketaDataGridView"
        Me.AnketaDataGridView.Size = New System.Drawing.Size(703, 290)
        Me.AnketaDataGridView.TabIndex = 6
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.Text = "Документы"
        Me.Column2.ToolTipText = "Документы"
        Me.Column2.UseColumnTextForButtonValue = True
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
        'id
        '
        Me.id.DataPropertyName = "n"
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Width = 5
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
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(2, 246)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(43, 41)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Ок"
        Me.Button1.UseVisualStyleBackColor = True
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
        'ANKETA_Edit_Form
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 290)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AnketaBindingNavigator)
        Me.Controls.Add(Me.AnketaDataGridView)
        Me.Controls.Add(Me.Anketa_vigDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(768, 328)
        Me.Name = "ANKETA_Edit_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Картотека застрахованных лиц"
        CType(Me.AnketaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AnketaBindingNavigator.ResumeLayout(False)
        Me.AnketaBindingNavigator.PerformLayout()
        CType(Me.AnketaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnketaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Anketa_vigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostavBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Anketa_vigDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Anketa_vigTableAdapter As EGISSO_assistant.DataSetTableAdapters.anketa_vigTableAdapter
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PostavTableAdapter As EGISSO_assistant.DataSetTableAdapters.PostavTableAdapter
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
    Friend WithEvents AnketaBindingSource As BindingSource
    Friend WithEvents AnketaTableAdapter1 As DataSetTableAdapters.anketaTableAdapter
    Friend WithEvents TableAdapterManager1 As DataSetTableAdapters.TableAdapterManager
    Friend WithEvents AnketaBindingNavigator As BindingNavigator
    Friend WithEvents AnketaBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents AnketaDataGridView As DataGridView
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents PostavBindingSource As BindingSource
    Friend WithEvents PostavTableAdapter1 As DataSetTableAdapters.PostavTableAdapter
    Friend WithEvents Anketa_vigBindingSource As BindingSource
    Friend WithEvents Anketa_vigTableAdapter1 As DataSetTableAdapters.anketa_vigTableAdapter
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As ToolStripButton
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents DataGridViewTextBoxColumn38 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Anketa_vigDataGridView As DataGridView
    Friend WithEvents Column2 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents id As DataGridViewTextBoxColumn
    Friend WithEvents Button1 As Button
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripButton4 As ToolStripButton
End Class
