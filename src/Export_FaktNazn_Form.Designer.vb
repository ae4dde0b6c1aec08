<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Export_FaktNazn_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Export_FaktNazn_Form))
        Me.FaktViewDataGridView = New System.Windows.Forms.DataGridView()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.snils = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.im = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lmszid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.categoryid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.decision_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dateStart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dateFinish = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.usingSign = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.criteria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.formCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.measuryCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.monetization = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.content = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.comment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pas_seria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pas_nomer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pas_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pas_organ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.in_nomer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.in_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.in_organ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rogd_seria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rogd_nomer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rogd_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rogd_organ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaktViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FaktNaznDataSet = New EGISSO_assistant.FaktNaznDataSet()
        Me.ReasonViewDataGridView = New System.Windows.Forms.DataGridView()
        Me.snils2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fa2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.im2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ot2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dr2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pol2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pas_seria2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pas_nomer2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pas_date2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pas_organ2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.in_nomer2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.in_date2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.in_organ2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rogd_seria2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rogd_nomer2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rogd_date2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rogd_organ2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReasonViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.FaktViewTableAdapter = New EGISSO_assistant.FaktNaznDataSetTableAdapters.FaktViewTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.FaktNaznDataSetTableAdapters.TableAdapterManager()
        Me.ReasonViewTableAdapter = New EGISSO_assistant.FaktNaznDataSetTableAdapters.ReasonViewTableAdapter()
        CType(Me.FaktViewDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaktViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaktNaznDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReasonViewDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReasonViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FaktViewDataGridView
        '
        Me.FaktViewDataGridView.AllowUserToAddRows = False
        Me.FaktViewDataGridView.AllowUserToDeleteRows = False
        Me.FaktViewDataGridView.AutoGenerateColumns = False
        Me.FaktViewDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FaktViewDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.DataGridViewTextBoxColumn2, Me.snils, Me.fa, Me.im, Me.ot, Me.dr, Me.pol, Me.lmszid, Me.categoryid, Me.decision_date, Me.dateStart, Me.dateFinish, Me.usingSign, Me.criteria, Me.formCode, Me.amount, Me.measuryCode, Me.monetization, Me.content, Me.comment, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.pas_seria, Me.pas_nomer, Me.pas_date, Me.pas_organ, Me.in_nomer, Me.in_date, Me.in_organ, Me.rogd_seria, Me.rogd_nomer, Me.rogd_date, Me.rogd_organ})
        Me.FaktViewDataGridView.DataSource = Me.FaktViewBindingSource
        Me.FaktViewDataGridView.Location = New System.Drawing.Point(12, 153)
        Me.FaktViewDataGridView.Name = "FaktViewDataGridView"
        Me.FaktViewDataGridView.ReadOnly = True
        Me.FaktViewDataGridView.Size = New System.Drawing.Size(1204, 220)
        Me.FaktViewDataGridView.TabIndex = 2
        '
        'id
        '
        Me.id.DataPropertyName = "id"
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "id_recipient"
        Me.DataGridViewTextBoxColumn2.HeaderText = "id_recipient"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'snils
        '
        Me.snils.DataPropertyName = "SNILS"
        Me.snils.HeaderText = "SNILS"
        Me.snils.Name = "snils"
        Me.snils.ReadOnly = True
        '
        'fa
        '
        Me.fa.DataPropertyName = "fa"
        Me.fa.HeaderText = "fa"
        Me.fa.Name = "fa"
        Me.fa.ReadOnly = True
        '
        'im
        '
        Me.im.DataPropertyName = "im"
        Me.im.HeaderText = "im"
        Me.im.Name = "im"
        Me.im.ReadOnly = True
        '
        'ot
        '
        Me.ot.DataPropertyName = "ot"
        Me.ot.HeaderText = "ot"
        Me.ot.Name = "ot"
        Me.ot.ReadOnly = True
        '
        'dr
        '
        Me.dr.DataPropertyName = "dr"
        Me.dr.HeaderText = "dr"
        Me.dr.Name = "dr"
        Me.dr.ReadOnly = True
        '
        'pol
        '
        Me.pol.DataPropertyName = "pol"
        Me.pol.HeaderText = "pol"
        Me.pol.Name = "pol"
        Me.pol.ReadOnly = True
        '
        'lmszid
        '
        Me.lmszid.DataPropertyName = "LMSZID"
        Me.lmszid.HeaderText = "LMSZID"
        Me.lmszid.Name = "lmszid"
        Me.lmszid.ReadOnly = True
        '
        'categoryid
        '
        Me.categoryid.DataPropertyName = "categoryID"
        Me.categoryid.HeaderText = "categoryID"
        Me.categoryid.Name = "categoryid"
        Me.categoryid.ReadOnly = True
        '
        'decision_date
        '
        Me.decision_date.DataPropertyName = "decision_date"
        Me.decision_date.HeaderText = "decision_date"
        Me.decision_date.Name = "decision_date"
        Me.decision_date.ReadOnly = True
        '
        'dateStart
        '
        Me.dateStart.DataPropertyName = "dateStart"
        Me.dateStart.HeaderText = "dateStart"
        Me.dateStart.Name = "dateStart"
        Me.dateStart.ReadOnly = True
        '
        'dateFinish
        '
        Me.dateFinish.DataPropertyName = "dateFinish"
        Me.dateFinish.HeaderText = "dateFinish"
        Me.dateFinish.Name = "dateFinish"
        Me.dateFinish.ReadOnly = True
        '
        'usingSign
        '
        Me.usingSign.DataPropertyName = "usingSign"
        Me.usingSign.HeaderText = "usingSign"
        Me.usingSign.Name = "usingSign"
        Me.usingSign.ReadOnly = True
        '
        'criteria
        '
        Me.criteria.DataPropertyName = "criteria"
        Me.criteria.HeaderText = "criteria"
        Me.criteria.Name = "criteria"
        Me.criteria.ReadOnly = True
        '
        'formCode
        '
        Me.formCode.DataPropertyName = "formCode"
        Me.formCode.HeaderText = "formCode"
        Me.formCode.Name = "formCode"
        Me.formCode.ReadOnly = True
        '
        'amount
        '
        Me.amount.DataPropertyName = "amount"
        Me.amount.HeaderText = "amount"
        Me.amount.Name = "amount"
        Me.amount.ReadOnly = True
        '
        'measuryCode
        '
        Me.measuryCode.DataPropertyName = "maesuryCode"
        Me.measuryCode.HeaderText = "maesuryCode"
        Me.measuryCode.Name = "measuryCode"
        Me.measuryCode.ReadOnly = True
        '
        'monetization
        '
        Me.monetization.DataPropertyName = "monetization"
        Me.monetization.HeaderText = "monetization"
        Me.monetization.Name = "monetization"
        Me.monetization.ReadOnly = True
        '
        'content
        '
        Me.content.DataPropertyName = "content"
        Me.content.HeaderText = "content"
        Me.content.Name = "content"
        Me.content.ReadOnly = True
        '
        'comment
        '
        Me.comment.DataPropertyName = "comment"
        Me.comment.HeaderText = "comment"
        Me.comment.Name = "comment"
        Me.comment.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "kod_post"
        Me.DataGridViewTextBoxColumn20.HeaderText = "kod_post"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "n"
        Me.DataGridViewTextBoxColumn21.HeaderText = "n"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'pas_seria
        '
        Me.pas_seria.DataPropertyName = "pas_seria"
        Me.pas_seria.HeaderText = "pas_seria"
        Me.pas_seria.Name = "pas_seria"
        Me.pas_seria.ReadOnly = True
        '
        'pas_nomer
        '
        Me.pas_nomer.DataPropertyName = "pas_nomer"
        Me.pas_nomer.HeaderText = "pas_nomer"
        Me.pas_nomer.Name = "pas_nomer"
        Me.pas_nomer.ReadOnly = True
        '
        'pas_date
        '
        Me.pas_date.DataPropertyName = "pas_date"
        Me.pas_date.HeaderText = "pas_date"
        Me.pas_date.Name = "pas_date"
        Me.pas_date.ReadOnly = True
        '
        'pas_organ
        '
        Me.pas_organ.DataPropertyName = "pas_kem"
        Me.pas_organ.HeaderText = "pas_kem"
        Me.pas_organ.Name = "pas_organ"
        Me.pas_organ.ReadOnly = True
        '
        'in_nomer
        '
        Me.in_nomer.DataPropertyName = "in_nomer"
        Me.in_nomer.HeaderText = "in_nomer"
        Me.in_nomer.Name = "in_nomer"
        Me.in_nomer.ReadOnly = True
        '
        'in_date
        '
        Me.in_date.DataPropertyName = "in_date"
        Me.in_date.HeaderText = "in_date"
        Me.in_date.Name = "in_date"
        Me.in_date.ReadOnly = True
        '
        'in_organ
        '
        Me.in_organ.DataPropertyName = "in_kem"
        Me.in_organ.HeaderText = "in_kem"
        Me.in_organ.Name = "in_organ"
        Me.in_organ.ReadOnly = True
        '
        'rogd_seria
        '
        Me.rogd_seria.DataPropertyName = "rogd_seria"
        Me.rogd_seria.HeaderText = "rogd_seria"
        Me.rogd_seria.Name = "rogd_seria"
        Me.rogd_seria.ReadOnly = True
        '
        'rogd_nomer
        '
        Me.rogd_nomer.DataPropertyName = "rogd_nomer"
        Me.rogd_nomer.HeaderText = "rogd_nomer"
        Me.rogd_nomer.Name = "rogd_nomer"
        Me.rogd_nomer.ReadOnly = True
        '
        'rogd_date
        '
        Me.rogd_date.DataPropertyName = "rogd_date"
        Me.rogd_date.HeaderText = "rogd_date"
        Me.rogd_date.Name = "rogd_date"
        Me.rogd_date.ReadOnly = True
        '
        'rogd_organ
        '
        Me.rogd_organ.DataPropertyName = "rogd_kem"
        Me.rogd_organ.HeaderText = "rogd_kem"
        Me.rogd_organ.Name = "rogd_organ"
        Me.rogd_organ.ReadOnly = True
        '
        'FaktViewBindingSource
        '
        Me.FaktViewBindingSource.DataMember = "FaktView"
        Me.FaktViewBindingSource.DataSource = Me.FaktNaznDataSet
        '
        'FaktNaznDataSet
        '
        Me.FaktNaznDataSet.DataSetName = "FaktNaznDataSet"
        Me.FaktNaznDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReasonViewDataGridView
        '
        Me.ReasonViewDataGridView.AllowUserToAddRows = False
        Me.ReasonViewDataGridView.AllowUserToDeleteRows = False
        Me.ReasonViewDataGridView.AutoGenerateColumns = False
        Me.ReasonViewDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReasonViewDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.snils2, Me.fa2, Me.im2, Me.ot2, Me.dr2, Me.pol2, Me.DataGridViewTextBoxColumn39, Me.pas_seria2, Me.pas_nomer2, Me.pas_date2, Me.pas_organ2, Me.in_nomer2, Me.in_date2, Me.in_organ2, Me.rogd_seria2, Me.rogd_nomer2, Me.rogd_date2, Me.rogd_organ2, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52})
        Me.ReasonViewDataGridView.DataSource = Me.ReasonViewBindingSource
        Me.ReasonViewDataGridView.Location = New System.Drawing.Point(557, 41)
        Me.ReasonViewDataGridView.Name = "ReasonViewDataGridView"
        Me.ReasonViewDataGridView.ReadOnly = True
        Me.ReasonViewDataGridView.Size = New System.Drawing.Size(659, 94)
        Me.ReasonViewDataGridView.TabIndex = 3
        '
        'snils2
        '
        Me.snils2.DataPropertyName = "SNILS"
        Me.snils2.HeaderText = "SNILS"
        Me.snils2.Name = "snils2"
        Me.snils2.ReadOnly = True
        '
        'fa2
        '
        Me.fa2.DataPropertyName = "fa"
        Me.fa2.HeaderText = "fa"
        Me.fa2.Name = "fa2"
        Me.fa2.ReadOnly = True
        '
        'im2
        '
        Me.im2.DataPropertyName = "im"
        Me.im2.HeaderText = "im"
        Me.im2.Name = "im2"
        Me.im2.ReadOnly = True
        '
        'ot2
        '
        Me.ot2.DataPropertyName = "ot"
        Me.ot2.HeaderText = "ot"
        Me.ot2.Name = "ot2"
        Me.ot2.ReadOnly = True
        '
        'dr2
        '
        Me.dr2.DataPropertyName = "dr"
        Me.dr2.HeaderText = "dr"
        Me.dr2.Name = "dr2"
        Me.dr2.ReadOnly = True
        '
        'pol2
        '
        Me.pol2.DataPropertyName = "pol"
        Me.pol2.HeaderText = "pol"
        Me.pol2.Name = "pol2"
        Me.pol2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "n"
        Me.DataGridViewTextBoxColumn39.HeaderText = "n"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'pas_seria2
        '
        Me.pas_seria2.DataPropertyName = "pas_seria"
        Me.pas_seria2.HeaderText = "pas_seria"
        Me.pas_seria2.Name = "pas_seria2"
        Me.pas_seria2.ReadOnly = True
        '
        'pas_nomer2
        '
        Me.pas_nomer2.DataPropertyName = "pas_nomer"
        Me.pas_nomer2.HeaderText = "pas_nomer"
        Me.pas_nomer2.Name = "pas_nomer2"
        Me.pas_nomer2.ReadOnly = True
        '
        'pas_date2
        '
        Me.pas_date2.DataPropertyName = "pas_date"
        Me.pas_date2.HeaderText = "pas_date"
        Me.pas_date2.Name = "pas_date2"
        Me.pas_date2.ReadOnly = True
        '
        'pas_organ2
        '
        Me.pas_organ2.DataPropertyName = "pas_kem"
        Me.pas_organ2.HeaderText = "pas_kem"
        Me.pas_organ2.Name = "pas_organ2"
        Me.pas_organ2.ReadOnly = True
        '
        'in_nomer2
        '
        Me.in_nomer2.DataPropertyName = "in_nomer"
        Me.in_nomer2.HeaderText = "in_nomer"
        Me.in_nomer2.Name = "in_nomer2"
        Me.in_nomer2.ReadOnly = True
        '
        'in_date2
        '
        Me.in_date2.DataPropertyName = "in_date"
        Me.in_date2.HeaderText = "in_date"
        Me.in_date2.Name = "in_date2"
        Me.in_date2.ReadOnly = True
        '
        'in_organ2
        '
        Me.in_organ2.DataPropertyName = "in_kem"
        Me.in_organ2.HeaderText = "in_kem"
        Me.in_organ2.Name = "in_organ2"
        Me.in_organ2.ReadOnly = True
        '
        'rogd_seria2
        '
        Me.rogd_seria2.DataPropertyName = "rogd_seria"
        Me.rogd_seria2.HeaderText = "rogd_seria"
        Me.rogd_seria2.Name = "rogd_seria2"
        Me.rogd_seria2.ReadOnly = True
        '
        'rogd_nomer2
        '
        Me.rogd_nomer2.DataPropertyName = "rogd_nomer"
        Me.rogd_nomer2.HeaderText = "rogd_nomer"
        Me.rogd_nomer2.Name = "rogd_nomer2"
        Me.rogd_nomer2.ReadOnly = True
        '
        'rogd_date2
        '
        Me.rogd_date2.DataPropertyName = "rogd_date"
        Me.rogd_date2.HeaderText = "rogd_date"
        Me.rogd_date2.Name = "rogd_date2"
        Me.rogd_date2.ReadOnly = True
        '
        'rogd_organ2
        '
        Me.rogd_organ2.DataPropertyName = "rogd_kem"
        Me.rogd_organ2.HeaderText = "rogd_kem"
        Me.rogd_organ2.Name = "rogd_organ2"
        Me.rogd_organ2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "id_fakt"
        Me.DataGridViewTextBoxColumn51.HeaderText = "id_fakt"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "reason_id"
        Me.DataGridViewTextBoxColumn52.HeaderText = "reason_id"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'ReasonViewBindingSource
        '
        Me.ReasonViewBindingSource.DataMember = "ReasonView"
        Me.ReasonViewBindingSource.DataSource = Me.FaktNaznDataSet
        '
        'FaktViewTableAdapter
        '
        Me.FaktViewTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.anketaTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.docTableAdapter = Nothing
        Me.TableAdapterManager.Fakt_naznTableAdapter = Nothing
        Me.TableAdapterManager.kl_formaTableAdapter = Nothing
        Me.TableAdapterManager.LOC_CATEGORYTableAdapter = Nothing
        Me.TableAdapterManager.LOC_KL_MSZTableAdapter = Nothing
        Me.TableAdapterManager.PostavTableAdapter = Nothing
        Me.TableAdapterManager.reasonTableAdapter = Nothing
        Me.TableAdapterManager.ReasonViewTableAdapter = Me.ReasonViewTableAdapter
        Me.TableAdapterManager.recipientTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EGISSO_assistant.FaktNaznDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ReasonViewTableAdapter
        '
        Me.ReasonViewTableAdapter.ClearBeforeFill = True
        '
        'Export_FaktNazn_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 68)
        Me.Controls.Add(Me.ReasonViewDataGridView)
        Me.Controls.Add(Me.FaktViewDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Export_FaktNazn_Form"
        Me.Text = "Экспорт фактов назначения..."
        CType(Me.FaktViewDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaktViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaktNaznDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReasonViewDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReasonViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FaktNaznDataSet As EGISSO_assistant.FaktNaznDataSet
    Friend WithEvents FaktViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FaktViewTableAdapter As EGISSO_assistant.FaktNaznDataSetTableAdapters.FaktViewTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.FaktNaznDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FaktViewDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ReasonViewTableAdapter As EGISSO_assistant.FaktNaznDataSetTableAdapters.ReasonViewTableAdapter
    Friend WithEvents ReasonViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReasonViewDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents snils2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fa2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents im2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ot2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dr2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pol2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pas_seria2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pas_nomer2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pas_date2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pas_organ2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents in_nomer2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents in_date2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents in_organ2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rogd_seria2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rogd_nomer2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rogd_date2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rogd_organ2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents snils As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents im As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lmszid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents categoryid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents decision_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dateStart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dateFinish As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents usingSign As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents criteria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents formCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents measuryCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents monetization As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents content As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents comment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pas_seria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pas_nomer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pas_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pas_organ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents in_nomer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents in_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents in_organ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rogd_seria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rogd_nomer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rogd_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rogd_organ As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
