<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kl_ed_izm_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(kl_ed_izm_Form))
        Me.DataSet = New EGISSO_assistant.DataSet()
        Me.Kl_ed_izmBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kl_ed_izmTableAdapter = New EGISSO_assistant.DataSetTableAdapters.kl_ed_izmTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.DataSetTableAdapters.TableAdapterManager()
        Me.Kl_ed_izmBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kl_ed_izmDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.Kod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kl_ed_izmBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kl_ed_izmBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kl_ed_izmDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Kl_ed_izmBindingSource
        '
        Me.Kl_ed_izmBindingSource.DataSource = Me.DataSet
        Me.Kl_ed_izmBindingSource.Position = 0
        '
        'Kl_ed_izmTableAdapter
        '
        Me.Kl_ed_izmTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.anketa_vigTableAdapter = Nothing
        Me.TableAdapterManager.anketaTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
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
        Me.TableAdapterManager.PostavTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EGISSO_assistant.DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usersTableAdapter = Nothing
        '
        'Kl_ed_izmBindingSource1
        '
        Me.Kl_ed_izmBindingSource1.DataMember = "kl_ed_izm"
        Me.Kl_ed_izmBindingSource1.DataSource = Me.DataSet
        '
        'Kl_ed_izmDataGridView
        '
        Me.Kl_ed_izmDataGridView.AllowUserToAddRows = False
        Me.Kl_ed_izmDataGridView.AllowUserToDeleteRows = False
        Me.Kl_ed_izmDataGridView.AutoGenerateColumns = False
        Me.Kl_ed_izmDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kl_ed_izmDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Kod, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2})
        Me.Kl_ed_izmDataGridView.DataSource = Me.Kl_ed_izmBindingSource1
        Me.Kl_ed_izmDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Kl_ed_izmDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Kl_ed_izmDataGridView.Name = "Kl_ed_izmDataGridView"
        Me.Kl_ed_izmDataGridView.ReadOnly = True
        Me.Kl_ed_izmDataGridView.Size = New System.Drawing.Size(674, 349)
        Me.Kl_ed_izmDataGridView.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Text = "Выбрать"
        Me.Column1.ToolTipText = "Выбрать"
        Me.Column1.UseColumnTextForLinkValue = True
        Me.Column1.Width = 75
        '
        'Kod
        '
        Me.Kod.DataPropertyName = "kod"
        Me.Kod.HeaderText = "Код"
        Me.Kod.Name = "Kod"
        Me.Kod.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "kod_OKEI"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Код ОКЕИ"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "name_long"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Наименование"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'kl_ed_izm_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 349)
        Me.Controls.Add(Me.Kl_ed_izmDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "kl_ed_izm_Form"
        Me.Text = "Справочник едениц измерения"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kl_ed_izmBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kl_ed_izmBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kl_ed_izmDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataSet As EGISSO_assistant.DataSet
    Friend WithEvents Kl_ed_izmBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kl_ed_izmTableAdapter As EGISSO_assistant.DataSetTableAdapters.kl_ed_izmTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Kl_ed_izmBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Kl_ed_izmDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents Kod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
