''' <summary>
''' The question bank's typed data set: the table romanos, with the columns that Form1 binds.
''' </summary>
Public Class BD_Preguntas_y_respuestas_RomanosDataSet
    Inherits System.Data.DataSet

    Private ReadOnly tableromanos As New System.Data.DataTable("romanos")

    Public Sub New()
        For Each columna As String In New String() {"Pregunta", "Respuesta 1", "Respuesta 2", "Respuesta 3", "Respuesta Correcta", _
                                                    "Respuesta Escogida", "Respuesta Incorrecta 1", "Respuesta Incorrecta 2"}
            tableromanos.Columns.Add(columna)
        Next
        Me.Tables.Add(tableromanos)
    End Sub

    Public ReadOnly Property romanos() As System.Data.DataTable
        Get
            Return tableromanos
        End Get
    End Property
End Class

''' <summary>
''' The second data set holds the same romanos table; Form1 binds only the two incorrect-answer
''' text boxes to it.
''' </summary>
Public Class BD_Preguntas_y_respuestas_RomanosDataSet1
    Inherits BD_Preguntas_y_respuestas_RomanosDataSet
End Class

Namespace BD_Preguntas_y_respuestas_RomanosDataSetTableAdapters

    ''' <summary>
    ''' No database comes with the program: the romanos rows are kept in
    ''' BD_Preguntas_y_respuestas_Romanos.xml beside it, which Fill reads and Update writes back.
    ''' </summary>
    Public Class romanosTableAdapter
        Private Shared ReadOnly archivo As String = _
            System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "BD_Preguntas_y_respuestas_Romanos.xml")

        Public Property ClearBeforeFill As Boolean

        Public Function Fill(ByVal dataTable As System.Data.DataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            dataTable.ReadXml(archivo)
            dataTable.AcceptChanges()
            Return dataTable.Rows.Count
        End Function

        Public Function Update(ByVal dataTable As System.Data.DataTable) As Integer
            Dim cambios As System.Data.DataTable = dataTable.GetChanges()
            If cambios Is Nothing Then
                Return 0
            End If
            dataTable.WriteXml(archivo)
            dataTable.AcceptChanges()
            Return cambios.Rows.Count
        End Function
    End Class

    Public Class TableAdapterManager
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property romanosTableAdapter As romanosTableAdapter
        Public Property UpdateOrder As UpdateOrderOption

        Public Function UpdateAll(ByVal dataSet As BD_Preguntas_y_respuestas_RomanosDataSet) As Integer
            Return Me.romanosTableAdapter.Update(dataSet.romanos)
        End Function
    End Class
End Namespace

Namespace BD_Preguntas_y_respuestas_RomanosDataSet1TableAdapters
    Public Class romanosTableAdapter
        Inherits BD_Preguntas_y_respuestas_RomanosDataSetTableAdapters.romanosTableAdapter
    End Class

    Public Class TableAdapterManager
        Inherits BD_Preguntas_y_respuestas_RomanosDataSetTableAdapters.TableAdapterManager
    End Class
End Namespace
