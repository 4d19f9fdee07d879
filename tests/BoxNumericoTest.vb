Imports System.Globalization
Imports Xunit

Public Class BoxNumericoTest
    ''' <summary>
    ''' Read from the current culture so the expected texts match the separator the box itself uses.
    ''' </summary>
    Private Shared ReadOnly Virgola As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

    ''' <summary>Types the text into a box that has the focus, then leaves it for another.</summary>
    Private Shared Sub DigitaEdEsci(box As BoxNumerico.BoxNumerico, testo As String)
        ' A second control to move the focus to, so the box's Leave handler runs.
        Dim altro As New TextBox
        Using Ospita(box, altro)
            box.Focus()
            ' Cleared first so the typed text replaces any shown value; otherwise typing "0" after
            ' 7 would give "70".
            box.Text = ""
            Digita(box, testo)
            altro.Focus()
        End Using
    End Sub

    <Fact>
    Public Sub UnNumeroDigitatoDiventaValoreLimitatoEMostratoConISuoiDecimali()
        Dim box As New BoxNumerico.BoxNumerico With {.NumeroCifreDecimali = 2, .ValoreMinimo = 0, .ValoreMassimo = 1000}
        ' "12" plus the separator plus "5" parses to 12.5, within 0 to 1000. With two optional
        ' digits the box shows "12.5", not "12.50".
        DigitaEdEsci(box, "12" & Virgola & "5")
        Assert.Equal(12.5, box.Valore)
        Assert.Equal("12" & Virgola & "5", box.Text)
    End Sub

    <Theory>
    <InlineData("5000", 1000.0)>
    <InlineData("-7", -1.0)>
    Public Sub UnValoreFuoriDaiLimitiVaAlLimitePiuVicino(digitato As String, atteso As Double)
        ' The negative minimum is what allows the minus key, so -7 can be typed and is then raised
        ' to -1. An input of 5000 is lowered to 1000.
        Dim box As New BoxNumerico.BoxNumerico With {.ValoreMinimo = -1, .ValoreMassimo = 1000}
        DigitaEdEsci(box, digitato)
        Assert.Equal(atteso, box.Valore)
    End Sub

    <Fact>
    Public Sub IlMenoSoloConUnMinimoNegativoEMaiLeLettere()
        Dim box As New BoxNumerico.BoxNumerico With {.ValoreMinimo = 0, .ValoreMassimo = 1000}
        Using Ospita(box)
            ' The minimum of 0 refuses the minus sign, and letters are always refused.
            Digita(box, "-1a2")
            Assert.Equal("12", box.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(True, 3, 2.5, "2#500")>
    <InlineData(False, 3, 2.5004, "2#5")>
    <InlineData(False, 0, 2.6, "3")>
    Public Sub IDecimaliMostrati(sempre As Boolean, cifre As Integer, valore As Double, atteso As String)
        ' In atteso, # stands for the separator. Traced cases: "F3" gives 2.500; 2.5004 rounds to
        ' 2.5; 2.6 with zero digits rounds to 3.
        Dim box As New BoxNumerico.BoxNumerico With {.SempreDecimali = sempre, .NumeroCifreDecimali = cifre}
        box.Valore = valore
        Assert.Equal(atteso.Replace("#", Virgola), box.Text)
    End Sub

    <Fact>
    Public Sub SenzaConsentiZeroLoZeroRiportaIlValorePrecedente()
        ' The minimum keeps its default of 0.
        Dim box As New BoxNumerico.BoxNumerico With {.ConsentiZero = False, .ValoreMassimo = 100}
        box.Valore = 7
        DigitaEdEsci(box, "0")
        ' Because ConsentiZero is False, the typed zero gives way to the earlier 7, which is then
        ' shown again as "7".
        Assert.Equal(7.0, box.Valore)
        Assert.Equal("7", box.Text)
    End Sub
End Class
