''' <summary>
''' Opens the program's screens from the main window's menu, one handler per item, each going
''' through a form's default instance. The supplier choice is the only one opened with ShowDialog,
''' so it is modal and the menu waits until it closes. Every other item opens its form with Show and
''' returns at once, so several screens can be open side by side.
''' </summary>
Public Class Main_Parent
    'главное окно: меню экранов программы

    Private Sub ВыборПоставщикаToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ВыборПоставщикаToolStripMenuItem.Click
        ' The DialogResult is not read, so closing the window in any way lets the menu go on the
        ' same way. A form shown with ShowDialog is hidden rather than disposed when it closes, so
        ' the same default instance comes back, with its state, the next time.
        Posatv_Form.ShowDialog()
    End Sub

    Private Sub КартотекаToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles КартотекаToolStripMenuItem.Click
        ' Show on a default instance that is already open brings back that window rather than a
        ' second copy. Once a modeless form has been closed it is disposed, and the next use of
        ' its name creates a fresh instance.
        ANKETA_Form.Show()
    End Sub

    Private Sub ФактыНазначенияToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ФактыНазначенияToolStripMenuItem.Click
        FaktNaznForm.Show()
    End Sub

    Private Sub ЗагрузкаРеестра102ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ЗагрузкаРеестра102ToolStripMenuItem.Click
        ImportLocKMSZ.Show()
    End Sub

    Private Sub ЗагрузкаРеестра103ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ЗагрузкаРеестра103ToolStripMenuItem.Click
        ImportLocKMSZ_103.Show()
    End Sub

    Private Sub ВыгрузкаРеестраToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ВыгрузкаРеестраToolStripMenuItem.Click
        Kontrol_Kategory_Form.Show()
    End Sub

    Private Sub СтатистикаОтветовToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles СтатистикаОтветовToolStripMenuItem.Click
        Import_ANS_Form.Show()
    End Sub

    Private Sub СтатистикаЗапросовToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles СтатистикаЗапросовToolStripMenuItem.Click
        import_xml_form.Show()
    End Sub

    Private Sub ПроверкаЗапросовToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ПроверкаЗапросовToolStripMenuItem.Click
        Check_Form.Show()
    End Sub

    Private Sub ПроверкаРеестровToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ПроверкаРеестровToolStripMenuItem.Click
        Check_Loc_Form.Show()
    End Sub

    Private Sub ФормыПредоставленияToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ФормыПредоставленияToolStripMenuItem.Click
        kl_forma.Show()
    End Sub

    Private Sub ИсточникиФинансированияToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ИсточникиФинансированияToolStripMenuItem.Click
        kl_ist_fin_forma.Show()
    End Sub

    Private Sub КатегорииМСЗToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles КатегорииМСЗToolStripMenuItem.Click
        kl_msz_form.Show()
    End Sub

    Private Sub ПериодичностьToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ПериодичностьToolStripMenuItem.Click
        kl_period_pred_forma.Show()
    End Sub

    Private Sub КатегорииПолучателейToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles КатегорииПолучателейToolStripMenuItem.Click
        kl_poluch_msz_form.Show()
    End Sub

    Private Sub РубрикаторToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles РубрикаторToolStripMenuItem.Click
        kl_rubricator_form.Show()
    End Sub

    Private Sub УровниНПАToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles УровниНПАToolStripMenuItem.Click
        kl_uroven.Show()
    End Sub

    Private Sub СменаПароляToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles СменаПароляToolStripMenuItem.Click
        new_pass.Show()
    End Sub

    Private Sub КонтрольДанныхToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles КонтрольДанныхToolStripMenuItem.Click
        KontrolForm.Show()
    End Sub

    Private Sub ОбновлениеБДToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ОбновлениеБДToolStripMenuItem.Click
        Version_Form.Show()
    End Sub
End Class
