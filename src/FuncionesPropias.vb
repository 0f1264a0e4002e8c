' Loads two semicolon-separated, Windows-1252 text files from the application folder into
' module-level arrays: fam.hic holds families and conv.hic holds units. The lookup functions scan
' those arrays from index 1 until the first empty entry, so leeFicheros must run before them. Slot
' 0 is never filled.
Imports System.IO
Module FuncionesPropias
    Public Sub leeFicheros()
        ' ReDim without Preserve clears any earlier data. The bound of 200 gives slots 0 to 200,
        ' and rows are stored from 1, so a file longer than 200 lines overflows the arrays.
        ReDim famIndice(200)
        ReDim famEspanol(200)
        ReDim famIngles(200)
        ReDim famUdReferencia(200)

        ReDim unidadEspanol(200)
        ReDim unidadFactor(200)
        ReDim unidadFamilia(200)
        ReDim unidadIngles(200)
        ReDim unidadSimbolo(200)


        Dim fichero As String, linea As String, numLinea As Integer
        Dim lector As StreamReader

        fichero = Application.StartupPath & "\" & "fam.hic"

        numLinea = 0
        If File.Exists(fichero) Then
            lector = New StreamReader(fichero, System.Text.Encoding.GetEncoding(1252))
            linea = ""
            Try
                While lector.Peek <> -1
                    numLinea = numLinea + 1
                    ' The appended vbNewLine stays at the end of the last field of each row. A
                    ' line with fewer fields than expected throws when the missing index is read.
                    linea = lector.ReadLine & vbNewLine
                    Dim arrLineaSeparada() = Split(linea, ";")
                    famIndice(numLinea) = arrLineaSeparada(0)
                    famIngles(numLinea) = arrLineaSeparada(1)
                    famEspanol(numLinea) = arrLineaSeparada(2)
                End While
            Finally
                lector.Close()
            End Try
        Else
            ' When the file is missing, the arrays stay empty, so later lookups find nothing.
            MsgBox("El fichero no existe")
        End If

        '--

        fichero = Application.StartupPath & "\" & "conv.hic"

        numLinea = 0
        If File.Exists(fichero) Then
            lector = New StreamReader(fichero, System.Text.Encoding.GetEncoding(1252))
            linea = ""
            Try
                While lector.Peek <> -1
                    numLinea = numLinea + 1
                    linea = lector.ReadLine & vbNewLine
                    Dim arrLineaSeparada() = Split(linea, ";")
                    unidadFamilia(numLinea) = arrLineaSeparada(0)
                    unidadSimbolo(numLinea) = arrLineaSeparada(1)
                    unidadIngles(numLinea) = arrLineaSeparada(2)
                    unidadEspanol(numLinea) = arrLineaSeparada(3)
                    ' The factor is kept as text and still carries the trailing newline.
                    unidadFactor(numLinea) = arrLineaSeparada(4)
                End While
            Finally
                lector.Close()
            End Try
        Else
            MsgBox("El fichero no existe")
        End If
    End Sub

    ''' <summary>
    ''' Returns "si" only when some row matches both the symbol and the family index. CInt is
    ''' applied to the stored family text of each row.
    ''' </summary>
    Public Function verificaSiExisteUnidad(simbolo, indicefamiliaaanadir) As String
        Dim i As Integer
        verificaSiExisteUnidad = "no"
        i = 1
        ' Stops at the first empty symbol, or at the array end when the table is full.
        While i <= UBound(unidadSimbolo) AndAlso unidadSimbolo(i) > ""
            If unidadSimbolo(i) = simbolo And indicefamiliaaanadir = CInt(unidadFamilia(i)) Then
                verificaSiExisteUnidad = "si"
            End If
            i = i + 1
        End While

    End Function

    Public Function verificaSiExisteFamilia(nombrefamilia) As Integer
        Dim i As Integer
        i = 1
        verificaSiExisteFamilia = 0
        ' QuitaTildes strips accents, punctuation and the trailing newline, so "Presión" from the
        ' file matches "presion" typed by a user. If several rows match, the last one wins.
        ' Returns 0 when there is no match.
        While famIndice(i) > 0
            If QuitaTildes(LCase(famEspanol(i))) = QuitaTildes(LCase(nombrefamilia)) Or QuitaTildes(LCase(famIngles(i))) = QuitaTildes(LCase(nombrefamilia)) Then
                verificaSiExisteFamilia = CInt(famIndice(i))
            End If
            i = i + 1
        End While
    End Function

    Public Function ultimaFamiliaRegistrada() As Integer
        Dim i As Integer
        i = 1
        ultimaFamiliaRegistrada = 0
        While famIndice(i) > 0
            i = i + 1
        End While
        ' Counts consecutive filled family rows. For example, with rows 1 to 12 loaded, the loop
        ' stops at 13 and the function returns 12. It returns 0 when nothing was loaded.
        ultimaFamiliaRegistrada = i - 1
    End Function

End Module
