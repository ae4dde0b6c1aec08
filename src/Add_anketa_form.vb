''' <summary>
''' Collects a new person's record from text boxes, a date picker and a combo box, and inserts it
''' through AnketaTableAdapter under the current id_postav. Before inserting, Button1 asks
''' KolTableAdapter.ScalarSNILS for a count of matching records and refuses when the count is above
''' zero. The same count is checked when the masked box loses focus, which clears the box early.
''' Each name and place box cuts its own last character whenever that character is not a Cyrillic
''' letter from a fixed set, a space or a hyphen. After a successful insert the anketa table is
''' refilled for id_postav and the form closes.
''' </summary>
Public Class Add_anketa_form   
    Private Sub Button1_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles Button1.Click
        Dim A As System.Nullable(Of Boolean)
        Dim x As Long = 0


        ' And evaluates both sides, so ScalarSNILS is always queried. The second test keeps a box
        ' holding only the literal spaces and dashes from counting as a duplicate. If A were
        ' Nothing, If would treat it as false and the insert would be attempted.
        A = KolTableAdapter.ScalarSNILS(id_postav, MaskedTextBox1.Text) > x And MaskedTextBox1.Text <> "   -   -    "

        If A Then
            MessageBox.Show("В БД застрахованное лицо с таким ФИО и датой рождения уже существует!", _
                            "ВНИМАНИЕ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Try


                ' Name parts are uppercased and trimmed, while place fields are only uppercased. A
                ' failing CDate of the picker text or any database error lands in the Catch below,
                ' so a failed insert leaves the form open with its input.
                AnketaTableAdapter.InsertQuery(MaskedTextBox1.Text, _
                                               Trim(UCase(FaTextBox.Text)), Trim(UCase(ImTextBox.Text)), Trim(UCase(OtTextBox.Text)), CDate(DrDateTimePicker.Text), _
                                               UCase(PolComboBox.Text), _
                                               UCase(GorodTextBox.Text), UCase(RaionTextBox.Text), UCase(OblastTextBox.Text), _
                                                 UCase(StranaTextBox.Text), 0, 0, 0, _
                                                 id_postav, VedomTextBox.Text)
                ' The refill runs only after the insert succeeded, so the new row appears in the
                ' anketa table of this form's DataSet for the same id_postav.
                ANKETA_Form.AnketaTableAdapter1.Fill(Me.DataSet.anketa, _
                                                     id_postav)
                ' Both Close and Dispose are skipped on any exception, which keeps the form open
                ' so the input can be corrected.
                Me.Close()
                Me.Dispose()
                
            Catch ex As Exception
                MessageBox.Show(ex.Message, "ВНИМАНИЕ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
       
    End Sub

    ''' <summary>
    ''' Cancel path: nothing is saved and the form is released.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the same count query as Button1 but without the blank-mask test. Any count above zero
    ''' warns and empties the box, whatever its text, forcing re-entry before saving.
    ''' </summary>
    Private Sub MaskedTextBox1_LostFocus(sender As Object, e As System.EventArgs) Handles MaskedTextBox1.LostFocus
        Dim x As Long = 0

        If KolTableAdapter.ScalarSNILS(id_postav, MaskedTextBox1.Text) > x Then
            MessageBox.Show("В БД застрахованное лицо с таким СНИЛС уже существует!", _
                            "ВНИМАНИЕ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MaskedTextBox1.Clear()
        End If


    End Sub

    Private Sub FaTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles FaTextBox.TextChanged
        ' Only the last character is tested, by looking it up in the allowed set. Empty text gives
        ' an empty string, which is found, so nothing is cut. Cutting a character sets Text and
        ' raises this event again, so several bad trailing characters are removed one at a time.
        If "ЯЧСМИТЬБЮЭЖДЛОРПАВЫФЙЦУКЕНГШЩЗХЪЁ -".Contains(UCase(Strings.Right(FaTextBox.Text, 1))) Then
            'do nothing
        Else : Try
                ' For example, "ПЕТРОВ1" ends in "1", which is not in the set, so the text becomes
                ' "ПЕТРОВ". Lowercase Cyrillic passes because UCase runs before the lookup, while
                ' Latin letters and digits are cut.
                FaTextBox.Text = Strings.Left(FaTextBox.Text, (Len(FaTextBox.Text) - 1))
                ' Setting Text moves the caret, so it is put back at the end and typing continues
                ' where it left off.
                FaTextBox.SelectionStart = Len(FaTextBox.Text)
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub Add_anketa_form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Same last-character rule as the surname box, with the same empty Catch around the trim.
    ''' </summary>
    Private Sub ImTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles ImTextBox.TextChanged
        If "ЯЧСМИТЬБЮЭЖДЛОРПАВЫФЙЦУКЕНГШЩЗХЪЁ -".Contains(UCase(Strings.Right(ImTextBox.Text, 1))) Then
            'do nothing
        Else : Try
                ImTextBox.Text = Strings.Left(ImTextBox.Text, (Len(ImTextBox.Text) - 1))
                ImTextBox.SelectionStart = Len(ImTextBox.Text)
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same filter applied to this box.
    ''' </summary>
    Private Sub OtTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles OtTextBox.TextChanged
        If "ЯЧСМИТЬБЮЭЖДЛОРПАВЫФЙЦУКЕНГШЩЗХЪЁ -".Contains(UCase(Strings.Right(OtTextBox.Text, 1))) Then
            'do nothing
        Else : Try
                OtTextBox.Text = Strings.Left(OtTextBox.Text, (Len(OtTextBox.Text) - 1))
                OtTextBox.SelectionStart = Len(OtTextBox.Text)
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same filter. Place names with digits or Latin letters cannot be typed here.
    ''' </summary>
    Private Sub GorodTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles GorodTextBox.TextChanged
        If "ЯЧСМИТЬБЮЭЖДЛОРПАВЫФЙЦУКЕНГШЩЗХЪЁ -".Contains(UCase(Strings.Right(GorodTextBox.Text, 1))) Then
            'do nothing
        Else : Try
                GorodTextBox.Text = Strings.Left(GorodTextBox.Text, (Len(GorodTextBox.Text) - 1))
                GorodTextBox.SelectionStart = Len(GorodTextBox.Text)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub RaionTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles RaionTextBox.TextChanged
        If "ЯЧСМИТЬБЮЭЖДЛОРПАВЫФЙЦУКЕНГШЩЗХЪЁ -".Contains(UCase(Strings.Right(RaionTextBox.Text, 1))) Then
            'do nothing
        Else : Try
                RaionTextBox.Text = Strings.Left(RaionTextBox.Text, (Len(RaionTextBox.Text) - 1))
                RaionTextBox.SelectionStart = Len(RaionTextBox.Text)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub OblastTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles OblastTextBox.TextChanged
        If "ЯЧСМИТЬБЮЭЖДЛОРПАВЫФЙЦУКЕНГШЩЗХЪЁ -".Contains(UCase(Strings.Right(OblastTextBox.Text, 1))) Then
            'do nothing
        Else : Try
                OblastTextBox.Text = Strings.Left(OblastTextBox.Text, (Len(OblastTextBox.Text) - 1))
                OblastTextBox.SelectionStart = Len(OblastTextBox.Text)
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same filter again. Each of the seven boxes has its own copy of the allowed set, so changing
    ''' the set means editing all seven handlers.
    ''' </summary>
    Private Sub StranaTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles StranaTextBox.TextChanged
        If "ЯЧСМИТЬБЮЭЖДЛОРПАВЫФЙЦУКЕНГШЩЗХЪЁ -".Contains(UCase(Strings.Right(StranaTextBox.Text, 1))) Then
            'do nothing
        Else : Try
                StranaTextBox.Text = Strings.Left(StranaTextBox.Text, (Len(StranaTextBox.Text) - 1))
                StranaTextBox.SelectionStart = Len(StranaTextBox.Text)
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
