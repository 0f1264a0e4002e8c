Imports System.Reflection
Imports System.Text

''' <summary>
''' What the program's start would set up: the .hic files beside the executable.
''' </summary>
Module Ayuda
    Public Const FAMILIAS As String = "1;Length;Longitud" & vbCrLf & "2;Temperature;Temperatura" & vbCrLf
    Public Const UNIDADES As String = "1;m;Metre;Metro;1" & vbCrLf & "1;km;Kilometre;Kilómetro;1000" & vbCrLf &
        "2;C;Celsius;Celsius;1" & vbCrLf & "2;F;Fahrenheit;Fahrenheit;1" & vbCrLf

    Sub Escribe(nombre As String, texto As String)
        File.WriteAllText(Application.StartupPath & "/" & nombre, texto, Encoding.GetEncoding(1252))
    End Sub

    Function Lee(nombre As String) As String
        Return File.ReadAllText(Application.StartupPath & "/" & nombre, Encoding.GetEncoding(1252))
    End Function

    ''' <summary>
    ''' Writes both unit tables and reads them as the program does.
    ''' </summary>
    Sub Prepara()
        IDIOMA = "ESPANOL"
        Escribe("fam.hic", FAMILIAS)
        Escribe("conv.hic", UNIDADES)
        leeFicheros()
    End Sub

    ''' <summary>
    ''' Runs accion and closes every modal window that it opens, after handing it to enVentana.
    ''' Returns the text of each message box and the class name of each other window.
    ''' </summary>
    Function Cerrando(accion As Action, Optional enVentana As Action(Of Form) = Nothing) As List(Of String)
        Dim vistas As New List(Of String)
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If Not f.Modal Then Continue For
                    Dim texto = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If texto Is Nothing Then
                        vistas.Add(f.GetType().Name)
                        If enVentana IsNot Nothing Then enVentana(f)
                    Else
                        vistas.Add(texto.GetValue(f))
                    End If
                    f.Close()
                Next
            End Sub
        reloj.Start()
        accion()
        reloj.Stop()
        reloj.Dispose()
        Return vistas
    End Function
End Module
