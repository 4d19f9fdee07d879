Imports Xunit

Public Class BoxNomeFileTest
    <Fact>
    Public Sub IlPercorsoDigitatoDiventaFileName()
        Dim b As New BoxNomeFile.BoxNomeFile
        Dim cambi As Integer
        AddHandler b.FileCambiato, Sub() cambi += 1
        Using Ospita(b)
            ' A recursive Find locates the inner text box by name; the index throws if no control
            ' has that name.
            Dim box = b.Controls.Find("BoxInputNomeFile", True)(0)
            Digita(box, "/tmp/a.txt")
            Assert.Equal("/tmp/a.txt", b.FileName)
            ' "/tmp/a.txt" has ten characters, so FileCambiato fires once per typed character.
            ' Setting FileName afterwards adds one more, giving 11.
            Assert.Equal(10, cambi)
            b.FileName = "/tmp/b.txt"
            Assert.Equal(11, cambi)
        End Using
    End Sub

    <Fact>
    Public Sub CercaAnnullatoLasciaIlPercorso()
        Dim b As New BoxNomeFile.BoxNomeFile With {.FileName = "/tmp/a.txt", .Filter = "Testo|*.txt|Tutti|*.*", .CartellaIniziale = "/tmp"}
        ' The timer ticks on the UI thread while the dialog's modal loop is running, and closes
        ' the first modal form it finds; without it, PerformClick would never return.
        Using f = Ospita(b), t As New Timer With {.Interval = 200}
            Dim dialoghi As Integer
            AddHandler t.Tick, Sub()
                                   For Each d As Form In Application.OpenForms
                                       If d.Modal Then dialoghi += 1 : d.Close() : Exit For
                                   Next
                               End Sub
            t.Start()
            CType(b.Controls.Find("PulsanteDiRicerca", True)(0), Button).PerformClick()
            ' Exactly one dialog opened, and closing it counts as a cancel, so the earlier path
            ' stays.
            Assert.Equal(1, dialoghi)
            Assert.Equal("/tmp/a.txt", b.FileName)
        End Using
    End Sub

    <Fact>
    Public Sub UnFiltroSenzaCoppieVieneRifiutato()
        Dim b As New BoxNomeFile.BoxNomeFile
        ' A filter with no description|pattern pair is rejected when it is assigned.
        Assert.Throws(Of ArgumentException)(Sub() b.Filter = "*.txt")
    End Sub
End Class
