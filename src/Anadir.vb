''' <summary>
''' A form for adding a new unit to an existing category of the converter. Load fills the category
''' combo from the shared family arrays, and choosing a category lists that family's units in the
''' TablaUd grid. Button1 validates the input, derives the new unit's factor from the selected grid
''' row, and appends a semicolon-separated line to conv.hic in the startup folder. The form shares
''' module-level arrays indexed from 1 with the rest of the program, along with the indices
''' IndiceFamiliaSeleccionada and indiceFamiliaAanadir.
''' </summary>
Public Class Anadir

    ''' <summary>
    ''' Matches the combo's selected item against both the English and the Spanish family names and
    ''' keeps the last matching index, then adds one grid row per unit of that family. Cells run
    ''' family, symbol, English name, Spanish name, factor. Button1 calls it to rebuild the grid
    ''' after writing a unit.
    ''' </summary>
    Public Function rellenartablauds()
        Dim nombrefam
        IndiceFamiliaSeleccionada = 0
        TablaUd.Rows.Clear()
        nombrefam = ComboBoxFamilias.SelectedItem
        Dim k As Integer

        k = 1
        ' Family entries are read from index 1 up to the first one whose famIndice is not above
        ' zero, so that entry ends the list. With no match the index stays 0.
        Do While famIndice(k) > 0
            If famIngles(k) = nombrefam Or famEspanol(k) = nombrefam Then IndiceFamiliaSeleccionada = k
            k = k + 1
        Loop
        k = 1
        ' UBound ends the scan when the unit arrays hold no zero terminator, and AndAlso keeps
        ' unidadFamilia(k) from being read past the end. Rows are only read while unidadFamilia(k)
        ' is above zero, so an unmatched index of 0 adds no rows.
        Do While k <= UBound(unidadFamilia) AndAlso unidadFamilia(k) > 0
            If unidadFamilia(k) = IndiceFamiliaSeleccionada Then TablaUd.Rows.Add(unidadFamilia(k), unidadSimbolo(k), unidadIngles(k), unidadEspanol(k), unidadFactor(k))
            k = k + 1
        Loop
    End Function

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


    End Sub

    Private Sub LabelCategoria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCategoria.Click

    End Sub


    Private Sub Anadir_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ComboBoxFamilias.Text = ""
        TextBoxNombreUd.Text = ""
        Simbolo.Text = ""
        TextBox1.Text = ""
    End Sub

    ''' <summary>
    ''' Captions are only rewritten for INGLES, so the designer texts serve as the Spanish ones. The
    ''' combo is filled in the current language, then resets indiceFamiliaAanadir to 0 and sets
    ''' yaexistefamilia to "si".
    ''' </summary>
    Private Sub Anadir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim k As Integer

        Select Case IDIOMA
            Case "INGLES"
                LabelNombre.Text = "New Unit"
                LabelSimbolo.Text = "Symbol"
                LabelCategoria.Text = "Category"
                LabelEquivaleA.Text = "Equivalent to"
                Label1.Text = "EQUIVALENT"
                Button1.Text = "Add new unit"
        End Select
        ComboBoxFamilias.Items.Clear()
        ComboBoxFamilias.Text = ""
        TablaUd.Rows.Clear()
        indiceFamiliaAanadir = 0
        yaexistefamilia = "si"
        k = 1
        Do While famIndice(k) > 0
            Select Case IDIOMA
                Case "ESPANOL"
                    ComboBoxFamilias.Items.Add(famEspanol(k))
                Case "INGLES"
                    ComboBoxFamilias.Items.Add(famIngles(k))
                    ' In English mode the grid hides cell 3, the Spanish name, and shows cell 2,
                    ' the English name, matching the order used in Rows.Add.
                    TablaUd.Columns.Item(3).Visible = False
                    TablaUd.Columns.Item(2).Visible = True
            End Select
            k = k + 1
            ' This runs on every pass, so after the loop the combo shows nombrefamilia as a
            ' preselected category.
            ComboBoxFamilias.Text = nombrefamilia
        Loop
    
    End Sub

    ''' <summary>
    ''' A zero from verificaSiExisteFamilia is treated as an unknown category. Typed text that names
    ''' no category is rejected, cleared and its grid emptied, while empty text is left alone.
    ''' </summary>
    Private Sub ComboBoxFamilias_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxFamilias.LostFocus
        If verificaSiExisteFamilia(ComboBoxFamilias.Text) = 0 And ComboBoxFamilias.Text <> "" Then
            Select Case IDIOMA
                Case "ESPANOL" : MsgBox("La categoría " & ComboBoxFamilias.Text & " no existe. Deberá de introducirla previamente desde la pantalla principal", MsgBoxStyle.OkOnly, "HI-Converter")
                Case "INGLES" : MsgBox("The category " & ComboBoxFamilias.Text & "does not exists. Please enter the category first from the main window", MsgBoxStyle.OkOnly, "HI-Converter")
            End Select
            ComboBoxFamilias.Text = ""
            TablaUd.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same two-language lookup as rellenartablauds but stores the result in
    ''' indiceFamiliaAanadir. It then sets up the equivalence box according to whether the family
    ''' already has units.
    ''' </summary>
    Private Sub ComboBoxFamilias_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFamilias.SelectedIndexChanged
        Dim k As Integer, nombrefam
        indiceFamiliaAanadir = 0
        TablaUd.Rows.Clear()
        nombrefam = ComboBoxFamilias.SelectedItem
        k = 1
        Do While famIndice(k) > 0
            If famIngles(k) = nombrefam Or famEspanol(k) = nombrefam Then indiceFamiliaAanadir = k
            k = k + 1
        Loop
        k = 1
        Do While k <= UBound(unidadFamilia) AndAlso unidadFamilia(k) > 0
            If unidadFamilia(k) = indiceFamiliaAanadir Then TablaUd.Rows.Add(unidadFamilia(k), unidadSimbolo(k), unidadIngles(k), unidadEspanol(k), unidadFactor(k))
            k = k + 1
        Loop
        ' A family with no units yet makes the new unit its reference. The amount is fixed at 1
        ' and the equivalence controls are hidden.
        If TablaUd.Rows.Count = 0 Then
            Label4.Text = Simbolo.Text
            ' The integer 1 becomes the text "1", which passes the IsNumeric check in Button1.
            TextBox1.Text = 1
            TextBox1.ReadOnly = True
            Label4.Visible = False
            LabelEquivaleA.Visible = False
            TextBox1.Visible = False
        Else
            TextBox1.ReadOnly = False
            Label4.Visible = True
            LabelEquivaleA.Visible = True
            TextBox1.Visible = True
        End If

        ' Also comparing with a single space keeps a lone blank from enabling the amount box.
        If ComboBoxFamilias.Text <> "" And ComboBoxFamilias.Text <> " " Then
            TextBox1.Enabled = True
        Else
            TextBox1.Enabled = False
        End If
    End Sub
 
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim w As System.IO.StreamWriter, fic As String, vacio As String, vacio2 As String, x As Integer, FactoraEscribir As Double
        Dim nombreunidad As String, nombreunidadINGLES As String
        If Not (IsNumeric(TextBox1.Text)) Then
            Select Case IDIOMA
                Case "ESPANOL" : MsgBox("El valor debe de ser numérico", MsgBoxStyle.OkOnly, "HI-Converter")
                Case "INGLES" : MsgBox("Enter a numeric values only", MsgBoxStyle.OkOnly, "HI-Converter")
            End Select
            Exit Sub
        End If
        x = verificaSiExisteFamilia(ComboBoxFamilias.Text)
        fic = (Application.StartupPath & "\conv.hic")
        ' The Boolean result is stored in a String as "True" or "False", which is why it is
        ' compared with "True" below. When the family has units, all four fields are required.
        ' When it has none, the hidden amount box is not.
        vacio = (ComboBoxFamilias.Text = "" Or Simbolo.Text = "" Or TextBoxNombreUd.Text = "" Or TextBox1.Text = "") And TablaUd.Rows.Count > 0
        vacio2 = (ComboBoxFamilias.Text = "" Or Simbolo.Text = "" Or TextBoxNombreUd.Text = "") And TablaUd.Rows.Count = 0
        ' A symbol already registered in family x is not written again.
        If verificaSiExisteUnidad(Simbolo.Text, x) = "no" Then
            If vacio = "True" Or vacio2 = "True" Then
                Select Case IDIOMA
                    Case "ESPANOL" : MsgBox("Por favor, introduzca todos los datos", MsgBoxStyle.OkOnly, "HI-Converter")
                    Case "INGLES" : MsgBox("Please complete all the fields", MsgBoxStyle.OkOnly, "HI-Converter")
                End Select
                Exit Sub
            End If
            nombreunidad = ""
            nombreunidadINGLES = ""
            nombreunidad = TextBoxNombreUd.Text
            nombreunidadINGLES = TextBoxNombreUd.Text

            If TablaUd.Rows.Count > 0 Then
                ' The factor is the selected reference unit's factor times the entered amount. For
                ' example, a row with factor 1000 and an amount of 2.5 gives 2500. x is then taken
                ' from cell 0 of that row, the family index.
                FactoraEscribir = CDbl(TablaUd.Rows(TablaUd.CurrentRow.Index).Cells(4).Value) * CDbl(TextBox1.Text)
                x = TablaUd.Rows(TablaUd.CurrentRow.Index).Cells(0).Value
            Else
                ' The first unit of a family is written with factor 1, so later units are
                ' expressed relative to it.
                If TablaUd.Rows.Count = 0 Then FactoraEscribir = 1
            End If
            ' The file is opened for appending with code page 1252, so existing lines are kept.
            ' Each line holds family;symbol;name;name;factor, and the same text fills both name
            ' fields.
            w = New System.IO.StreamWriter(fic, True, System.Text.Encoding.GetEncoding(1252))
            ' Concatenating the Double formats it with the current culture.
            w.WriteLine(x & ";" & Simbolo.Text & ";" & nombreunidadINGLES & ";" & nombreunidad & ";" & (FactoraEscribir))
            w.Close()

            Select Case IDIOMA
                Case "ESPANOL" : MsgBox("Nueva unidad añadida.", MsgBoxStyle.OkOnly, "HI-Calculator")
                Case "INGLES" : MsgBox("New unit added.", MsgBoxStyle.OkOnly, "HI-Calculator")
            End Select
            TextBoxNombreUd.Text = ""
            Simbolo.Text = ""
            TextBox1.Text = ""
            ' rellenartablauds runs after leeFicheros, so the grid is rebuilt from the arrays as
            ' they stand after that call.
            leeFicheros()
            rellenartablauds()
        Else

            Select Case IDIOMA
                Case "ESPANOL" : MsgBox("Ya existe una unidad registrada con esa abreviatura para esta categoría. No se registrará otra vez", MsgBoxStyle.OkOnly, "HI-Calculator")
                Case "INGLES" : MsgBox("A unit with the same symbol for the same category already exists. It will not be added again", MsgBoxStyle.OkOnly, "HI-Calculator")
            End Select
        End If
        ' Repeats the equivalence setup for the new row count. Once the first unit of a family is
        ' added the grid has a row, so the amount box shows again.
        If TablaUd.Rows.Count = 0 Then
            Label4.Text = Simbolo.Text
            TextBox1.Text = 1
            TextBox1.ReadOnly = True
            Label4.Visible = False
            LabelEquivaleA.Visible = False
            TextBox1.Visible = False
        Else
            TextBox1.ReadOnly = False
            Label4.Visible = True
            LabelEquivaleA.Visible = True
            TextBox1.Visible = True
        End If

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub TablaUd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TablaUd.CellContentClick

    End Sub

    Private Sub TablaUd_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TablaUd.SelectionChanged

        ' Shows the symbol of the selected reference unit beside the equivalence box. While the
        ' rows are being cleared there is no current row.
        If TablaUd.CurrentRow IsNot Nothing Then Label4.Text = TablaUd.Rows(TablaUd.CurrentRow.Index).Cells(1).Value

    End Sub


    Private Sub TextBoxNombreUd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNombreUd.TextChanged


    End Sub

    Private Sub Simbolo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Simbolo.KeyPress
        If Text > "" Then ComboBoxFamilias.Enabled = True Else ComboBoxFamilias.Enabled = False : Stop

    End Sub

    Private Sub Simbolo_MarginChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Simbolo.MarginChanged
        If Text <= "" Then ComboBoxFamilias.Enabled = False
    End Sub

    Private Sub Simbolo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Simbolo.TextChanged

    End Sub

    Public Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

   

    ''' <summary>
    ''' A typed period becomes a comma, so the decimal separator always arrives as a comma. Only
    ''' digits, comma, minus, e/E for exponent forms such as 1,5E-3, and Backspace get through; any
    ''' other key is swallowed by setting Handled.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        If e.KeyChar = "." Then e.KeyChar = ","
        If e.KeyChar <> ControlChars.Back Then
            If Char.IsNumber(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = "-" Or e.KeyChar = "e" Or e.KeyChar = "E" Then
            Else
                e.Handled = True
            End If
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Anadir_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus


    End Sub
End Class
