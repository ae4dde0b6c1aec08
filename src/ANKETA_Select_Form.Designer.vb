<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ANKETA_Select_Form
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ANKETA_Select_Form))
        Me.AnketaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AnketaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet = New EGISSO_assistant.DataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AnketaBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.AnketaDataGridView = New System.Windows.Forms.DataGridView
        Me.Column2 = New System.Windows.Forms.DataGridViewLinkColumn
        Me.SNILS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.im = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vedom = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Anketa_vigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.AnketaTableAdapter1 = New EGISSO_assistant.DataSetTableAdapters.anketaTableAdapter
        Me.TableAdapterManager1 = New EGISSO_assistant.DataSetTableAdapters.TableAdapterManager
        Me.PostavBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostavTableAdapter1 = New EGISSO_assistant.DataSetTableAdapters.PostavTableAdapter
        Me.Anketa_vigTableAdapter1 = New EGISSO_assistant.DataSetTableAdapters.anketa_vigTableAdapter
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.AnketaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AnketaBindingNavigator.SuspendLayout()
        CType(Me.AnketaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnketaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Anketa_vigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostavBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AnketaBindingNavigator
        '
        Me.AnketaBindingNavigator.AddNewItem = Nothing
        Me.AnketaBindingNavigator.AutoSize = False
        Me.AnketaBindingNavigator.BindingSource = Me.AnketaBindingSource
        Me.AnketaBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.AnketaBindingNavigator.CountItemFormat = "из {0}"
        Me.AnketaBindingNavigator.DeleteItem = Nothing
        Me.AnketaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.ToolStripButton3, Me.BindingNavigatorSeparator2, Me.ToolStripButton4, Me.ToolStripSeparator5, Me.AnketaBindingNavigatorSaveItem})
        Me.AnketaBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AnketaBindingNavigator.MoveFirstItem = Nothing
        Me.AnketaBindingNavigator.MoveLastItem = Nothing
        Me.AnketaBindingNavigator.MoveNextItem = Nothing
        Me.AnketaBindingNavigator.MovePreviousItem = Nothing
        Me.AnketaBindingNavigator.Name = "AnketaBindingNavigator"
        Me.AnketaBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.AnketaBindingNavigator.Size = New System.Drawing.Size(924, 25)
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
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "из {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Общее число элементов"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Положение"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Текущее положение"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Добавить"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Удалить"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'AnketaBindingNavigatorSaveItem
        '
        Me.AnketaBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AnketaBindingNavigatorSaveItem.Image = CType(resources.GetObject("AnketaBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.AnketaBindingNavigatorSaveItem.Name = "AnketaBindingNavigatorSaveItem"
        Me.AnketaBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.AnketaBindingNavigatorSaveItem.Text = "Сохранить данные"
        '
        'AnketaDataGridView
        '
        Me.AnketaDataGridView.AllowUserToAddRows = False
        Me.AnketaDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.AnketaDataGridView.AutoGenerateColumns = False
        Me.AnketaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AnketaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.SNILS, Me.fa, Me.im, Me.ot, Me.dr, Me.pol, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.vedom, Me.id})
        Me.AnketaDataGridView.DataSource = Me.AnketaBindingSource
        Me.AnketaDataGridView.Location = New System.Drawing.Point(1, 52)
        Me.AnketaDataGridView.Name = "AnketaDataGridView"
        Me.AnketaDataGridView.Size = New System.Drawing.Size(923, 546)
        Me.AnketaDataGridView.TabIndex = 6
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.Text = "Выбрать"
        Me.Column2.ToolTipText = "Выбрать"
        Me.Column2.UseColumnTextForLinkValue = True
        Me.Column2.Width = 70
        '
        'SNILS
        '
        Me.SNILS.DataPropertyName = "SNILS"
        Me.SNILS.HeaderText = "СНИЛС"
        Me.SNILS.Name = "SNILS"
        '
        'fa
        '
        Me.fa.DataPropertyName = "fa"
        Me.fa.HeaderText = "Фамилия"
        Me.fa.Name = "fa"
        '
        'im
        '
        Me.im.DataPropertyName = "im"
        Me.im.HeaderText = "Имя"
        Me.im.Name = "im"
        '
        'ot
        '
        Me.ot.DataPropertyName = "ot"
        Me.ot.HeaderText = "Отчество"
        Me.ot.Name = "ot"
        '
        'dr
        '
        Me.dr.DataPropertyName = "dr"
        Me.dr.HeaderText = "Дата рождения"
        Me.dr.Name = "dr"
        '
        'pol
        '
        Me.pol.DataPropertyName = "pol"
        Me.pol.HeaderText = "Пол"
        Me.pol.Name = "pol"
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
        Me.TextBox1.Location = New System.Drawing.Point(65, 26)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(859, 20)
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Поиск"
        '
        'ANKETA_Select_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(924, 598)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AnketaBindingNavigator)
        Me.Controls.Add(Me.AnketaDataGridView)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(853, 389)
        Me.Name = "ANKETA_Select_Form"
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Anketa_vigTableAdapter As EGISSO_assistant.DataSetTableAdapters.anketa_vigTableAdapter
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PostavTableAdapter As EGISSO_assistant.DataSetTableAdapters.PostavTableAdapter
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
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PostavBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostavTableAdapter1 As EGISSO_assistant.DataSetTableAdapters.PostavTableAdapter
    Friend WithEvents Anketa_vigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Anketa_vigTableAdapter1 As EGISSO_assistant.DataSetTableAdapters.anketa_vigTableAdapter
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents SNILS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents im As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vedom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
