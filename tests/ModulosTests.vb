''' <summary>
''' Checks the shared conversion and table-lookup routines directly, without any window. The
''' temperature cases convert each way between Celsius and another scale, with a tolerance of 9
''' decimal places. The lookup test writes a third category and unit to the tables and reads them
''' back.
''' </summary>
Public Class ModulosTests

    <Fact>
    Sub ConvierteTemperaturasPorCelsius()
        Assert.Equal(212, ConversionTemperatura("C", "F", 100), 9)
        Assert.Equal(100, ConversionTemperatura("F", "C", 212), 9)
        Assert.Equal(373.15, ConversionTemperatura("C", "K", 100), 9)
        Assert.Equal(0, ConversionTemperatura("K", "C", 273.15), 9)
        Assert.Equal(80, ConversionTemperatura("C", "Re", 100), 9)
        Assert.Equal(100, ConversionTemperatura("Re", "C", 80), 9)
        Assert.Equal(491.67, ConversionTemperatura("C", "Ra", 0), 9)
        Assert.Equal(0, ConversionTemperatura("Ra", "C", 491.67), 9)
        ' An unknown symbol gives 0 rather than an error.
        Assert.Equal(0, ConversionTemperatura("C", "X", 100))
    End Sub

    <Fact>
    Sub LeeLasTablasYBuscaEnEllas()
        Escribe("fam.hic", FAMILIAS & "3;Energy;Energía" & vbCrLf)
        Escribe("conv.hic", UNIDADES & "3;J;Joule;Julio;1" & vbCrLf)
        leeFicheros()
        ' Case and accents are expected to be ignored, and both language columns are searched; 0
        ' means not found.
        Assert.Equal(3, verificaSiExisteFamilia("ENERGIA"))
        Assert.Equal(3, verificaSiExisteFamilia("energy"))
        Assert.Equal(1, verificaSiExisteFamilia("Longitud"))
        Assert.Equal(0, verificaSiExisteFamilia("Masa"))
        Assert.Equal("si", verificaSiExisteUnidad("J", 3))
        Assert.Equal("no", verificaSiExisteUnidad("J", 1))
        Assert.Equal(3, ultimaFamiliaRegistrada())
    End Sub

    <Fact>
    Sub SinTablasLoDice()
        File.Delete(Application.StartupPath & "/fam.hic")
        File.Delete(Application.StartupPath & "/conv.hic")
        Assert.Equal({"El fichero no existe", "El fichero no existe"}, Cerrando(AddressOf leeFicheros))
    End Sub
End Class
