<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Doc_Form
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim In_dateLabel As System.Windows.Forms.Label
        Dim In_kemLabel As System.Windows.Forms.Label
        Dim In_nomerLabel As System.Windows.Forms.Label
        Dim Pas_dateLabel As System.Windows.Forms.Label
        Dim Pas_kemLabel As System.Windows.Forms.Label
        Dim Pas_nomerLabel As System.Windows.Forms.Label
        Dim Pas_seriaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Doc_Form))
        Me.FaktNaznDataSet = New EGISSO_assistant.FaktNaznDataSet()
        Me.DocBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DocTableAdapter = New EGISSO_assistant.FaktNaznDataSetTableAdapters.docTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.FaktNaznDataSetTableAdapters.TableAdapterManager()
        Me.DocBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.DocBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Pas_seriaTextBox = New System.Windows.Forms.TextBox()
        Me.Pas_nomerTextBox = New System.Windows.Forms.TextBox()
        Me.Pas_kemTextBox = New System.Windows.Forms.TextBox()
        Me.In_nomerTextBox = New System.Windows.Forms.TextBox()
        Me.In_kemTextBox = New System.Windows.Forms.TextBox()
        Me.Rogd_seriaTextBox = New System.Windows.Forms.TextBox()
        Me.Rogd_nomerTextBox = New System.Windows.Forms.TextBox()
        Me.Rogd_kemTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Id_anketaTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Pas_dateMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Rogd_dateMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.In_dateMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Pas_seriaLabel = New System.Windows.Forms.Label()
        Pas_nomerLabel = New System.Windows.Forms.Label()
        Pas_dateLabel = New System.Windows.Forms.Label()
        Pas_kemLabel = New System.Windows.Forms.Label()
        In_nomerLabel = New System.Windows.Forms.Label()
        In_dateLabel = New System.Windows.Forms.Label()
        In_kemLabel = New System.Windows.Forms.Label()
        Dim Rogd_dateLabel As System.Windows.Forms.Label
        Dim Rogd_kemLabel As System.Windows.Forms.Label
        Dim Rogd_nomerLabel As System.Windows.Forms.Label
        Dim Rogd_seriaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Rogd_nomerLabel = New System.Windows.Forms.Label()
        Rogd_dateLabel = New System.Windows.Forms.Label()
        Rogd_kemLabel = New System.Windows.Forms.Label()
        CType(Me.FaktNaznDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DocBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pas_seriaLabel
        '
        Pas_seriaLabel.AutoSize = True
        Pas_seriaLabel.Location = New System.Drawing.Point(11, 9)
        Pas_seriaLabel.Name = "Pas_seriaLabel"
        Pas_seriaLabel.Size = New System.Drawing.Size(41, 13)
        Pas_seriaLabel.TabIndex = 1
        Pas_seriaLabel.Text = "Серия:"
        '
        'Pas_nomerLabel
        '
        Pas_nomerLabel.AutoSize = True
        Pas_nomerLabel.Location = New System.Drawing.Point(11, 35)
        Pas_nomerLabel.Name = "Pas_nomerLabel"
        Pas_nomerLabel.Size = New System.Drawing.Size(44, 13)
        Pas_nomerLabel.TabIndex = 3
        Pas_nomerLabel.Text = "Номер:"
        '
        'Pas_dateLabel
        '
        Pas_dateLabel.AutoSize = True
        Pas_dateLabel.Location = New System.Drawing.Point(11, 62)
        Pas_dateLabel.Name = "Pas_dateLabel"
        Pas_dateLabel.Size = New System.Drawing.Size(36, 13)
        Pas_dateLabel.TabIndex = 5
        Pas_dateLabel.Text = "Дата:"
        '
        'Pas_kemLabel
        '
        Pas_kemLabel.AutoSize = True
        Pas_kemLabel.Location = New System.Drawing.Point(11, 87)
        Pas_kemLabel.Name = "Pas_kemLabel"
        Pas_kemLabel.Size = New System.Drawing.Size(43, 13)
        Pas_kemLabel.TabIndex = 7
        Pas_kemLabel.Text = "Выдан:"
        '
        'In_nomerLabel
        '
        In_nomerLabel.AutoSize = True
        In_nomerLabel.Location = New System.Drawing.Point(9, 11)
        In_nomerLabel.Name = "In_nomerLabel"
        In_nomerLabel.Size = New System.Drawing.Size(44, 13)
        In_nomerLabel.TabIndex = 9
        In_nomerLabel.Text = "Номер:"
        '
        'In_dateLabel
        '
        In_dateLabel.AutoSize = True
        In_dateLabel.Location = New System.Drawing.Point(9, 38)
        In_dateLabel.Name = "In_dateLabel"
        In_dateLabel.Size = New System.Drawing.Size(36, 13)
        In_dateLabel.TabIndex = 11
        In_dateLabel.Text = "Дата:"
        '
        'In_kemLabel
        '
        In_kemLabel.AutoSize = True
        In_kemLabel.Location = New System.Drawing.Point(9, 63)
        In_kemLabel.Name = "In_kemLabel"
        In_kemLabel.Size = New System.Drawing.Size(43, 13)
        In_kemLabel.TabIndex = 13
        In_kemLabel.Text = "Выдан:"
        '
        'Rogd_seriaLabel
        '
        Rogd_seriaLabel.AutoSize = True
        Rogd_seriaLabel.Location = New System.Drawing.Point(6, 9)
        Rogd_seriaLabel.Name = "Rogd_seriaLabel"
        Rogd_seriaLabel.Size = New System.Drawing.Size(41, 13)
        Rogd_seriaLabel.TabIndex = 15
        Rogd_seriaLabel.Text = "Серия:"
        '
        'Rogd_nomerLabel
        '
        Rogd_nomerLabel.AutoSize = True
        Rogd_nomerLabel.Location = New System.Drawing.Point(6, 35)
        Rogd_nomerLabel.Name = "Rogd_nomerLabel"
        Rogd_nomerLabel.Size = New System.Drawing.Size(44, 13)
        Rogd_nomerLabel.TabIndex = 17
        Rogd_nomerLabel.Text = "Номер:"
        '
        'Rogd_dateLabel
        '
        Rogd_dateLabel.AutoSize = True
        Rogd_dateLabel.Location = New System.Drawing.Point(6, 62)
        Rogd_dateLabel.Name = "Rogd_dateLabel"
        Rogd_dateLabel.Size = New System.Drawing.Size(36, 13)
        Rogd_dateLabel.TabIndex = 19
        Rogd_dateLabel.Text = "Дата:"
        '
        'Rogd_kemLabel
        '
        Rogd_kemLabel.AutoSize = True
        Rogd_kemLabel.Location = New System.Drawing.Point(6, 87)
        Rogd_kemLabel.Name = "Rogd_kemLabel"
        Rogd_kemLabel.Size = New System.Drawing.Size(43, 13)
        Rogd_kemLabel.TabIndex = 21
        Rogd_kemLabel.Text = "Выдан:"
        '
        'FaktNaznDataSet
        '
        Me.FaktNaznDataSet.DataSetName = "FaktNaznDataSet"
        Me.FaktNaznDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DocBindingSource
        '
        Me.DocBindingSource.DataMember = "doc"
        Me.DocBindingSource.DataSource = Me.FaktNaznDataSet
        '
        'DocTableAdapter
        '
        Me.DocTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.anketaTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.docTableAdapter = Me.DocTableAdapter
        Me.TableAdapterManager.Fakt_naznTableAdapter = Nothing
        Me.TableAdapterManager.kl_formaTableAdapter = Nothing
        Me.TableAdapterManager.LOC_CATEGORYTableAdapter = Nothing
        Me.TableAdapterManager.LOC_KL_MSZTableAdapter = Nothing
        Me.TableAdapterManager.PostavTableAdapter = Nothing
        Me.TableAdapterManager.reasonTableAdapter = Nothing
        Me.TableAdapterManager.ReasonViewTableAdapter = Nothing
        Me.TableAdapterManager.recipientTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EGISSO_assistant.FaktNaznDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DocBindingNavigator
        '
        Me.DocBindingNavigator.AddNewItem = Nothing
        Me.DocBindingNavigator.BindingSource = Me.DocBindingSource
        Me.DocBindingNavigator.CountItem = Nothing
        Me.DocBindingNavigator.DeleteItem = Nothing
        Me.DocBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorDeleteItem, Me.DocBindingNavigatorSaveItem})
        Me.DocBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DocBindingNavigator.MoveFirstItem = Nothing
        Me.DocBindingNavigator.MoveLastItem = Nothing
        Me.DocBindingNavigator.MoveNextItem = Nothing
        Me.DocBindingNavigator.MovePreviousItem = Nothing
        Me.DocBindingNavigator.Name = "DocBindingNavigator"
        Me.DocBindingNavigator.PositionItem = Nothing
        Me.DocBindingNavigator.Size = New System.Drawing.Size(471, 25)
        Me.DocBindingNavigator.TabIndex = 0
        Me.DocBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Удалить"
        '
        'DocBindingNavigatorSaveItem
        '
        Me.DocBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocBindingNavigatorSaveItem.Image = CType(resources.GetObject("DocBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DocBindingNavigatorSaveItem.Name = "DocBindingNavigatorSaveItem"
        Me.DocBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.DocBindingNavigatorSaveItem.Text = "Сохранить данные"
        '
        'Pas_seriaTextBox
        '
        Me.Pas_seriaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "pas_seria", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Pas_seriaTextBox.Location = New System.Drawing.Point(80, 6)
        Me.Pas_seriaTextBox.MaxLength = 4
        Me.Pas_seriaTextBox.Name = "Pas_seriaTextBox"
        Me.Pas_seriaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Pas_seriaTextBox.TabIndex = 2
        '
        'Pas_nomerTextBox
        '
        Me.Pas_nomerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "pas_nomer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Pas_nomerTextBox.Location = New System.Drawing.Point(80, 32)
        Me.Pas_nomerTextBox.MaxLength = 6
        Me.Pas_nomerTextBox.Name = "Pas_nomerTextBox"
        Me.Pas_nomerTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Pas_nomerTextBox.TabIndex = 4
        '
        'Pas_kemTextBox
        '
        Me.Pas_kemTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pas_kemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "pas_kem", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Pas_kemTextBox.Location = New System.Drawing.Point(80, 84)
        Me.Pas_kemTextBox.MaxLength = 200
        Me.Pas_kemTextBox.Name = "Pas_kemTextBox"
        Me.Pas_kemTextBox.Size = New System.Drawing.Size(380, 20)
        Me.Pas_kemTextBox.TabIndex = 8
        '
        'In_nomerTextBox
        '
        Me.In_nomerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "in_nomer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.In_nomerTextBox.Location = New System.Drawing.Point(78, 8)
        Me.In_nomerTextBox.Name = "In_nomerTextBox"
        Me.In_nomerTextBox.Size = New System.Drawing.Size(200, 20)
        Me.In_nomerTextBox.TabIndex = 10
        '
        'In_kemTextBox
        '
        Me.In_kemTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.In_kemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "in_kem", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.In_kemTextBox.Location = New System.Drawing.Point(78, 60)
        Me.In_kemTextBox.MaxLength = 200
        Me.In_kemTextBox.Name = "In_kemTextBox"
        Me.In_kemTextBox.Size = New System.Drawing.Size(378, 20)
        Me.In_kemTextBox.TabIndex = 14
        '
        'Rogd_seriaTextBox
        '
        Me.Rogd_seriaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "rogd_seria", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Rogd_seriaTextBox.Location = New System.Drawing.Point(75, 6)
        Me.Rogd_seriaTextBox.Name = "Rogd_seriaTextBox"
        Me.Rogd_seriaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Rogd_seriaTextBox.TabIndex = 16
        '
        'Rogd_nomerTextBox
        '
        Me.Rogd_nomerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "rogd_nomer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Rogd_nomerTextBox.Location = New System.Drawing.Point(75, 32)
        Me.Rogd_nomerTextBox.Name = "Rogd_nomerTextBox"
        Me.Rogd_nomerTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Rogd_nomerTextBox.TabIndex = 18
        '
        'Rogd_kemTextBox
        '
        Me.Rogd_kemTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rogd_kemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "rogd_kem", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Rogd_kemTextBox.Location = New System.Drawing.Point(75, 84)
        Me.Rogd_kemTextBox.MaxLength = 200
        Me.Rogd_kemTextBox.Name = "Rogd_kemTextBox"
        Me.Rogd_kemTextBox.Size = New System.Drawing.Size(380, 20)
        Me.Rogd_kemTextBox.TabIndex = 22
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(471, 162)
        Me.TabControl1.TabIndex = 23
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Pas_dateMaskedTextBox)
        Me.TabPage1.Controls.Add(Me.Pas_seriaTextBox)
        Me.TabPage1.Controls.Add(Pas_seriaLabel)
        Me.TabPage1.Controls.Add(Me.Pas_kemTextBox)
        Me.TabPage1.Controls.Add(Pas_kemLabel)
        Me.TabPage1.Controls.Add(Pas_nomerLabel)
        Me.TabPage1.Controls.Add(Me.Pas_nomerTextBox)
        Me.TabPage1.Controls.Add(Pas_dateLabel)
        Me.TabPage1.Controls.Add(Me.Id_anketaTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(463, 136)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Паспорт РФ"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Id_anketaTextBox
        '
        Me.Id_anketaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "id_anketa", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Id_anketaTextBox.Location = New System.Drawing.Point(170, 84)
        Me.Id_anketaTextBox.Name = "Id_anketaTextBox"
        Me.Id_anketaTextBox.Size = New System.Drawing.Size(38, 20)
        Me.Id_anketaTextBox.TabIndex = 9
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Rogd_dateMaskedTextBox)
        Me.TabPage2.Controls.Add(Me.Rogd_seriaTextBox)
        Me.TabPage2.Controls.Add(Me.Rogd_kemTextBox)
        Me.TabPage2.Controls.Add(Rogd_kemLabel)
        Me.TabPage2.Controls.Add(Rogd_dateLabel)
        Me.TabPage2.Controls.Add(Me.Rogd_nomerTextBox)
        Me.TabPage2.Controls.Add(Rogd_nomerLabel)
        Me.TabPage2.Controls.Add(Rogd_seriaLabel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(463, 136)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Свидетельство о рождении"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.In_dateMaskedTextBox)
        Me.TabPage3.Controls.Add(Me.In_nomerTextBox)
        Me.TabPage3.Controls.Add(In_nomerLabel)
        Me.TabPage3.Controls.Add(Me.In_kemTextBox)
        Me.TabPage3.Controls.Add(In_kemLabel)
        Me.TabPage3.Controls.Add(In_dateLabel)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(463, 136)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Паспорт иностранного гражданина"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Pas_dateMaskedTextBox
        '
        Me.Pas_dateMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "pas_date", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Pas_dateMaskedTextBox.Location = New System.Drawing.Point(80, 58)
        Me.Pas_dateMaskedTextBox.Mask = "00.00.0000"
        Me.Pas_dateMaskedTextBox.Name = "Pas_dateMaskedTextBox"
        Me.Pas_dateMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Pas_dateMaskedTextBox.TabIndex = 10
        '
        'Rogd_dateMaskedTextBox
        '
        Me.Rogd_dateMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "rogd_date", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Rogd_dateMaskedTextBox.Location = New System.Drawing.Point(75, 58)
        Me.Rogd_dateMaskedTextBox.Mask = "00.00.0000"
        Me.Rogd_dateMaskedTextBox.Name = "Rogd_dateMaskedTextBox"
        Me.Rogd_dateMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Rogd_dateMaskedTextBox.TabIndex = 23
        '
        'In_dateMaskedTextBox
        '
        Me.In_dateMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocBindingSource, "in_date", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.In_dateMaskedTextBox.Location = New System.Drawing.Point(78, 34)
        Me.In_dateMaskedTextBox.Mask = "00.00.0000"
        Me.In_dateMaskedTextBox.Name = "In_dateMaskedTextBox"
        Me.In_dateMaskedTextBox.Size = New System.Drawing.Size(89, 20)
        Me.In_dateMaskedTextBox.TabIndex = 15
        '
        'Doc_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 187)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DocBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(487, 225)
        Me.MinimumSize = New System.Drawing.Size(487, 225)
        Me.Name = "Doc_Form"
        Me.Text = "Документы"
        CType(Me.FaktNaznDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DocBindingNavigator.ResumeLayout(False)
        Me.DocBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FaktNaznDataSet As EGISSO_assistant.FaktNaznDataSet
    Friend WithEvents DocBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DocTableAdapter As EGISSO_assistant.FaktNaznDataSetTableAdapters.docTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.FaktNaznDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DocBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Pas_seriaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pas_nomerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pas_kemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents In_nomerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents In_kemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rogd_seriaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rogd_nomerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rogd_kemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Id_anketaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pas_dateMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Rogd_dateMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents In_dateMaskedTextBox As System.Windows.Forms.MaskedTextBox
End Class
