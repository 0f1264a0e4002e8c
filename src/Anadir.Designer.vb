<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Anadir
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LabelCategoria = New System.Windows.Forms.Label()
        Me.ComboBoxFamilias = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TablaUd = New System.Windows.Forms.DataGridView()
        Me.Familia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ud = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Factor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxNombreUd = New System.Windows.Forms.TextBox()
        Me.LabelNombre = New System.Windows.Forms.Label()
        Me.LabelSimbolo = New System.Windows.Forms.Label()
        Me.Simbolo = New System.Windows.Forms.TextBox()
        Me.LabelEquivaleA = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.TablaUd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelCategoria
        '
        Me.LabelCategoria.AutoSize = True
        Me.LabelCategoria.Location = New System.Drawing.Point(8, 107)
        Me.LabelCategoria.Name = "LabelCategoria"
        Me.LabelCategoria.Size = New System.Drawing.Size(57, 13)
        Me.LabelCategoria.TabIndex = 4
        Me.LabelCategoria.Text = "Categoría:"
        '
        'ComboBoxFamilias
        '
        Me.ComboBoxFamilias.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBoxFamilias.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxFamilias.FormattingEnabled = True
        Me.ComboBoxFamilias.Items.AddRange(New Object() {"  "})
        Me.ComboBoxFamilias.Location = New System.Drawing.Point(71, 104)
        Me.ComboBoxFamilias.Name = "ComboBoxFamilias"
        Me.ComboBoxFamilias.Size = New System.Drawing.Size(151, 21)
        Me.ComboBoxFamilias.Sorted = True
        Me.ComboBoxFamilias.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(517, 136)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 48)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Añadir nueva unidad"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TablaUd
        '
        Me.TablaUd.AllowUserToAddRows = False
        Me.TablaUd.AllowUserToDeleteRows = False
        Me.TablaUd.AllowUserToOrderColumns = True
        Me.TablaUd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.TablaUd.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.TablaUd.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.TablaUd.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.TablaUd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TablaUd.ColumnHeadersVisible = False
        Me.TablaUd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Familia, Me.Column2, Me.Ud, Me.Unit, Me.Factor})
        Me.TablaUd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TablaUd.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.TablaUd.Location = New System.Drawing.Point(243, 37)
        Me.TablaUd.MultiSelect = False
        Me.TablaUd.Name = "TablaUd"
        Me.TablaUd.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.TablaUd.RowHeadersVisible = False
        Me.TablaUd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TablaUd.Size = New System.Drawing.Size(256, 147)
        Me.TablaUd.TabIndex = 4
        '
        'Familia
        '
        Me.Familia.HeaderText = "Famillia"
        Me.Familia.Name = "Familia"
        Me.Familia.Visible = False
        Me.Familia.Width = 5
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 5
        '
        'Ud
        '
        Me.Ud.HeaderText = "Ud"
        Me.Ud.Name = "Ud"
        Me.Ud.Visible = False
        Me.Ud.Width = 5
        '
        'Unit
        '
        Me.Unit.HeaderText = "Unidad"
        Me.Unit.Name = "Unit"
        Me.Unit.Width = 5
        '
        'Factor
        '
        Me.Factor.HeaderText = "Factor"
        Me.Factor.Name = "Factor"
        Me.Factor.Visible = False
        Me.Factor.Width = 5
        '
        'TextBoxNombreUd
        '
        Me.TextBoxNombreUd.Location = New System.Drawing.Point(71, 37)
        Me.TextBoxNombreUd.Name = "TextBoxNombreUd"
        Me.TextBoxNombreUd.Size = New System.Drawing.Size(151, 20)
        Me.TextBoxNombreUd.TabIndex = 0
        '
        'LabelNombre
        '
        Me.LabelNombre.AutoSize = True
        Me.LabelNombre.Location = New System.Drawing.Point(18, 40)
        Me.LabelNombre.Name = "LabelNombre"
        Me.LabelNombre.Size = New System.Drawing.Size(47, 13)
        Me.LabelNombre.TabIndex = 55
        Me.LabelNombre.Text = "Nombre:"
        '
        'LabelSimbolo
        '
        Me.LabelSimbolo.AutoSize = True
        Me.LabelSimbolo.Location = New System.Drawing.Point(18, 73)
        Me.LabelSimbolo.Name = "LabelSimbolo"
        Me.LabelSimbolo.Size = New System.Drawing.Size(47, 13)
        Me.LabelSimbolo.TabIndex = 56
        Me.LabelSimbolo.Text = "Simbolo:"
        '
        'Simbolo
        '
        Me.Simbolo.Location = New System.Drawing.Point(71, 70)
        Me.Simbolo.Name = "Simbolo"
        Me.Simbolo.Size = New System.Drawing.Size(151, 20)
        Me.Simbolo.TabIndex = 1
        '
        'LabelEquivaleA
        '
        Me.LabelEquivaleA.AutoSize = True
        Me.LabelEquivaleA.Location = New System.Drawing.Point(514, 66)
        Me.LabelEquivaleA.Name = "LabelEquivaleA"
        Me.LabelEquivaleA.Size = New System.Drawing.Size(60, 13)
        Me.LabelEquivaleA.TabIndex = 59
        Me.LabelEquivaleA.Text = "Equivale a:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.Location = New System.Drawing.Point(390, 187)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 60
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(580, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "     "
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(517, 82)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(57, 20)
        Me.TextBox1.TabIndex = 3
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipText = "HI Converter"
        Me.NotifyIcon1.Text = "HI Converter"
        Me.NotifyIcon1.Visible = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(240, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "EQUIVALENCIA"
        '
        'Anadir
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 201)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelEquivaleA)
        Me.Controls.Add(Me.Simbolo)
        Me.Controls.Add(Me.LabelSimbolo)
        Me.Controls.Add(Me.LabelNombre)
        Me.Controls.Add(Me.TextBoxNombreUd)
        Me.Controls.Add(Me.TablaUd)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBoxFamilias)
        Me.Controls.Add(Me.LabelCategoria)
        Me.Name = "Anadir"
        Me.Text = "Anadir"
        CType(Me.TablaUd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelCategoria As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFamilias As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TablaUd As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxNombreUd As System.Windows.Forms.TextBox
    Friend WithEvents LabelNombre As System.Windows.Forms.Label
    Friend WithEvents LabelSimbolo As System.Windows.Forms.Label
    Friend WithEvents Simbolo As System.Windows.Forms.TextBox
    Friend WithEvents LabelEquivaleA As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Familia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ud As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Factor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
