<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Respuesta_CorrectaLabel As System.Windows.Forms.Label
        Dim Respuesta_EscogidaLabel As System.Windows.Forms.Label
        Dim Respuesta_Incorrecta_1Label As System.Windows.Forms.Label
        Dim Respuesta_Incorrecta_2Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.BD_Preguntas_y_respuestas_RomanosDataSet = New Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSet
        Me.RomanosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RomanosTableAdapter = New Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSetTableAdapters.romanosTableAdapter
        Me.TableAdapterManager = New Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSetTableAdapters.TableAdapterManager
        Me.Respuesta_CorrectaTextBox = New System.Windows.Forms.TextBox
        Me.Respuesta_EscogidaTextBox = New System.Windows.Forms.TextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.BD_Preguntas_y_respuestas_RomanosDataSet1 = New Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSet1
        Me.RomanosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RomanosTableAdapter1 = New Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSet1TableAdapters.romanosTableAdapter
        Me.TableAdapterManager1 = New Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSet1TableAdapters.TableAdapterManager
        Me.Respuesta_Incorrecta_1TextBox = New System.Windows.Forms.TextBox
        Me.Respuesta_Incorrecta_2TextBox = New System.Windows.Forms.TextBox
        Me.Respuesta_1Label2 = New System.Windows.Forms.Label
        Me.Respuesta_2Label1 = New System.Windows.Forms.Label
        Me.Respuesta_3Label1 = New System.Windows.Forms.Label
        Me.PreguntaLabel1 = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Respuesta_CorrectaLabel = New System.Windows.Forms.Label
        Respuesta_EscogidaLabel = New System.Windows.Forms.Label
        Respuesta_Incorrecta_1Label = New System.Windows.Forms.Label
        Respuesta_Incorrecta_2Label = New System.Windows.Forms.Label
        CType(Me.BD_Preguntas_y_respuestas_RomanosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RomanosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_Preguntas_y_respuestas_RomanosDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RomanosBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Respuesta_CorrectaLabel
        '
        Respuesta_CorrectaLabel.AutoSize = True
        Respuesta_CorrectaLabel.Location = New System.Drawing.Point(14, 634)
        Respuesta_CorrectaLabel.Name = "Respuesta_CorrectaLabel"
        Respuesta_CorrectaLabel.Size = New System.Drawing.Size(104, 13)
        Respuesta_CorrectaLabel.TabIndex = 11
        Respuesta_CorrectaLabel.Text = "Respuesta Correcta:"
        '
        'Respuesta_EscogidaLabel
        '
        Respuesta_EscogidaLabel.AutoSize = True
        Respuesta_EscogidaLabel.Location = New System.Drawing.Point(24, 663)
        Respuesta_EscogidaLabel.Name = "Respuesta_EscogidaLabel"
        Respuesta_EscogidaLabel.Size = New System.Drawing.Size(108, 13)
        Respuesta_EscogidaLabel.TabIndex = 13
        Respuesta_EscogidaLabel.Text = "Respuesta Escogida:"
        '
        'Respuesta_Incorrecta_1Label
        '
        Respuesta_Incorrecta_1Label.AutoSize = True
        Respuesta_Incorrecta_1Label.Location = New System.Drawing.Point(57, 710)
        Respuesta_Incorrecta_1Label.Name = "Respuesta_Incorrecta_1Label"
        Respuesta_Incorrecta_1Label.Size = New System.Drawing.Size(121, 13)
        Respuesta_Incorrecta_1Label.TabIndex = 41
        Respuesta_Incorrecta_1Label.Text = "Respuesta Incorrecta 1:"
        '
        'Respuesta_Incorrecta_2Label
        '
        Respuesta_Incorrecta_2Label.AutoSize = True
        Respuesta_Incorrecta_2Label.Location = New System.Drawing.Point(109, 754)
        Respuesta_Incorrecta_2Label.Name = "Respuesta_Incorrecta_2Label"
        Respuesta_Incorrecta_2Label.Size = New System.Drawing.Size(121, 13)
        Respuesta_Incorrecta_2Label.TabIndex = 42
        Respuesta_Incorrecta_2Label.Text = "Respuesta Incorrecta 2:"
        '
        'BD_Preguntas_y_respuestas_RomanosDataSet
        '
        Me.BD_Preguntas_y_respuestas_RomanosDataSet.DataSetName = "BD_Preguntas_y_respuestas_RomanosDataSet"
        Me.BD_Preguntas_y_respuestas_RomanosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RomanosBindingSource
        '
        Me.RomanosBindingSource.DataMember = "romanos"
        Me.RomanosBindingSource.DataSource = Me.BD_Preguntas_y_respuestas_RomanosDataSet
        '
        'RomanosTableAdapter
        '
        Me.RomanosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.romanosTableAdapter = Me.RomanosTableAdapter
        Me.TableAdapterManager.UpdateOrder = Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Respuesta_CorrectaTextBox
        '
        Me.Respuesta_CorrectaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RomanosBindingSource, "Respuesta Correcta", True))
        Me.Respuesta_CorrectaTextBox.Location = New System.Drawing.Point(124, 631)
        Me.Respuesta_CorrectaTextBox.Name = "Respuesta_CorrectaTextBox"
        Me.Respuesta_CorrectaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Respuesta_CorrectaTextBox.TabIndex = 12
        '
        'Respuesta_EscogidaTextBox
        '
        Me.Respuesta_EscogidaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RomanosBindingSource, "Respuesta Escogida", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Respuesta_EscogidaTextBox.Location = New System.Drawing.Point(138, 660)
        Me.Respuesta_EscogidaTextBox.Name = "Respuesta_EscogidaTextBox"
        Me.Respuesta_EscogidaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Respuesta_EscogidaTextBox.TabIndex = 14
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(21, 151)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(44, 28)
        Me.RadioButton1.TabIndex = 15
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1-"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(21, 213)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(44, 28)
        Me.RadioButton2.TabIndex = 16
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "2-"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(21, 277)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(44, 28)
        Me.RadioButton3.TabIndex = 17
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "3-"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(29, 378)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 31)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Siguiente Pregunta"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 20)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Contestaciones Correctas"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(211, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 25)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(278, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 20)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(314, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 20)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "DE"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(352, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 20)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Label5"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(260, 347)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 34)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "Terminar"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Modern No. 20", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(89, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(414, 76)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Total de Preguntas " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Correctamente Contestadas"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Elephant", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(284, 153)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 62)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "0"
        Me.Label7.Visible = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(263, 385)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(96, 50)
        Me.Button3.TabIndex = 27
        Me.Button3.Text = "Mostrar Resultados"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(43, 350)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "<"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(154, 354)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 29
        Me.Button5.Text = ">"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(17, 380)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(195, 24)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Contestación Correcta"
        Me.Label8.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(74, 407)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(137, 24)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Usted Contesto"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(228, 380)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 29)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "0"
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(228, 407)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 29)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "0"
        Me.Label11.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkVisited = True
        Me.LinkLabel1.Location = New System.Drawing.Point(483, 431)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(120, 13)
        Me.LinkLabel1.TabIndex = 34
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.TelsaRa.example"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(496, 418)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Ediciones Ejemplo 2011"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(465, 444)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(162, 13)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Copyright © All Rights Reserved "
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(486, 307)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(115, 108)
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(125, 219)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(343, 60)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "¿Estas Conforme? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Leer una y otra vez Romanos no se" & _
            "ra en vano" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vamos, leelo nuevamente e intentalo de nuevo."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label14.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Red
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(539, 5)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 40
        Me.Button7.Text = "Salir"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(528, 164)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(86, 127)
        Me.PictureBox2.TabIndex = 41
        Me.PictureBox2.TabStop = False
        '
        'BD_Preguntas_y_respuestas_RomanosDataSet1
        '
        Me.BD_Preguntas_y_respuestas_RomanosDataSet1.DataSetName = "BD_Preguntas_y_respuestas_RomanosDataSet1"
        Me.BD_Preguntas_y_respuestas_RomanosDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RomanosBindingSource1
        '
        Me.RomanosBindingSource1.DataMember = "romanos"
        Me.RomanosBindingSource1.DataSource = Me.BD_Preguntas_y_respuestas_RomanosDataSet1
        '
        'RomanosTableAdapter1
        '
        Me.RomanosTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.romanosTableAdapter = Me.RomanosTableAdapter1
        Me.TableAdapterManager1.UpdateOrder = Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Respuesta_Incorrecta_1TextBox
        '
        Me.Respuesta_Incorrecta_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RomanosBindingSource1, "Respuesta Incorrecta 1", True))
        Me.Respuesta_Incorrecta_1TextBox.Location = New System.Drawing.Point(184, 707)
        Me.Respuesta_Incorrecta_1TextBox.Name = "Respuesta_Incorrecta_1TextBox"
        Me.Respuesta_Incorrecta_1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Respuesta_Incorrecta_1TextBox.TabIndex = 42
        '
        'Respuesta_Incorrecta_2TextBox
        '
        Me.Respuesta_Incorrecta_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RomanosBindingSource1, "Respuesta Incorrecta 2", True))
        Me.Respuesta_Incorrecta_2TextBox.Location = New System.Drawing.Point(236, 751)
        Me.Respuesta_Incorrecta_2TextBox.Name = "Respuesta_Incorrecta_2TextBox"
        Me.Respuesta_Incorrecta_2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Respuesta_Incorrecta_2TextBox.TabIndex = 43
        '
        'Respuesta_1Label2
        '
        Me.Respuesta_1Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RomanosBindingSource, "Respuesta 1", True))
        Me.Respuesta_1Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Respuesta_1Label2.ForeColor = System.Drawing.Color.Blue
        Me.Respuesta_1Label2.Location = New System.Drawing.Point(59, 151)
        Me.Respuesta_1Label2.Name = "Respuesta_1Label2"
        Me.Respuesta_1Label2.Size = New System.Drawing.Size(329, 55)
        Me.Respuesta_1Label2.TabIndex = 45
        Me.Respuesta_1Label2.Text = "Label15"
        '
        'Respuesta_2Label1
        '
        Me.Respuesta_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RomanosBindingSource, "Respuesta 2", True))
        Me.Respuesta_2Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Respuesta_2Label1.ForeColor = System.Drawing.Color.Blue
        Me.Respuesta_2Label1.Location = New System.Drawing.Point(59, 215)
        Me.Respuesta_2Label1.Name = "Respuesta_2Label1"
        Me.Respuesta_2Label1.Size = New System.Drawing.Size(329, 52)
        Me.Respuesta_2Label1.TabIndex = 46
        Me.Respuesta_2Label1.Text = "Label15"
        '
        'Respuesta_3Label1
        '
        Me.Respuesta_3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RomanosBindingSource, "Respuesta 3", True))
        Me.Respuesta_3Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Respuesta_3Label1.ForeColor = System.Drawing.Color.Blue
        Me.Respuesta_3Label1.Location = New System.Drawing.Point(59, 279)
        Me.Respuesta_3Label1.Name = "Respuesta_3Label1"
        Me.Respuesta_3Label1.Size = New System.Drawing.Size(329, 52)
        Me.Respuesta_3Label1.TabIndex = 47
        Me.Respuesta_3Label1.Text = "Label15"
        '
        'PreguntaLabel1
        '
        Me.PreguntaLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RomanosBindingSource, "Pregunta", True))
        Me.PreguntaLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreguntaLabel1.ForeColor = System.Drawing.Color.Red
        Me.PreguntaLabel1.Location = New System.Drawing.Point(24, 55)
        Me.PreguntaLabel1.Name = "PreguntaLabel1"
        Me.PreguntaLabel1.Size = New System.Drawing.Size(526, 76)
        Me.PreguntaLabel1.TabIndex = 48
        Me.PreguntaLabel1.Text = "Label15"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Monotype Corsiva", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Red
        Me.RichTextBox1.Location = New System.Drawing.Point(-3, 31)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(624, 431)
        Me.RichTextBox1.TabIndex = 49
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        Me.RichTextBox1.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(244, 425)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(144, 25)
        Me.Button6.TabIndex = 50
        Me.Button6.Text = "Continuar con el examen"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Blue
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(458, 5)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 51
        Me.Button8.Text = "Leeme"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(621, 462)
        Me.ShapeContainer1.TabIndex = 52
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -3
        Me.LineShape1.X2 = 628
        Me.LineShape1.Y1 = 32
        Me.LineShape1.Y2 = 32
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(621, 462)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.PreguntaLabel1)
        Me.Controls.Add(Me.Respuesta_3Label1)
        Me.Controls.Add(Me.Respuesta_2Label1)
        Me.Controls.Add(Me.Respuesta_1Label2)
        Me.Controls.Add(Respuesta_Incorrecta_2Label)
        Me.Controls.Add(Me.Respuesta_Incorrecta_2TextBox)
        Me.Controls.Add(Respuesta_Incorrecta_1Label)
        Me.Controls.Add(Me.Respuesta_Incorrecta_1TextBox)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Respuesta_EscogidaLabel)
        Me.Controls.Add(Me.Respuesta_EscogidaTextBox)
        Me.Controls.Add(Respuesta_CorrectaLabel)
        Me.Controls.Add(Me.Respuesta_CorrectaTextBox)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preguntas para el estudio del libro de Romanos"
        CType(Me.BD_Preguntas_y_respuestas_RomanosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RomanosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_Preguntas_y_respuestas_RomanosDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RomanosBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BD_Preguntas_y_respuestas_RomanosDataSet As Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSet
    Friend WithEvents RomanosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RomanosTableAdapter As Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSetTableAdapters.romanosTableAdapter
    Friend WithEvents TableAdapterManager As Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Respuesta_CorrectaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Respuesta_EscogidaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents BD_Preguntas_y_respuestas_RomanosDataSet1 As Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSet1
    Friend WithEvents RomanosBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents RomanosTableAdapter1 As Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSet1TableAdapters.romanosTableAdapter
    Friend WithEvents TableAdapterManager1 As Preguntas_y_Respuestas_Libro_de_Romas.BD_Preguntas_y_respuestas_RomanosDataSet1TableAdapters.TableAdapterManager
    Friend WithEvents Respuesta_Incorrecta_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Respuesta_Incorrecta_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Respuesta_1Label2 As System.Windows.Forms.Label
    Friend WithEvents Respuesta_2Label1 As System.Windows.Forms.Label
    Friend WithEvents Respuesta_3Label1 As System.Windows.Forms.Label
    Friend WithEvents PreguntaLabel1 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape

End Class
