''' <summary>
''' Converts a temperature between the unit codes C, F, K, Re and Ra in two steps: the input value
''' is first turned into Celsius, and that Celsius value is then turned into the requested unit.
''' Adding a unit needs one case in each step.
''' </summary>
Module Conversion_Temperatura
    Public Function ConversionTemperatura(unidadInicial As String, unidadFinal As String, cantidad As Double) As Double
        ' This starts at 0, so an unrecognised unidadInicial is treated as 0 °C.
        Dim cantidadtemp As Double
        '*****CONVERSION DE LA CANTIDAD TEMPORAL A GRADOS CELSIUS
        Select Case unidadInicial
            Case "C"
                cantidadtemp = cantidad
            Case "F"
                ' Example: 212 F gives (212 - 32) * 5 / 9 = 100 °C.
                cantidadtemp = (cantidad - 32) * 5 / 9
            Case "K"
                cantidadtemp = cantidad - 273.15
            Case "Re"
                cantidadtemp = (5 * cantidad) / 4
            Case "Ra"
                ' Rankine is first shifted by 459.67 to Fahrenheit, then converted as in the F
                ' case.
                cantidadtemp = (cantidad - 459.67 - 32) * 5 / 9
        End Select


        '*******************************
        '*****CONVERSION DE GRADOS CELSIUS AL ESTANDAR PARA DARLO COMO RESULTADO
        Select Case unidadFinal
            ' If unidadFinal matches no case, the function returns the Double default of 0.
            Case "C"
                ConversionTemperatura = cantidadtemp
            Case "F"
                ConversionTemperatura = (cantidadtemp * 9 / 5) + 32
            Case "K"
                ' Example: 100 °C gives 373.15 K.
                ConversionTemperatura = cantidadtemp + 273.15
            Case "Re"
                ConversionTemperatura = (4 * cantidadtemp) / 5
            Case "Ra"
                ConversionTemperatura = ((cantidadtemp * 9 / 5) + 32) + 459.67
        End Select
        '*****************************
    End Function
End Module
