Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Preguntas_y_Respuestas_Libro_de_Romas.Form1
        End Sub
    End Class
End Namespace
