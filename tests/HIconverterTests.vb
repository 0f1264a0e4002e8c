''' <summary>
''' Drives the main window as a user would. Each test writes the tables and settings.hic, then shows
''' the window so that its Load runs, and then sets combo indexes and text and clicks buttons.
''' Results are read back from the result label, the combo items and fam.hic. Message boxes and
''' dialogs are closed by Cerrando, and the list of texts or window class names it returns is what
''' the tests assert. Combo positions follow table order, so category 0 is Longitud, category 1 is
''' Temperatura, and unit 0 is the first unit of the chosen category.
''' </summary>
Public Class HIconverterTests

    ''' <summary>
    ''' The main window as the program starts it, with settings.hic holding the given language.
    ''' </summary>
    Private Function Arranca(idioma As String) As HIconverter
        Prepara()
        ' This is written after Prepara and before the window exists, because Load reads it once,
        ' on showing.
        Escribe("settings.hic", idioma & vbCrLf)
        Dim ventana As New HIconverter
        ventana.Show()
        Return ventana
    End Function

    Private Sub Elige(ventana As HIconverter, familia As Integer, cantidad As String, de As Integer, a As Integer)
        ' Setting the category first fires its SelectedIndexChanged, which fills the unit boxes
        ' that the next lines index into.
        ventana.ComboBoxFamilias.SelectedIndex = familia
        ventana.TextBoxCantidad.Text = cantidad
        ventana.ComboBoxDe.SelectedIndex = de
        ventana.ComboBoxA.SelectedIndex = a
    End Sub

    <Fact>
    Sub ConviertePorFactoresYTemperaturas()
        Dim ventana = Arranca("1")
        ' Converts in Longitud from km (1) to m (0): 2 × 1000 / 1.
        Elige(ventana, 0, "2", 1, 0)
        ventana.ButtonConvertir.PerformClick()
        Assert.Equal("2000 m", ventana.LabelResultado.Text)
        Elige(ventana, 1, "100", 0, 1)
        ventana.ButtonConvertir.PerformClick()
        Assert.Equal("212 F", ventana.LabelResultado.Text)
        ventana.Close()
    End Sub

    <Fact>
    Sub NoConvierteUnaCantidadQueNoEsNumero()
        Dim ventana = Arranca("1")
        ' A first valid conversion puts text in the label, so the empty label later proves that
        ' the non-numeric path cleared it.
        Elige(ventana, 0, "2", 1, 0)
        ventana.ButtonConvertir.PerformClick()
        ventana.TextBoxCantidad.Text = "dos"
        Assert.Equal({"El valor debe de ser numérico"}, Cerrando(AddressOf ventana.ButtonConvertir.PerformClick))
        Assert.Equal("", ventana.LabelResultado.Text)
        ventana.Close()
    End Sub

    <Fact>
    Sub AnadeUnaCategoriaNuevaUnaSolaVez()
        Dim ventana = Arranca("1")
        ventana.TextBoxNuevaCategoria.Text = "Energía"
        Assert.Empty(Cerrando(AddressOf ventana.ButtonNuevaCategoria.PerformClick))
        Assert.Equal(FAMILIAS & "3;Energía;Energía" & Environment.NewLine, Lee("fam.hic"))
        ' The item text is expected to keep the line break that ends its line in fam.hic.
        Assert.Contains("Energía" & vbCrLf, ventana.ComboBoxFamilias.Items.Cast(Of String))
        ventana.TextBoxNuevaCategoria.Text = "ENERGIA"
        Assert.Equal({"La categoría ENERGIA ya existe"}, Cerrando(AddressOf ventana.ButtonNuevaCategoria.PerformClick))
        ventana.TextBoxNuevaCategoria.Text = ""
        Assert.Equal({"Por favor, introduzca todos los datos"}, Cerrando(AddressOf ventana.ButtonNuevaCategoria.PerformClick))
        ' Neither rejected attempt wrote to fam.hic.
        Assert.Equal(FAMILIAS & "3;Energía;Energía" & Environment.NewLine, Lee("fam.hic"))
        ventana.Close()
    End Sub

    <Fact>
    Sub ArrancaEnInglesSegunSettings()
        Dim ventana = Arranca("2")
        Assert.Equal("INGLES", IDIOMA)
        Assert.Equal("Convert", ventana.ButtonConvertir.Text)
        Assert.Equal({"Length", "Temperature"}, ventana.ComboBoxFamilias.Items.Cast(Of String).Select(Function(s) s.Trim()))
        ventana.Close()
    End Sub

    <Fact>
    Sub SinAceptarLasCondicionesTermina()
        Prepara()
        ' Without settings.hic, Load opens HIconverterSetting; Cerrando closes it unanswered, so
        ' Load closes the window and no settings file is written.
        File.Delete(Application.StartupPath & "/settings.hic")
        Dim ventana As New HIconverter
        Assert.Equal({"HIconverterSetting"}, Cerrando(AddressOf ventana.Show))
        Assert.True(ventana.IsDisposed)
        Assert.False(File.Exists(Application.StartupPath & "/settings.hic"))
    End Sub

    <Fact>
    Sub AbreAnadirEnLaCategoriaYAcercaDe()
        Dim ventana = Arranca("1")
        ventana.ComboBoxFamilias.SelectedIndex = 1
        Dim categoria As String = Nothing
        Assert.Equal({"Anadir"}, Cerrando(AddressOf ventana.ButtonAnadir.PerformClick,
            Sub(f)
                categoria = CType(f, Anadir).ComboBoxFamilias.Text
                ' What Anadir's button does on adding a unit.
                Escribe("conv.hic", UNIDADES & "2;K;Kelvin;Kelvin;1" & vbCrLf)
                leeFicheros()
            End Sub))
        Assert.Equal("Temperatura" & vbCrLf, categoria)
        Assert.Contains("Kelvin", ventana.ComboBoxDe.Items.Cast(Of String))
        Assert.Equal({"SobreHIconverter"}, Cerrando(AddressOf ventana.ButtonSobre.PerformClick))
        ventana.Close()
    End Sub
End Class
