''' <summary>
''' Holds program-wide state that forms read and write directly, such as the language in IDIOMA.
''' Each VB array bound counts inclusively: (200) gives 201 slots, 0 to 200, and (1500) gives 1501.
''' </summary>
Module Module1
    ''' <summary>
    ''' The settings form sets this to "ESPANOL" or "INGLES".
    ''' </summary>
    Public IDIOMA As String
    Public famIndice(200) As Object
    Public famIngles(200) As Object
    Public famEspanol(200) As Object
    Public famUdReferencia(200) As Object
    Public unidadFamilia(1500) As Object
    Public unidadSimbolo(1500) As Object
    Public unidadIngles(1500) As Object
    Public unidadEspanol(1500) As Object
    Public unidadFactor(1500) As Object
    Public IndiceFamiliaSeleccionada As Integer = 0
    Public indiceFamiliaAanadir As Integer = 0
    Public yaexistefamilia As String = "no"
    Public nombrefamilia As String
    Public CERRAR As String = "NO"

End Module
