''' <summary>
''' Runs a multiple-choice quiz over the rows of the romanos table, one row per question, through
''' RomanosBindingSource. The radio buttons write an option number into the bound chosen-answer box.
''' Button1 scores that answer against the correct one and advances, and Button2 scores the last
''' question and shows the total. Label2 holds the score, Label3 the current question number and
''' Label5 the row count, all as text that the handlers do arithmetic on. Button3 then opens a
''' review in which Button4 and Button5 step through the rows, showing each correct and chosen
''' answer.
''' </summary>
Public Class Form1

    Private kmsoftinfo As Object

    Private Sub RomanosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit commit any pending edit to the current row before UpdateAll writes
        ' the dataset's changes back through the table adapters.
        Me.Validate()
        Me.RomanosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BD_Preguntas_y_respuestas_RomanosDataSet)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both datasets are filled here, and the count read below is only correct because the
        ' binding source's table is filled first.
        Me.RomanosTableAdapter1.Fill(Me.BD_Preguntas_y_respuestas_RomanosDataSet1.romanos)
        Me.RomanosTableAdapter.Fill(Me.BD_Preguntas_y_respuestas_RomanosDataSet.romanos)

        ' The score starts at 0 and the question counter at 1, because the first row is already on
        ' screen when the form opens.
        Label2.Text = 0
        Label5.Text = Me.RomanosBindingSource.Count
        Label3.Text = 1

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' The option number is stored as text in the bound answer box, so it can be compared
        ' directly with the correct-answer text.
        Respuesta_EscogidaTextBox.Text = 2
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Respuesta_EscogidaTextBox.Text = 1
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Respuesta_EscogidaTextBox.Text = 3
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The comparison is textual, so "2" matches "2" but not " 2".
        If Respuesta_CorrectaTextBox.Text = Respuesta_EscogidaTextBox.Text Then
            ' With late binding the text is converted to a number, incremented and written back,
            ' so "3" + 1 gives 4, shown as "4".
            Label2.Text = Label2.Text + 1
        End If
        Label3.Text = Label3.Text + 1
        ' Example with 10 rows: Label3 goes from 1 to 10 over nine clicks. On the ninth click it
        ' equals Label5, so Button1 hides and Button2 takes over, and Button2 scores the tenth
        ' question.
        If Label3.Text = Label5.Text Then
            Button1.Visible = False
            Button2.Visible = True
        End If
        ' The radios are cleared before moving, so the next question appears with no option
        ' selected.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        Me.RomanosBindingSource.MoveNext() 'Es esta parte la que se encarga de avanzar y coloca la siguiente pregunta, su correcta respuesta y la que se supone que selección el estudiante. 
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This scores the final question, which Button1 never reaches.
        If Respuesta_CorrectaTextBox.Text = Respuesta_EscogidaTextBox.Text Then
            Label2.Text = Label2.Text + 1

        End If
        RadioButton1.Visible = False
        RadioButton2.Visible = False
        RadioButton3.Visible = False
        PreguntaLabel1.Visible = False
        Respuesta_1Label2.Visible = False
        Respuesta_2Label1.Visible = False
        Respuesta_3Label1.Visible = False
        Label6.Visible = True
        Label7.Visible = True
        Label14.Visible = True

        ' Copies the final score into the result label shown alongside Label6 and Label14.
        Label7.Text = Label2.Text
        ' The row keeps the last answer for the review; only the text box is cleared.
        Respuesta_EscogidaTextBox.DataBindings("Text").DataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Respuesta_EscogidaTextBox.Clear()
        Button2.Visible = False
        Button3.Visible = True
        Button4.Visible = False
        Button5.Visible = False

        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False


    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Label7.Text = Label2.Text

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Review mode brings back the question and answer labels but not the radio buttons, so
        ' answers cannot be changed here.
        PreguntaLabel1.Visible = True
        Respuesta_1Label2.Visible = True
        Respuesta_2Label1.Visible = True
        Respuesta_3Label1.Visible = True
        Label6.Visible = False
        Label7.Visible = False
        Label14.Visible = False

        Button4.Visible = True
        Button5.Visible = True

        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True
        Label11.Visible = True

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' MovePrevious changes the current row, so the bound text boxes read below already show
        ' that row; at the first row the position stays put.
        RomanosBindingSource.MovePrevious()
        Label10.Text = Respuesta_CorrectaTextBox.Text
        Label11.Text = Respuesta_EscogidaTextBox.Text

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' At the last row MoveNext leaves the position unchanged, so the labels simply show that
        ' row again.
        Me.RomanosBindingSource.MoveNext()

        Label10.Text = Respuesta_CorrectaTextBox.Text
        Label11.Text = Respuesta_EscogidaTextBox.Text
    End Sub

    Private Sub PreguntaLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Inicio_Preguntas_Romanos.Show()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' End terminates the whole process at once, skipping form-closing events and without writing
    ''' the dataset back.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        End

    End Sub

    Private Sub PreguntaLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PreguntaLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PreguntaLabel1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Respuesta_1Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Respuesta_1Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        kmsoftinfo.show()
    End Sub

    Private Sub Respuesta_1Label2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Respuesta_1Label2.Click

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click

    End Sub

    Private Sub Button6_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Button6 hides the text panel and itself; Button8 shows both again.
        RichTextBox1.Visible = False
        Button6.Visible = False

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Button6.Visible = True
        RichTextBox1.Visible = True
    End Sub
End Class
