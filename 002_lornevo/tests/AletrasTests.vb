''' <summary>aletras.letras: the total as the windows format it, written in Spanish words.</summary>
Public Class AletrasTests
    ''' <summary>
    ''' 1750 splits into MIL and 750. 21031.05 checks the shortening both before MIL and at the end,
    ''' and that 5 centavos are written "05".
    ''' </summary>
    <Fact>
    Public Sub ThousandsAndCents()
        Assert.Equal("MIL SETECIENTOS CINCUENTA PESOS 50/100 M.N.", lornevo.aletras.letras("$1,750.50"))
        Assert.Equal("VEINTIUN MIL TREINTA Y UN PESOS 05/100 M.N.", lornevo.aletras.letras("$21,031.05"))
    End Sub

    <Fact>
    Public Sub IrregularHundredsAndCien()
        ' Exactly 100 is CIEN and 101 is CIENTO UN. 900,700 takes its thousands word from the
        ' hundreds table.
        Assert.Equal("CIEN PESOS 00/100 M.N.", lornevo.aletras.letras("$100.00"))
        Assert.Equal("CIENTO UN PESOS 00/100 M.N.", lornevo.aletras.letras("$101.00"))
        Assert.Equal("QUINIENTOS SETENTA PESOS 00/100 M.N.", lornevo.aletras.letras("$570.00"))
        Assert.Equal("NOVECIENTOS MIL SETECIENTOS PESOS 00/100 M.N.", lornevo.aletras.letras("$900,700.00"))
    End Sub

    <Fact>
    Public Sub TwentiesAndTeens()
        ' 16, 20 and 22 all come straight from unidades; decenas is not used below 30.
        Assert.Equal("VEINTIDOS PESOS 00/100 M.N.", lornevo.aletras.letras("$22.00"))
        Assert.Equal("DIECISEIS PESOS 99/100 M.N.", lornevo.aletras.letras("$16.99"))
        Assert.Equal("VEINTE PESOS 00/100 M.N.", lornevo.aletras.letras("$20.00"))
    End Sub

    <Fact>
    Public Sub Millions()
        ' An exact million takes "DE PESOS". 2,100,001 builds "DOS MILLONES", then "CIEN MIL",
        ' then the shortened "UN".
        Assert.Equal("UN MILLON DE PESOS 00/100 M.N.", lornevo.aletras.letras("$1,000,000.00"))
        Assert.Equal("DOS MILLONES CIEN MIL UN PESOS 00/100 M.N.", lornevo.aletras.letras("$2,100,001.00"))
    End Sub

    <Fact>
    Public Sub ZeroAndEmptyText()
        ' Zero takes the CERO branch. Empty text returns before any parsing.
        Assert.Equal("CERO PESOS 00/100 M.N.", lornevo.aletras.letras("$0.00"))
        Assert.Equal("", lornevo.aletras.letras(""))
    End Sub
End Class
