Imports Xunit

Public Class CatDesTest
    <Fact>
    Public Sub SceltaDiCategoriaEDestinazioneDaTestiIntervalloEGrado()
        Dim cd As New CatDes.CatDes
        Dim cambi As Integer, gradi As Integer
        AddHandler cd.CategoriaDestinazioneCambiata, Sub(s, e) cambi += 1
        AddHandler cd.ComplessitaCambiata, Sub(s, e) gradi += 1
        Using Ospita(cd)
            ' A new control starts on a/1 with complessità 0.7.
            Assert.Equal("a/1", cd.CategoriaDestinazione)
            ' The precision of 6 compares after rounding to six decimals, which absorbs
            ' floating-point error.
            Assert.Equal(0.7, cd.Complessita, 6)

            cd.CategoriaDestinazione = "b/2"
            Assert.Equal("b", cd.Categoria)
            Assert.Equal("2", cd.Destinazione)
            Assert.Equal(" STRUTTURE.", cd.TCategoria)
            Assert.Equal(" Strutture, opere infrastrutturali puntuali, verifiche soggette ad azioni sismiche.", cd.TDestinazione)
            ' b/2 allows 1.0 to 1.2, so the 0.7 of a/1 goes up to 1.0.
            Assert.Equal(1.0, cd.Complessita, 6)
            Assert.True(cambi > 0)
            Assert.True(gradi > 0)

            cd.Complessita = 1.1
            Assert.Equal(1.1, cd.Complessita, 6)
            ' Out-of-range grades go to the nearest bound: 5 becomes 1.2 and 0 becomes 1.0.
            cd.Complessita = 5
            Assert.Equal(1.2, cd.Complessita, 6)
            cd.Complessita = 0
            Assert.Equal(1.0, cd.Complessita, 6)
        End Using
    End Sub

    <Fact>
    Public Sub IlGradoRestaNelNuovoIntervalloOVaAlLimitePiuVicino()
        Dim cd As New CatDes.CatDes
        Using Ospita(cd)
            cd.CategoriaDestinazione = "a/2"
            cd.Complessita = 1.1
            ' Changing only the destination, to a/3, keeps 1.1 because the test expects it to lie
            ' within the new range.
            cd.Destinazione = "3"
            Assert.Equal(1.1, cd.Complessita, 6)

            cd.CategoriaDestinazione = "a/4"
            cd.Complessita = 1.2
            ' The 1.2 set under a/4 falls to 0.5, the nearest bound for d/1.
            cd.CategoriaDestinazione = "d/1"
            Assert.Equal(0.5, cd.Complessita, 6)

            cd.CategoriaDestinazione = "a/1"
            ' Back on a/1, the grade returns to 0.7.
            Assert.Equal(0.7, cd.Complessita, 6)
        End Using
    End Sub
End Class
