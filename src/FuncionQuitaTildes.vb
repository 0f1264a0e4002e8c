Imports System.Text
Imports System.Text.RegularExpressions


Module FuncionQuitaTildes
    '
    ' Retorna el mismo texto eliminando cualquier tilde de sus caracteres.
    '
    ' @param  original  Texto original.  Puede ser una cadena vacía, en
    '         cuyo caso se devolverá el original.
    ' @return Cadena sin tildes
    '
    Public Function QuitaTildes(original As String) As String

        ' FormD splits a letter such as "é" into "e" plus a combining mark, which the pattern
        ' strips with punctuation and non-ASCII letters.
        Dim descompuesto = original.Normalize(NormalizationForm.FormD)
        Dim expresionRegular As Regex = New Regex("[^a-zA-Z0-9/ ]")


        Return expresionRegular.Replace(descompuesto, "")
    End Function
End Module
