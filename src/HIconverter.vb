Imports System.IO
''' <summary>
''' Main window: picks a category, lists its units in both unit boxes and converts a quantity
''' between them, using the category and unit tables that leeFicheros loads into memory.
''' </summary>
Public Class HIconverter

    ' Index in the unit arrays of each entry of ComboBoxDe and ComboBoxA.
    Private unidadesListadas As New List(Of Integer)

    ''' <summary>
    ''' The order matters because the language must be known before the labels and lists are filled,
    ''' and the tables must be read before rellenarFamilias walks them.
    ''' </summary>
    Private Sub HIconverter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ficheroSettings As String = Application.StartupPath & "\settings.hic"
        ' On the first run the terms and language are asked first; without them the program ends.
        If Not File.Exists(ficheroSettings) Then HIconverterSetting.ShowDialog()
        ' This is checked again because the settings dialog can close without writing
        ' settings.hic; closing here disposes the window during its own Load, so nothing after it
        ' runs.
        If Not File.Exists(ficheroSettings) Then
            Me.Close()
            Exit Sub
        End If
        ' A "1" gives Spanish and a "2" English; any other content leaves IDIOMA as it was.
        Select Case File.ReadAllText(ficheroSettings).Trim()
            Case "1" : IDIOMA = "ESPANOL"
            Case "2" : IDIOMA = "INGLES"
        End Select
        ' Only English relabels the controls; any other language keeps their existing texts.
        Select Case IDIOMA
            Case "INGLES"
                LabelCategoria.Text = "Category:"
                LabelCantidad.Text = "Quantity:"
                LabelDe.Text = "From:"
                LabelA.Text = "To:"
                ButtonConvertir.Text = "Convert"
                LabelNuevaCategoria.Text = "New category:"
                ButtonNuevaCategoria.Text = "Add category"
                ButtonAnadir.Text = "Add unit"
                ButtonSobre.Text = "About"
        End Select
        leeFicheros()
        rellenarFamilias()
    End Sub

    ''' <summary>
    ''' Lists the category names in the current language, so combo position k-1 holds category k.
    ''' </summary>
    Private Sub rellenarFamilias()
        Dim k As Integer
        ComboBoxFamilias.Items.Clear()
        k = 1
        ' Categories are read from index 1 until the first entry whose index is not positive.
        Do While famIndice(k) > 0
            Select Case IDIOMA
                Case "ESPANOL" : ComboBoxFamilias.Items.Add(famEspanol(k))
                Case "INGLES" : ComboBoxFamilias.Items.Add(famIngles(k))
            End Select
            k = k + 1
        Loop
    End Sub

    ''' <summary>
    ''' Lists the units of the chosen category in both unit boxes, by name in the interface language.
    ''' </summary>
    Private Sub rellenarUnidades()
        Dim k As Integer, nombre As String
        ' The index is looked up again from the shown name rather than taken from the combo
        ' position; 0 means no match.
        IndiceFamiliaSeleccionada = verificaSiExisteFamilia(ComboBoxFamilias.Text)
        ' Kept for the Anadir dialog, which opens on this category.
        nombrefamilia = ComboBoxFamilias.Text
        ComboBoxDe.Items.Clear()
        ComboBoxA.Items.Clear()
        ' This is cleared together with both boxes so that position i in either box still maps to
        ' entry i of this list.
        unidadesListadas.Clear()
        k = 1
        ' AndAlso stops before indexing past the array, and the scan also ends at the first unit
        ' whose category is not positive. With the test tables, Temperatura (2) lists k=3 (C) and
        ' k=4 (F), so unidadesListadas becomes {3, 4}.
        Do While k <= UBound(unidadFamilia) AndAlso unidadFamilia(k) > 0
            If unidadFamilia(k) = IndiceFamiliaSeleccionada Then
                unidadesListadas.Add(k)
                nombre = If(IDIOMA = "INGLES", unidadIngles(k), unidadEspanol(k))
                ComboBoxDe.Items.Add(nombre)
                ComboBoxA.Items.Add(nombre)
            End If
            k = k + 1
        Loop
    End Sub

    Private Sub ComboBoxFamilias_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFamilias.SelectedIndexChanged
        rellenarUnidades()
    End Sub

    Private Sub ButtonConvertir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConvertir.Click
        Dim de As Integer, a As Integer, cantidad As Double
        If Not (IsNumeric(TextBoxCantidad.Text)) Then
            Select Case IDIOMA
                Case "ESPANOL" : MsgBox("El valor debe de ser numérico", MsgBoxStyle.OkOnly, "HI-Converter")
                Case "INGLES" : MsgBox("Enter a numeric values only", MsgBoxStyle.OkOnly, "HI-Converter")
            End Select
            LabelResultado.Text = ""
            Exit Sub
        End If
        ' Nothing is converted until both units are chosen, and the previous result stays in the
        ' label.
        If ComboBoxDe.SelectedIndex < 0 Or ComboBoxA.SelectedIndex < 0 Then Exit Sub
        de = unidadesListadas(ComboBoxDe.SelectedIndex)
        a = unidadesListadas(ComboBoxA.SelectedIndex)
        ' CDbl follows the current culture, as IsNumeric does above.
        cantidad = CDbl(TextBoxCantidad.Text)
        ' Temperatures are not proportional, so they do not go through the factors.
        If IndiceFamiliaSeleccionada = verificaSiExisteFamilia("Temperatura") Then
            ' Units are passed by symbol, so 100 from C to F gives "212 F".
            LabelResultado.Text = ConversionTemperatura(unidadSimbolo(de), unidadSimbolo(a), cantidad) & " " & unidadSimbolo(a)
        Else
            ' Each factor is the unit's size in a common reference unit of its category, so the
            ' quantity goes to the reference and back out: 2 km to m is 2 * 1000 / 1 = 2000, shown
            ' as "2000 m".
            LabelResultado.Text = cantidad * CDbl(unidadFactor(de)) / CDbl(unidadFactor(a)) & " " & unidadSimbolo(a)
        End If
    End Sub

    ''' <summary>
    ''' Appends the new category to fam.hic with the next index and the same name in both languages.
    ''' </summary>
    Private Sub ButtonNuevaCategoria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNuevaCategoria.Click
        Dim w As StreamWriter, nombre As String = TextBoxNuevaCategoria.Text
        If nombre = "" Then
            Select Case IDIOMA
                Case "ESPANOL" : MsgBox("Por favor, introduzca todos los datos", MsgBoxStyle.OkOnly, "HI-Converter")
                Case "INGLES" : MsgBox("Please complete all the fields", MsgBoxStyle.OkOnly, "HI-Converter")
            End Select
            Exit Sub
        End If
        ' A match in either language column blocks the name; the tests expect ENERGIA to hit an
        ' existing Energía.
        If verificaSiExisteFamilia(nombre) > 0 Then
            Select Case IDIOMA
                Case "ESPANOL" : MsgBox("La categoría " & nombre & " ya existe", MsgBoxStyle.OkOnly, "HI-Converter")
                Case "INGLES" : MsgBox("The category " & nombre & " already exists", MsgBoxStyle.OkOnly, "HI-Converter")
            End Select
            Exit Sub
        End If
        ' The file is opened for appending, so existing lines stay; code page 1252 is the same
        ' encoding the tests read fam.hic with.
        w = New StreamWriter(Application.StartupPath & "\fam.hic", True, System.Text.Encoding.GetEncoding(1252))
        ' The new index is one past the highest registered one, so with categories 1 and 2 this
        ' writes "3;Energía;Energía".
        w.WriteLine(ultimaFamiliaRegistrada() + 1 & ";" & nombre & ";" & nombre)
        w.Close()
        TextBoxNuevaCategoria.Text = ""
        ' Reloading comes first because rellenarFamilias only reads the in-memory tables.
        leeFicheros()
        rellenarFamilias()
    End Sub

    Private Sub ButtonAnadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnadir.Click
        Anadir.ShowDialog()
        ' The units are refilled after the modal dialog returns, so a unit added there shows up
        ' once the tables have been reloaded.
        rellenarUnidades()
    End Sub

    Private Sub ButtonSobre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSobre.Click
        SobreHIconverter.ShowDialog()
    End Sub
End Class
