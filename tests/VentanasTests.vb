''' <summary>
''' Tests the unit dialog and the first-run settings dialog. AbreAnadir prepares the tables, sets
''' nombrefamilia to Longitud and fills in a valid unit, so each test only changes what it checks
''' before pressing Button1; conv.hic and the dialog's grid are checked afterwards. The settings
''' test runs once per language and checks both the saved code and IDIOMA.
''' </summary>
Public Class VentanasTests

    ''' <summary>
    ''' Anadir as the main window opens it on Longitud, with Milla typed in, 1,609 km.
    ''' </summary>
    Private Function AbreAnadir() As Anadir
        Prepara()
        nombrefamilia = famEspanol(1)
        Dim ventana As New Anadir
        ventana.Show()
        ventana.TextBoxNombreUd.Text = "Milla"
        ventana.Simbolo.Text = "mi"
        ' Row 1 of the grid is km, chosen as the unit the value is given in.
        ventana.TablaUd.CurrentCell = ventana.TablaUd.Rows(1).Cells(1)
        ' With a comma as the decimal separator this is 1.609 km, so the stored factor is 1.609 ×
        ' 1000 = 1609.
        ventana.TextBox1.Text = "1,609"
        Return ventana
    End Function

    <Fact>
    Sub AnadeUnaUnidadConElFactorDeLaReferencia()
        Dim ventana = AbreAnadir()
        Assert.Equal({"Nueva unidad añadida."}, Cerrando(AddressOf ventana.Button1.PerformClick))
        Assert.Equal(UNIDADES & "1;mi;Milla;Milla;1609" & Environment.NewLine, Lee("conv.hic"))
        Assert.Contains(ventana.TablaUd.Rows.Cast(Of DataGridViewRow), Function(fila) fila.Cells(1).Value = "mi")
        ventana.Close()
    End Sub

    <Fact>
    Sub NoAnadeUnidadRepetidaNoNumericaNiSinNombre()
        Dim casos As New Dictionary(Of String, Action(Of Anadir)) From {
            {"Ya existe una unidad registrada con esa abreviatura para esta categoría. No se registrará otra vez", Sub(v) v.Simbolo.Text = "km"},
            {"El valor debe de ser numérico", Sub(v) v.TextBox1.Text = "uno"},
            {"Por favor, introduzca todos los datos", Sub(v) v.TextBoxNombreUd.Text = ""}}
        For Each caso In casos
            Dim ventana = AbreAnadir()
            caso.Value.Invoke(ventana)
            Assert.Equal({caso.Key}, Cerrando(AddressOf ventana.Button1.PerformClick))
            ' Every rejection leaves conv.hic exactly as Prepara wrote it.
            Assert.Equal(UNIDADES, Lee("conv.hic"))
            ventana.Close()
        Next
    End Sub

    <Fact>
    Sub SiguienteTrasAceptarGuardaElIdioma()
        For Each ingles In {False, True}
            Dim ventana As New HIconverterSetting
            ventana.Show()
            ' The Next button stays hidden until the terms box is ticked.
            Assert.False(ventana.Button1.Visible)
            ventana.CheckBox1.Checked = True
            Assert.True(ventana.Button1.Visible)
            If ingles Then ventana.RadioButton2.Checked = True Else ventana.RadioButton1.Checked = True
            ventana.Button1.PerformClick()
            ' "1" is saved for Spanish and "2" for English, the same codes the main window's Load
            ' reads.
            Assert.Equal(If(ingles, "2", "1"), Lee("settings.hic").Trim())
            Assert.Equal(If(ingles, "INGLES", "ESPANOL"), IDIOMA)
        Next
    End Sub
End Class
