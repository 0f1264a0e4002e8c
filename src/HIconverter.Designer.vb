<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HIconverter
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
        Me.LabelCategoria = New System.Windows.Forms.Label
        Me.ComboBoxFamilias = New System.Windows.Forms.ComboBox
        Me.LabelCantidad = New System.Windows.Forms.Label
        Me.TextBoxCantidad = New System.Windows.Forms.TextBox
        Me.LabelDe = New System.Windows.Forms.Label
        Me.ComboBoxDe = New System.Windows.Forms.ComboBox
        Me.LabelA = New System.Windows.Forms.Label
        Me.ComboBoxA = New System.Windows.Forms.ComboBox
        Me.ButtonConvertir = New System.Windows.Forms.Button
        Me.LabelResultado = New System.Windows.Forms.Label
        Me.LabelNuevaCategoria = New System.Windows.Forms.Label
        Me.TextBoxNuevaCategoria = New System.Windows.Forms.TextBox
        Me.ButtonNuevaCategoria = New System.Windows.Forms.Button
        Me.ButtonAnadir = New System.Windows.Forms.Button
        Me.ButtonSobre = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelCategoria
        '
        Me.LabelCategoria.AutoSize = True
        Me.LabelCategoria.Location = New System.Drawing.Point(12, 15)
        Me.LabelCategoria.Name = "LabelCategoria"
        Me.LabelCategoria.Size = New System.Drawing.Size(62, 13)
        Me.LabelCategoria.TabIndex = 0
        Me.LabelCategoria.Text = "Categoría:"
        '
        'ComboBoxFamilias
        '
        Me.ComboBoxFamilias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFamilias.FormattingEnabled = True
        Me.ComboBoxFamilias.Location = New System.Drawing.Point(110, 12)
        Me.ComboBoxFamilias.Name = "ComboBoxFamilias"
        Me.ComboBoxFamilias.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxFamilias.Sorted = True
        Me.ComboBoxFamilias.TabIndex = 1
        '
        'LabelCantidad
        '
        Me.LabelCantidad.AutoSize = True
        Me.LabelCantidad.Location = New System.Drawing.Point(12, 45)
        Me.LabelCantidad.Name = "LabelCantidad"
        Me.LabelCantidad.Size = New System.Drawing.Size(52, 13)
        Me.LabelCantidad.TabIndex = 2
        Me.LabelCantidad.Text = "Cantidad:"
        '
        'TextBoxCantidad
        '
        Me.TextBoxCantidad.Location = New System.Drawing.Point(110, 42)
        Me.TextBoxCantidad.Name = "TextBoxCantidad"
        Me.TextBoxCantidad.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCantidad.TabIndex = 3
        '
        'LabelDe
        '
        Me.LabelDe.AutoSize = True
        Me.LabelDe.Location = New System.Drawing.Point(12, 75)
        Me.LabelDe.Name = "LabelDe"
        Me.LabelDe.Size = New System.Drawing.Size(24, 13)
        Me.LabelDe.TabIndex = 4
        Me.LabelDe.Text = "De:"
        '
        'ComboBoxDe
        '
        Me.ComboBoxDe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDe.FormattingEnabled = True
        Me.ComboBoxDe.Location = New System.Drawing.Point(110, 72)
        Me.ComboBoxDe.Name = "ComboBoxDe"
        Me.ComboBoxDe.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxDe.TabIndex = 5
        '
        'LabelA
        '
        Me.LabelA.AutoSize = True
        Me.LabelA.Location = New System.Drawing.Point(12, 105)
        Me.LabelA.Name = "LabelA"
        Me.LabelA.Size = New System.Drawing.Size(17, 13)
        Me.LabelA.TabIndex = 6
        Me.LabelA.Text = "A:"
        '
        'ComboBoxA
        '
        Me.ComboBoxA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA.FormattingEnabled = True
        Me.ComboBoxA.Location = New System.Drawing.Point(110, 102)
        Me.ComboBoxA.Name = "ComboBoxA"
        Me.ComboBoxA.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxA.TabIndex = 7
        '
        'ButtonConvertir
        '
        Me.ButtonConvertir.Location = New System.Drawing.Point(320, 100)
        Me.ButtonConvertir.Name = "ButtonConvertir"
        Me.ButtonConvertir.Size = New System.Drawing.Size(100, 23)
        Me.ButtonConvertir.TabIndex = 8
        Me.ButtonConvertir.Text = "Convertir"
        Me.ButtonConvertir.UseVisualStyleBackColor = True
        '
        'LabelResultado
        '
        Me.LabelResultado.AutoSize = True
        Me.LabelResultado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResultado.Location = New System.Drawing.Point(110, 135)
        Me.LabelResultado.Name = "LabelResultado"
        Me.LabelResultado.Size = New System.Drawing.Size(0, 13)
        Me.LabelResultado.TabIndex = 9
        '
        'LabelNuevaCategoria
        '
        Me.LabelNuevaCategoria.AutoSize = True
        Me.LabelNuevaCategoria.Location = New System.Drawing.Point(12, 173)
        Me.LabelNuevaCategoria.Name = "LabelNuevaCategoria"
        Me.LabelNuevaCategoria.Size = New System.Drawing.Size(91, 13)
        Me.LabelNuevaCategoria.TabIndex = 10
        Me.LabelNuevaCategoria.Text = "Nueva categoría:"
        '
        'TextBoxNuevaCategoria
        '
        Me.TextBoxNuevaCategoria.Location = New System.Drawing.Point(110, 170)
        Me.TextBoxNuevaCategoria.Name = "TextBoxNuevaCategoria"
        Me.TextBoxNuevaCategoria.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxNuevaCategoria.TabIndex = 11
        '
        'ButtonNuevaCategoria
        '
        Me.ButtonNuevaCategoria.Location = New System.Drawing.Point(320, 168)
        Me.ButtonNuevaCategoria.Name = "ButtonNuevaCategoria"
        Me.ButtonNuevaCategoria.Size = New System.Drawing.Size(100, 23)
        Me.ButtonNuevaCategoria.TabIndex = 12
        Me.ButtonNuevaCategoria.Text = "Añadir categoría"
        Me.ButtonNuevaCategoria.UseVisualStyleBackColor = True
        '
        'ButtonAnadir
        '
        Me.ButtonAnadir.Location = New System.Drawing.Point(110, 210)
        Me.ButtonAnadir.Name = "ButtonAnadir"
        Me.ButtonAnadir.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAnadir.TabIndex = 13
        Me.ButtonAnadir.Text = "Añadir unidad"
        Me.ButtonAnadir.UseVisualStyleBackColor = True
        '
        'ButtonSobre
        '
        Me.ButtonSobre.Location = New System.Drawing.Point(320, 210)
        Me.ButtonSobre.Name = "ButtonSobre"
        Me.ButtonSobre.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSobre.TabIndex = 14
        Me.ButtonSobre.Text = "Acerca de"
        Me.ButtonSobre.UseVisualStyleBackColor = True
        '
        'HIconverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 251)
        Me.Controls.Add(Me.ButtonSobre)
        Me.Controls.Add(Me.ButtonAnadir)
        Me.Controls.Add(Me.ButtonNuevaCategoria)
        Me.Controls.Add(Me.TextBoxNuevaCategoria)
        Me.Controls.Add(Me.LabelNuevaCategoria)
        Me.Controls.Add(Me.LabelResultado)
        Me.Controls.Add(Me.ButtonConvertir)
        Me.Controls.Add(Me.ComboBoxA)
        Me.Controls.Add(Me.LabelA)
        Me.Controls.Add(Me.ComboBoxDe)
        Me.Controls.Add(Me.LabelDe)
        Me.Controls.Add(Me.TextBoxCantidad)
        Me.Controls.Add(Me.LabelCantidad)
        Me.Controls.Add(Me.ComboBoxFamilias)
        Me.Controls.Add(Me.LabelCategoria)
        Me.Name = "HIconverter"
        Me.Text = "HI-Converter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelCategoria As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFamilias As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCantidad As System.Windows.Forms.Label
    Friend WithEvents TextBoxCantidad As System.Windows.Forms.TextBox
    Friend WithEvents LabelDe As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDe As System.Windows.Forms.ComboBox
    Friend WithEvents LabelA As System.Windows.Forms.Label
    Friend WithEvents ComboBoxA As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConvertir As System.Windows.Forms.Button
    Friend WithEvents LabelResultado As System.Windows.Forms.Label
    Friend WithEvents LabelNuevaCategoria As System.Windows.Forms.Label
    Friend WithEvents TextBoxNuevaCategoria As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNuevaCategoria As System.Windows.Forms.Button
    Friend WithEvents ButtonAnadir As System.Windows.Forms.Button
    Friend WithEvents ButtonSobre As System.Windows.Forms.Button
End Class
