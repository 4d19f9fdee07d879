Imports Xunit

Public Class BoxTestoTest
    <Fact>
    Public Sub ColoreFocusDuranteIlFocusPoiIlColoreProprio()
        ' BackColor is set before the box gets focus, so Enter captures LightSkyBlue as the colour
        ' to restore.
        Dim box As New BoxTesto.BoxTesto.BoxTesto With {.BackColor = Color.LightSkyBlue, .ColoreFocus = Color.Yellow}
        Dim altro As New BoxTesto.BoxTesto.BoxTesto
        ' The second box is there to take the focus away, which raises Leave on the first.
        Using Ospita(altro, box)
            box.Focus()
            Assert.Equal(Color.Yellow, box.BackColor)
            altro.Focus()
            Assert.Equal(Color.LightSkyBlue, box.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub MantieniColoreTieneIlColoreColFocus()
        Dim box As New BoxTesto.BoxTesto.BoxTesto With {.BackColor = Color.LightSkyBlue, .ColoreFocus = Color.Yellow, .MantieniColore = True}
        Dim altro As New BoxTesto.BoxTesto.BoxTesto
        Using Ospita(altro, box)
            box.Focus()
            ' With MantieniColore set, Enter leaves BackColor as it was.
            Assert.Equal(Color.LightSkyBlue, box.BackColor)
        End Using
    End Sub

    <Theory>
    <InlineData("Intero", "12a-3" & ChrW(8), "12")>
    <InlineData("Lettera", "ab1 c", "abc")>
    <InlineData("ipd", "a1-,", "a1-,")>
    Public Sub TipoDiTestoTieneFuoriGliAltriCaratteri(tipo As String, digitato As String, atteso As String)
        ' Cases: in "Intero", ChrW(8) is Backspace, which passes as a control key and removes the
        ' 3. The value "ipd" is not a known kind, so every character stays.
        Dim box As New BoxTesto.BoxTesto.BoxTesto With {.TipoDiTesto = tipo}
        Using Ospita(box)
            Digita(box, digitato)
            Assert.Equal(atteso, box.Text)
        End Using
    End Sub
End Class
