<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Version_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Version_Form))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.VersionDataSet = New EGISSO_assistant.VersionDataSet()
        Me.VersionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VersionTableAdapter = New EGISSO_assistant.VersionDataSetTableAdapters.versionTableAdapter()
        Me.TableAdapterManager = New EGISSO_assistant.VersionDataSetTableAdapters.TableAdapterManager()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.VersionDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VersionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(369, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(135, 53)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Обновить структуру БД"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'VersionDataSet
        '
        Me.VersionDataSet.DataSetName = "VersionDataSet"
        Me.VersionDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VersionBindingSource
        '
        Me.VersionBindingSource.DataMember = "version"
        Me.VersionBindingSource.DataSource = Me.VersionDataSet
        '
        'VersionTableAdapter
        '
        Me.VersionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = EGISSO_assistant.VersionDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.versionTableAdapter = Me.VersionTableAdapter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 1
        '
        'Version_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 85)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Version_Form"
        Me.Text = "Обновление БД"
        CType(Me.VersionDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VersionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents VersionDataSet As EGISSO_assistant.VersionDataSet
    Friend WithEvents VersionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VersionTableAdapter As EGISSO_assistant.VersionDataSetTableAdapters.versionTableAdapter
    Friend WithEvents TableAdapterManager As EGISSO_assistant.VersionDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
