''' <summary>
''' Writes an amount out in Spanish words, as the invoices show it: the whole part in words and
''' the cents as a fraction, e.g. "1,234.50" gives "mil doscientos treinta y cuatro con 50/100".
''' </summary>
Public Module aletras

    Private ReadOnly Unidades() As String = {"cero", "uno", "dos", "tres", "cuatro", "cinco", "seis", "siete", "ocho", "nueve",
        "diez", "once", "doce", "trece", "catorce", "quince", "dieciséis", "diecisiete", "dieciocho", "diecinueve",
        "veinte", "veintiuno", "veintidós", "veintitrés", "veinticuatro", "veinticinco", "veintiséis", "veintisiete",
        "veintiocho", "veintinueve"}
    Private ReadOnly Decenas() As String = {"", "", "", "treinta", "cuarenta", "cincuenta", "sesenta", "setenta", "ochenta", "noventa"}
    Private ReadOnly Centenas() As String = {"", "ciento", "doscientos", "trescientos", "cuatrocientos", "quinientos",
        "seiscientos", "setecientos", "ochocientos", "novecientos"}

    ''' <summary>
    ''' The amount may carry thousands separators (the grid's summary text); Val reads the rest.
    ''' </summary>
    Public Function Letras(ByVal Cantidad As String) As String
        Dim Valor As Decimal = Math.Round(CDec(Val(Replace(Cantidad & "", ",", ""))), 2)
        Dim Entero As Long = Fix(Math.Abs(Valor))
        Dim Centavos As Integer = (Math.Abs(Valor) - Entero) * 100
        Return If(Valor < 0, "menos ", "") & Numero(Entero) & " con " & Format(Centavos, "00") & "/100"
    End Function

    Private Function Numero(ByVal N As Long) As String
        If N < 30 Then Return Unidades(N)
        If N < 100 Then Return Decenas(N \ 10) & If(N Mod 10 > 0, " y " & Unidades(N Mod 10), "")
        If N = 100 Then Return "cien"
        If N < 1000 Then Return Centenas(N \ 100) & Resto(N Mod 100)
        If N < 2000 Then Return "mil" & Resto(N Mod 1000)
        If N < 1000000 Then Return Apocope(Numero(N \ 1000)) & " mil" & Resto(N Mod 1000)
        If N < 2000000 Then Return "un millón" & Resto(N Mod 1000000)
        Return Apocope(Numero(N \ 1000000)) & " millones" & Resto(N Mod 1000000)
    End Function

    Private Function Resto(ByVal N As Long) As String
        Return If(N > 0, " " & Numero(N), "")
    End Function

    ''' <summary>
    ''' Before "mil" and "millones", "uno" shortens to "un" (veintiún, treinta y un, ciento un).
    ''' </summary>
    Private Function Apocope(ByVal Texto As String) As String
        If Texto.EndsWith("veintiuno") Then Return Texto.Substring(0, Texto.Length - 3) & "ún"
        If Texto.EndsWith("uno") Then Return Texto.Substring(0, Texto.Length - 1)
        Return Texto
    End Function

End Module
