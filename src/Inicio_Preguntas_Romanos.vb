''' <summary>
''' The form that Form1.Button6_Click shows through its default instance; it holds nothing yet.
''' </summary>
Public Class Inicio_Preguntas_Romanos
    Inherits System.Windows.Forms.Form
End Class
