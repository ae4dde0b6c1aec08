<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Select_codeProvision_Form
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
        Me.DataSet = New EGISSO_assistant.DataSet()
        Me.Kl_formaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kl_formaTableAdapter = New EGISSO_assistant.DataSetTableAdapters.kl_formaTableAdapter()
        Me.Kl_formaDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kl_formaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kl_formaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Kl_formaBindingSource
        '
        Me.Kl_formaBindingSource.DataMember = "kl_forma"
        Me.Kl_formaBindingSource.DataSource = Me.DataSet
        '
        'Kl_formaTableAdapter
        '
        Me.Kl_formaTableAdapter.ClearBeforeFill = True
        '
        'Kl_formaDataGridView
        '
        Me.Kl_formaDataGridView.AllowUserToAddRows = False
        Me.Kl_formaDataGridView.AllowUserToDeleteRows = False
        Me.Kl_formaDataGridView.AutoGenerateColumns = False
        Me.Kl_formaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kl_formaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.Kl_formaDataGridView.DataSource = Me.Kl_formaBindingSource
        Me.Kl_formaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Kl_formaDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Kl_formaDataGridView.Name = "Kl_formaDataGridView"
        Me.Kl_formaDataGridView.ReadOnly = True
        Me.Kl_formaDataGridView.Size = New System.Drawing.Size(525, 329)
        Me.Kl_formaDataGridView.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Text = "Выбрать"
        Me.Column1.ToolTipText = "Выбрать"
        Me.Column1.UseColumnTextForLinkValue = True
        Me.Column1.Width = 50
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "kod"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Код"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Наименование"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Select_codeProvision_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(525, 329)
        Me.Controls.Add(Me.Kl_formaDataGridView)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Select_codeProvision_Form"
        Me.Text = "Выбор формы предоставления"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kl_formaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kl_formaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataSet As EGISSO_assistant.DataSet
    Friend WithEvents Kl_formaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kl_formaTableAdapter As EGISSO_assistant.DataSetTableAdapters.kl_formaTableAdapter
    Friend WithEvents Kl_formaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
