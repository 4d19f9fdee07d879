Imports Xunit

Public Class IDOpereTest
    <Fact>
    Public Sub SceltaDellIDDaCategoriaDestinazioneIdentificazioneEGrado()
        Dim opera As New IDOpere.IDOpere
        Dim cambi As Integer
        AddHandler opera.IDCambiato, Sub(s, e) cambi += 1
        Using Ospita(opera)
            ' A new control starts on E.01, whose category is EDILIZIA.
            Assert.Equal("E.01", opera.ID)
            Assert.Equal("EDILIZIA", opera.TCategoria)

            opera.ID = "IB.09"
            ' One assignment raises IDCambiato exactly once.
            Assert.Equal(1, cambi)
            Assert.Equal("IMPIANTI", opera.TCategoria)
            Assert.Equal("Opere elettriche per reti di trasmissione e distribuzione energia e segnali - Laboratori con ridotte problematiche tecniche.", opera.TDestinazione)
            Assert.Equal("Centrali idroelettriche ordinarie - Stazioni di trasformazioni e di conversione impianti di trazione elettrica", opera.TIdentificazione)
            Assert.Equal(0.6, opera.Complessita, 6)
            ' For IB.09, these labels show IV/b and II/a.
            Assert.Equal("IV/b", opera.Controls.Find("lbl143", True)(0).Text)
            Assert.Equal("II/a", opera.Controls.Find("lbl71", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnIDSenzaVoceLasciaLeEtichette()
        Dim opera As New IDOpere.IDOpere
        Using Ospita(opera)
            opera.ID = "P.06"
            ' X.99 has no entry: the ID is still taken, but the labels and complessità keep the
            ' values from P.06.
            opera.ID = "X.99"
            Assert.Equal("X.99", opera.ID)
            Assert.Equal("Cat II sez. II-III -Parte IV sez. VI", opera.Controls.Find("lbl91", True)(0).Text)
            Assert.Equal(0.85, opera.Complessita, 6)
        End Using
    End Sub
End Class
