<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Add_anketa_form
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
        Dim SNILSLabel As System.Windows.Forms.Label
        Dim FaLabel As System.Windows.Forms.Label
        Dim ImLabel As System.Windows.Forms.Label
        Dim OtLabel As System.Windows.Forms.Label
        Dim DrLabel As System.Windows.Forms.Label
        Dim PolLabel As System.Windows.Forms.Label
        Dim GorodLabel As System.Windows.Forms.Label
        Dim RaionLabel As System.Windows.Forms.Label
        Dim OblastLabel As System.Windows.Forms.Label
        Dim StranaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Add_anketa_form))
        Dim Label1 As System.Windows.Forms.Label
        Me.DataSet = New EGISSO_assistant.DataSet()
        Me.AnketaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AnketaTableAdapter = New EGISSO_assistant.DataSetTableAdapters.anketaTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.DataSetTableAdapters.TableAdapterManager()
        Me.FaTextBox = New System.Windows.Forms.TextBox()
        Me.ImTextBox = New System.Windows.Forms.TextBox()
        Me.OtTextBox = New System.Windows.Forms.TextBox()
        Me.DrDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PolComboBox = New System.Windows.Forms.ComboBox()
        Me.GorodTextBox = New System.Windows.Forms.TextBox()
        Me.RaionTextBox = New System.Windows.Forms.TextBox()
        Me.OblastTextBox = New System.Windows.Forms.TextBox()
        Me.StranaTextBox = New System.Windows.Forms.TextBox()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.KolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KolTableAdapter = New EGISSO_assistant.DataSetTableAdapters.KolTableAdapter()
        Me.KolTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.VedomTextBox = New System.Windows.Forms.TextBox()
        SNILSLabel = New System.Windows.Forms.Label()
        FaLabel = New System.Windows.Forms.Label()
        ImLabel = New System.Windows.Forms.Label()
        OtLabel = New System.Windows.Forms.Label()
        DrLabel = New System.Windows.Forms.Label()
        PolLabel = New System.Windows.Forms.Label()
        GorodLabel = New System.Windows.Forms.Label()
        RaionLabel = New System.Windows.Forms.Label()
        OblastLabel = New System.Windows.Forms.Label()
        StranaLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnketaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.KolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SNILSLabel
        '
        SNILSLabel.AutoSize = True
        SNILSLabel.Location = New System.Drawing.Point(20, 62)
        SNILSLabel.Name = "SNILSLabel"
        SNILSLabel.Size = New System.Drawing.Size(48, 13)
        SNILSLabel.TabIndex = 0
        SNILSLabel.Text = "СНИЛС:"
        '
        'FaLabel
        '
        FaLabel.AutoSize = True
        FaLabel.Location = New System.Drawing.Point(20, 88)
        FaLabel.Name = "FaLabel"
        FaLabel.Size = New System.Drawing.Size(59, 13)
        FaLabel.TabIndex = 2
        FaLabel.Text = "Фамилия:"
        '
        'ImLabel
        '
        ImLabel.AutoSize = True
        ImLabel.Location = New System.Drawing.Point(20, 114)
        ImLabel.Name = "ImLabel"
        ImLabel.Size = New System.Drawing.Size(32, 13)
        ImLabel.TabIndex = 4
        ImLabel.Text = "Имя:"
        '
        'OtLabel
        '
        OtLabel.AutoSize = True
        OtLabel.Location = New System.Drawing.Point(20, 140)
        OtLabel.Name = "OtLabel"
        OtLabel.Size = New System.Drawing.Size(57, 13)
        OtLabel.TabIndex = 6
        OtLabel.Text = "Отчество:"
        '
        'DrLabel
        '
        DrLabel.AutoSize = True
        DrLabel.Location = New System.Drawing.Point(20, 167)
        DrLabel.Name = "DrLabel"
        DrLabel.Size = New System.Drawing.Size(89, 13)
        DrLabel.TabIndex = 8
        DrLabel.Text = "Дата рождения:"
        '
        'PolLabel
        '
        PolLabel.AutoSize = True
        PolLabel.Location = New System.Drawing.Point(20, 192)
        PolLabel.Name = "PolLabel"
        PolLabel.Size = New System.Drawing.Size(30, 13)
        PolLabel.TabIndex = 10
        PolLabel.Text = "Пол:"
        '
        'GorodLabel
        '
        GorodLabel.AutoSize = True
        GorodLabel.Location = New System.Drawing.Point(15, 22)
        GorodLabel.Name = "GorodLabel"
        GorodLabel.Size = New System.Drawing.Size(40, 13)
        GorodLabel.TabIndex = 12
        GorodLabel.Text = "Город:"
        '
        'RaionLabel
        '
        RaionLabel.AutoSize = True
        RaionLabel.Location = New System.Drawing.Point(15, 48)
        RaionLabel.Name = "RaionLabel"
        RaionLabel.Size = New System.Drawing.Size(41, 13)
        RaionLabel.TabIndex = 14
        RaionLabel.Text = "Район:"
        '
        'OblastLabel
        '
        OblastLabel.AutoSize = True
        OblastLabel.Location = New System.Drawing.Point(15, 74)
        OblastLabel.Name = "OblastLabel"
        OblastLabel.Size = New System.Drawing.Size(46, 13)
        OblastLabel.TabIndex = 16
        OblastLabel.Text = "Регион:"
        '
        'StranaLabel
        '
        StranaLabel.AutoSize = True
        StranaLabel.Location = New System.Drawing.Point(15, 100)
        StranaLabel.Name = "StranaLabel"
        StranaLabel.Size = New System.Drawing.Size(46, 13)
        StranaLabel.TabIndex = 18
        StranaLabel.Text = "Страна:"
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.anketa_vigTableAdapter = Nothing
        Me.TableAdapterManager.anketaTableAdapter = Me.AnketaTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PostavTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EGISSO_assistant.DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FaTextBox
        '
        Me.FaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnketaBindingSource, "fa", True))
        Me.FaTextBox.Location = New System.Drawing.Point(111, 85)
        Me.FaTextBox.Name = "FaTextBox"
        Me.FaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FaTextBox.TabIndex = 1
        '
        'ImTextBox
        '
        Me.ImTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnketaBindingSource, "im", True))
        Me.ImTextBox.Location = New System.Drawing.Point(111, 111)
        Me.ImTextBox.Name = "ImTextBox"
        Me.ImTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ImTextBox.TabIndex = 2
        '
        'OtTextBox
        '
        Me.OtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnketaBindingSource, "ot", True))
        Me.OtTextBox.Location = New System.Drawing.Point(111, 137)
        Me.OtTextBox.Name = "OtTextBox"
        Me.OtTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OtTextBox.TabIndex = 3
        '
        'DrDateTimePicker
        '
        Me.DrDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AnketaBindingSource, "dr", True))
        Me.DrDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DrDateTimePicker.Location = New System.Drawing.Point(111, 163)
        Me.DrDateTimePicker.Name = "DrDateTimePicker"
        Me.DrDateTimePicker.Size = New System.Drawing.Size(101, 20)
        Me.DrDateTimePicker.TabIndex = 4
        '
        'PolComboBox
        '
        Me.PolComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnketaBindingSource, "pol", True))
        Me.PolComboBox.FormattingEnabled = True
        Me.PolComboBox.Items.AddRange(New Object() {"М", "Ж"})
        Me.PolComboBox.Location = New System.Drawing.Point(111, 189)
        Me.PolComboBox.Name = "PolComboBox"
        Me.PolComboBox.Size = New System.Drawing.Size(101, 21)
        Me.PolComboBox.TabIndex = 5
        '
        'GorodTextBox
        '
        Me.GorodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnketaBindingSource, "gorod", True))
        Me.GorodTextBox.Location = New System.Drawing.Point(62, 19)
        Me.GorodTextBox.Name = "GorodTextBox"
        Me.GorodTextBox.Size = New System.Drawing.Size(200, 20)
        Me.GorodTextBox.TabIndex = 6
        '
        'RaionTextBox
        '
        Me.RaionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnketaBindingSource, "raion", True))
        Me.RaionTextBox.Location = New System.Drawing.Point(62, 45)
        Me.RaionTextBox.Name = "RaionTextBox"
        Me.RaionTextBox.Size = New System.Drawing.Size(200, 20)
        Me.RaionTextBox.TabIndex = 7
        '
        'OblastTextBox
        '
        Me.OblastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnketaBindingSource, "oblast", True))
        Me.OblastTextBox.Location = New System.Drawing.Point(62, 71)
        Me.OblastTextBox.Name = "OblastTextBox"
        Me.OblastTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OblastTextBox.TabIndex = 8
        '
        'StranaTextBox
        '
        Me.StranaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnketaBindingSource, "strana", True))
        Me.StranaTextBox.Location = New System.Drawing.Point(62, 97)
        Me.StranaTextBox.Name = "StranaTextBox"
        Me.StranaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.StranaTextBox.TabIndex = 9
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(111, 58)
        Me.MaskedTextBox1.Mask = "000-000-000 00"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(200, 20)
        Me.MaskedTextBox1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(161, 378)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 35)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Сохранить"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GorodTextBox)
        Me.GroupBox1.Controls.Add(Me.StranaTextBox)
        Me.GroupBox1.Controls.Add(StranaLabel)
        Me.GroupBox1.Controls.Add(Me.OblastTextBox)
        Me.GroupBox1.Controls.Add(OblastLabel)
        Me.GroupBox1.Controls.Add(Me.RaionTextBox)
        Me.GroupBox1.Controls.Add(RaionLabel)
        Me.GroupBox1.Controls.Add(GorodLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(49, 223)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(288, 131)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Место рождения (обязательно для идентификации)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Label1)
        Me.GroupBox2.Controls.Add(Me.VedomTextBox)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox2.Controls.Add(SNILSLabel)
        Me.GroupBox2.Controls.Add(FaLabel)
        Me.GroupBox2.Controls.Add(Me.FaTextBox)
        Me.GroupBox2.Controls.Add(ImLabel)
        Me.GroupBox2.Controls.Add(Me.ImTextBox)
        Me.GroupBox2.Controls.Add(OtLabel)
        Me.GroupBox2.Controls.Add(Me.OtTextBox)
        Me.GroupBox2.Controls.Add(DrLabel)
        Me.GroupBox2.Controls.Add(Me.DrDateTimePicker)
        Me.GroupBox2.Controls.Add(PolLabel)
        Me.GroupBox2.Controls.Add(Me.PolComboBox)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(343, 360)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Анкетные данные"
        '
        'KolBindingSource
        '
        Me.KolBindingSource.DataMember = "Kol"
        Me.KolBindingSource.DataSource = Me.DataSet
        '
        'KolTableAdapter
        '
        Me.KolTableAdapter.ClearBeforeFill = True
        '
        'KolTextBox
        '
        Me.KolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KolBindingSource, "kol", True))
        Me.KolTextBox.Location = New System.Drawing.Point(296, 386)
        Me.KolTextBox.Name = "KolTextBox"
        Me.KolTextBox.Size = New System.Drawing.Size(25, 20)
        Me.KolTextBox.TabIndex = 25
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(269, 378)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 35)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Отмена"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(20, 33)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(63, 13)
        Label1.TabIndex = 24
        Label1.Text = "Ведомство"
        '
        'VedomTextBox
        '
        Me.VedomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnketaBindingSource, "vedom", True))
        Me.VedomTextBox.Location = New System.Drawing.Point(111, 30)
        Me.VedomTextBox.Name = "VedomTextBox"
        Me.VedomTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VedomTextBox.TabIndex = 23
        '
        'Add_anketa_form
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(371, 425)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.KolTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Add_anketa_form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Добавить застрахованное лицо"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnketaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.KolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet As EGISSO_assistant.DataSet
    Friend WithEvents AnketaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AnketaTableAdapter As EGISSO_assistant.DataSetTableAdapters.anketaTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.DataSetTableAdapters.TableAdapterManager
    Friend WithEvents FaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DrDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PolComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GorodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RaionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OblastTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StranaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents KolBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KolTableAdapter As EGISSO_assistant.DataSetTableAdapters.KolTableAdapter
    Friend WithEvents KolTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents VedomTextBox As System.Windows.Forms.TextBox
End Class
