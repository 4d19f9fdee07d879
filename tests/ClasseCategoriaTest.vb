Imports Xunit

Public Class ClasseCategoriaTest
    Private Shared Function Testo(cc As ClasseCategoria.ClasseCategoria, nome As String) As Control
        ' A recursive search by name; the index throws if the name is absent.
        Return cc.Controls.Find(nome, True)(0)
    End Function

    <Fact>
    Public Sub SceltaDiClasseECategoriaDaLeDescrizioni()
        Dim cc As New ClasseCategoria.ClasseCategoria
        Dim cambi As Integer
        AddHandler cc.ClasseCategoriaCambiata, Sub(s, e) cambi += 1
        Using Ospita(cc)
            ' The "classe/categoria" text is split into Classe and Categoria, and both description
            ' boxes are filled from it.
            cc.Classifica = "4/b"
            Assert.Equal("4", cc.Classe)
            Assert.Equal("b", cc.Categoria)
            Assert.Equal("4/b", cc.Classifica)
            Assert.Equal("4 - IMPIANTI ELETTRICI.", Testo(cc, "BoxdiTestoCLASSE").Text)
            Assert.StartsWith("b - Centrali idroelettriche", Testo(cc, "BoxdiTestoCATEGORIA").Text)
            Assert.True(cambi > 0)
        End Using
    End Sub

    <Fact>
    Public Sub LeClassi5E8NascondonoLaCategoria()
        Dim cc As New ClasseCategoria.ClasseCategoria
        Using Ospita(cc)
            For Each classe In {"5", "8"}
                ' Reset to 1/g on each pass so the category controls start out visible.
                cc.Classifica = "1/g"
                Assert.True(Testo(cc, "cboCATEGORIA").Visible)
                ' Classes 5 and 8 take no category: Classifica holds only the class, and all three
                ' category controls are hidden.
                cc.Classifica = classe
                Assert.Equal(classe, cc.Classifica)
                Assert.Equal("", cc.Categoria)
                Assert.False(Testo(cc, "cboCATEGORIA").Visible)
                Assert.False(Testo(cc, "lbCATEGORIA").Visible)
                Assert.False(Testo(cc, "BoxdiTestoCATEGORIA").Visible)
            Next
            ' Choosing class 9 shows the category again; the expected Classifica is 9/a.
            cc.Classe = "9"
            Assert.True(Testo(cc, "BoxdiTestoCATEGORIA").Visible)
            Assert.Equal("9/a", cc.Classifica)
        End Using
    End Sub
End Class
