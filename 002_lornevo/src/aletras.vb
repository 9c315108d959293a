Imports System.Globalization

''' <summary>
''' Writes an amount in Spanish words, the way a Mexican invoice shows it: "$1,750.50" gives
''' "MIL SETECIENTOS CINCUENTA PESOS 50/100 M.N.".
''' </summary>
Module aletras
    ''' <summary>
    ''' Spanish writes 16 to 29 as single words, so unidades covers 0 to 29 directly. Index 0 is
    ''' empty, so a zero never adds a word.
    ''' </summary>
    Private ReadOnly unidades As String() = {"", "UNO", "DOS", "TRES", "CUATRO", "CINCO", "SEIS", "SIETE", "OCHO", "NUEVE",
        "DIEZ", "ONCE", "DOCE", "TRECE", "CATORCE", "QUINCE", "DIECISEIS", "DIECISIETE", "DIECIOCHO", "DIECINUEVE",
        "VEINTE", "VEINTIUNO", "VEINTIDOS", "VEINTITRES", "VEINTICUATRO", "VEINTICINCO", "VEINTISEIS", "VEINTISIETE", "VEINTIOCHO", "VEINTINUEVE"}
    ''' <summary>
    ''' Indexes 0 to 2 are never read, because Numero sends every value under 30 to unidades.
    ''' </summary>
    Private ReadOnly decenas As String() = {"", "", "", "TREINTA", "CUARENTA", "CINCUENTA", "SESENTA", "SETENTA", "OCHENTA", "NOVENTA"}
    ''' <summary>
    ''' Index 1 is CIENTO. Exactly 100 is caught earlier as CIEN.
    ''' </summary>
    Private ReadOnly centenas As String() = {"", "CIENTO", "DOSCIENTOS", "TRESCIENTOS", "CUATROCIENTOS", "QUINIENTOS",
        "SEISCIENTOS", "SETECIENTOS", "OCHOCIENTOS", "NOVECIENTOS"}

    ''' <summary>
    ''' The total as the windows format it ("$1,750.50", "$0.00"); an empty text gives an empty text.
    ''' </summary>
    Function letras(total As String) As String
        ' "$1,750.50" becomes "1750.50". It is parsed with the invariant culture, so the dot reads
        ' as the decimal point whatever culture the thread has.
        Dim limpio = total.Replace("$", "").Replace(",", "").Trim()
        If limpio = "" Then Return ""
        ' 1750.50 gives 1750 pesos, and (1750.50 - 1750) * 100 gives 50 centavos. Decimal
        ' arithmetic keeps that difference exact.
        Dim cantidad = Math.Round(Decimal.Parse(limpio, CultureInfo.InvariantCulture), 2)
        Dim pesos = CLng(Math.Truncate(cantidad))
        Dim centavos = CInt((cantidad - pesos) * 100)
        Dim texto As String
        If pesos = 0 Then
            texto = "CERO PESOS"
        ElseIf pesos = 1 Then
            texto = "UN PESO"
        ElseIf pesos Mod 1000000 = 0 Then
            texto = Apocope(Numero(pesos)) & " DE PESOS"
        Else
            texto = Apocope(Numero(pesos)) & " PESOS"
        End If
        ' Centavos are padded to two digits, so 5 is written "05".
        Return texto & " " & centavos.ToString("00") & "/100 M.N."
    End Function

    ''' <summary>UNO becomes UN before a noun: VEINTIUN MIL, TREINTA Y UN PESOS.</summary>
    Private Function Apocope(palabras As String) As String
        ' Only the last word can end the phrase, so "TREINTA Y UNO" becomes "TREINTA Y UN".
        Return If(palabras.EndsWith("UNO"), palabras.Substring(0, palabras.Length - 1), palabras)
    End Function

    ''' <summary>
    ''' Numero splits off millions, then thousands, then hundreds, and calls itself on each part.
    ''' For 21031, the thousands part 21 gives "VEINTIUN MIL" and the rest gives "TREINTA Y UNO",
    ''' which letras shortens to UN.
    ''' </summary>
    Private Function Numero(n As Long) As String
        If n >= 1000000 Then
            Dim millones = n \ 1000000
            Dim resto = n Mod 1000000
            ' One million is "UN MILLON"; larger counts are shortened by Apocope and made plural.
            Dim texto = If(millones = 1, "UN MILLON", Apocope(Numero(millones)) & " MILLONES")
            Return If(resto = 0, texto, texto & " " & Numero(resto))
        End If
        If n >= 1000 Then
            Dim miles = n \ 1000
            Dim resto = n Mod 1000
            ' One thousand is written as plain "MIL", never "UN MIL".
            Dim texto = If(miles = 1, "MIL", Apocope(Numero(miles)) & " MIL")
            Return If(resto = 0, texto, texto & " " & Numero(resto))
        End If
        If n >= 100 Then
            If n = 100 Then Return "CIEN"
            Dim resto = n Mod 100
            Return If(resto = 0, centenas(CInt(n \ 100)), centenas(CInt(n \ 100)) & " " & Numero(resto))
        End If
        If n < 30 Then Return unidades(CInt(n))
        ' From 30 to 99, a round ten stands alone, and any other number adds "Y" and the unit: 57
        ' gives "CINCUENTA Y SIETE".
        Return If(n Mod 10 = 0, decenas(CInt(n \ 10)), decenas(CInt(n \ 10)) & " Y " & unidades(CInt(n Mod 10)))
    End Function
End Module
