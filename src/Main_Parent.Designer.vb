<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Parent
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.СервисToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.КонтрольДанныхToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОбновлениеБДToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СервисToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'СервисToolStripMenuItem
        '
        Me.СервисToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.КонтрольДанныхToolStripMenuItem, Me.ОбновлениеБДToolStripMenuItem})
        Me.СервисToolStripMenuItem.Name = "СервисToolStripMenuItem"
        Me.СервисToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.СервисToolStripMenuItem.Text = "Сервис"
        '
        'КонтрольДанныхToolStripMenuItem
        '
        Me.КонтрольДанныхToolStripMenuItem.Name = "КонтрольДанныхToolStripMenuItem"
        Me.КонтрольДанныхToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.КонтрольДанныхToolStripMenuItem.Text = "Внутренний контроль данных"
        '
        'ОбновлениеБДToolStripMenuItem
        '
        Me.ОбновлениеБДToolStripMenuItem.Name = "ОбновлениеБДToolStripMenuItem"
        Me.ОбновлениеБДToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ОбновлениеБДToolStripMenuItem.Text = "Обновление БД"
        '
        'Main_Parent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main_Parent"
        Me.Text = "Помощник ЕГИССО"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents СервисToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents КонтрольДанныхToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОбновлениеБДToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
