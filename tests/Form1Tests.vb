Imports Preguntas_y_Respuestas_Libro_de_Romas
Imports Xunit

''' <summary>
''' Drives Form1 as the program shows it, against the question file shipped beside the program.
''' </summary>
Public Class Form1Tests
    Implements System.IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test starts from a freshly shown Form1;
    ''' Show raises the form's Load before any assertion reads its controls.
    ''' </summary>
    Private ReadOnly form As New Form1

    Public Sub New()
        form.Show()
    End Sub

    ''' <summary>
    ''' Runs after each test, so no form outlives the test that opened it.
    ''' </summary>
    Public Sub Dispose() Implements System.IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Reads the question file directly rather than through the form, so expected values come from
    ''' the file itself; the indexer returns Nothing if no table is named romanos.
    ''' </summary>
    Private Function Preguntas() As System.Data.DataTable
        Dim datos As New System.Data.DataSet
        datos.ReadXml(System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "BD_Preguntas_y_respuestas_Romanos.xml"))
        Return datos.Tables("romanos")
    End Function

    ' Picks answer 1, 2 or 3 of the question on screen; 0 picks none.
    Private Sub Contestar(ByVal respuesta As Integer)
        If respuesta > 0 Then
            Dim radios() As System.Windows.Forms.RadioButton = {form.RadioButton1, form.RadioButton2, form.RadioButton3}
            ' respuesta - 1 maps answers 1 to 3 onto the array's indexes 0 to 2.
            radios(respuesta - 1).PerformClick()
        End If
    End Sub

    Private Function Correcta() As Integer
        ' CInt throws on empty or non-numeric text, so a question must be bound on screen when
        ' this is called.
        Return CInt(form.Respuesta_CorrectaTextBox.Text)
    End Function

    Private Function Incorrecta() As Integer
        ' Always yields a different answer in 1 to 3: 1 gives 2, 2 gives 3, and 3 gives 1 because
        ' 3 Mod 3 is 0.
        Return Correcta() Mod 3 + 1
    End Function

    <Fact>
    Public Sub Start_ShowsTheFirstQuestionWithNoCorrectAnswers()
        ' Rows(0) needs at least one question in the file.
        Dim primera As System.Data.DataRow = Preguntas().Rows(0)

        Assert.Equal(primera("Pregunta"), form.PreguntaLabel1.Text)
        Assert.Equal(primera("Respuesta 1"), form.Respuesta_1Label2.Text)
        Assert.Equal(primera("Respuesta 2"), form.Respuesta_2Label1.Text)
        Assert.Equal(primera("Respuesta 3"), form.Respuesta_3Label1.Text)
        Assert.Equal("0", form.Label2.Text)
        Assert.Equal("1", form.Label3.Text)
        Assert.Equal(Preguntas().Rows.Count.ToString(), form.Label5.Text)
    End Sub

    <Fact>
    Public Sub AnswerAndGoOn_CountsOnlyRightAnswersUntilTheLastQuestion()
        Contestar(Correcta())
        form.Button1.PerformClick()
        Assert.Equal("1", form.Label2.Text)
        Assert.Equal("2", form.Label3.Text)
        Assert.Equal(Preguntas().Rows(1)("Pregunta"), form.PreguntaLabel1.Text)

        ' The second question is answered wrong and the third not at all; the score must stay at 1
        ' while the counter reaches 4, which needs at least four questions.
        Contestar(Incorrecta())
        form.Button1.PerformClick()
        Contestar(0)
        form.Button1.PerformClick()
        Assert.Equal("1", form.Label2.Text)
        Assert.Equal("4", form.Label3.Text)

        ' Advancing without answering, Button1 must stay visible until the counter equals the
        ' total, then give way to Button2.
        While form.Label3.Text <> form.Label5.Text
            Assert.True(form.Button1.Visible)
            form.Button1.PerformClick()
        End While
        Assert.False(form.Button1.Visible)
        Assert.True(form.Button2.Visible)
    End Sub

    <Fact>
    Public Sub Finish_ScoresTheLastQuestionOnceAndShowsTheTotal()
        While form.Button1.Visible
            Contestar(Correcta())
            form.Button1.PerformClick()
        End While
        ' The last question is answered before Button2, not Button1, so a full score equals the
        ' question count in Label5.
        Contestar(Correcta())
        form.Button2.PerformClick()

        Assert.True(form.Label7.Visible)
        Assert.Equal(form.Label5.Text, form.Label7.Text)

        ' Going back and finishing again must not score the last question a second time.
        form.Button3.PerformClick()
        form.Button4.PerformClick()
        form.Button2.PerformClick()
        Assert.Equal(form.Label5.Text, form.Label7.Text)
    End Sub

    <Fact>
    Public Sub Review_ShowsEachQuestionsCorrectAnswerBesideTheOneGiven()
        Dim dadas As New System.Collections.Generic.List(Of Integer)
        While form.Button1.Visible
            ' Even indexes get the right answer and odd ones a wrong one; dadas(i) is the answer
            ' given to question i.
            dadas.Add(If(dadas.Count Mod 2 = 0, Correcta(), Incorrecta()))
            Contestar(dadas(dadas.Count - 1))
            form.Button1.PerformClick()
        End While
        dadas.Add(Incorrecta())
        Contestar(dadas(dadas.Count - 1))
        form.Button2.PerformClick()
        form.Button3.PerformClick()

        ' Back two questions, then forward again to the last one.
        Dim pregunta As Integer = dadas.Count - 1
        ' From the last index n-1 the steps visit n-2, n-3, n-2 and n-1, so at least three
        ' questions are needed.
        For Each paso As Integer In {-1, -1, 1, 1}
            If paso < 0 Then form.Button4.PerformClick() Else form.Button5.PerformClick()
            pregunta += paso
            Assert.Equal(Preguntas().Rows(pregunta)("Respuesta Correcta"), form.Label10.Text)
            Assert.Equal(dadas(pregunta).ToString(), form.Label11.Text)
        Next
    End Sub

    <Fact>
    Public Sub ReadingGuide_LeemeShowsItAndContinuarHidesIt()
        ' The guide's text must contain "Terminar"; Button6 then hides both the guide and itself.
        form.Button8.PerformClick()
        Assert.True(form.RichTextBox1.Visible)
        Assert.Contains("Terminar", form.RichTextBox1.Text)

        form.Button6.PerformClick()
        Assert.False(form.RichTextBox1.Visible)
        Assert.False(form.Button6.Visible)
    End Sub
End Class
