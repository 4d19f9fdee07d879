Imports Xunit

Public Class OpzioneTest
    <Fact>
    Public Sub SegnataInGrassettoPiuPiccolaEColoreEvidenza()
        ' The default size, 9.75 pt, drops to 9.0 in bold when checked, and the set Size must not
        ' change.
        Dim o As New Opzione.opzione With {.ColoreEvidenza = Color.Red, .Size = New Size(120, 24)}
        Dim altra As New Opzione.opzione
        Using Ospita(o, altra)
            o.Checked = True
            Assert.True(o.Font.Bold)
            Assert.Equal(9.0F, o.Font.Size)
            Assert.Equal(Color.Red, o.ForeColor)
            Assert.Equal(New Size(120, 24), o.Size)
            Dim grassetto = o.Font

            altra.Checked = True
            ' Checking the other control in the same parent unchecks this one.
            Assert.False(o.Checked)
            Assert.False(o.Font.Bold)
            Assert.Equal(9.75F, o.Font.Size)
            Assert.Equal(Color.Blue, o.ForeColor)
            ' The bold font has been disposed once it was replaced, so ToHfont on it throws.
            Assert.Throws(Of ArgumentException)(Function() grassetto.ToHfont())
        End Using
    End Sub
End Class
