Imports Xunit

Public Class SceltaTest
    ''' <summary>
    ''' Builds the control with a 9.75-point Tahoma font, navy text, red highlight colour and a 150
    ''' by 24 size, so the tests can compare each value before and after checking.
    ''' </summary>
    Private Shared Function NuovaScelta(mantieni As Boolean) As Scelta.Scelta
        Return New Scelta.Scelta With {.Font = New Font("Tahoma", 9.75!), .ForeColor = Color.Navy,
                                       .ColoreEvidenza = Color.Red, .MantieniAltezza = mantieni, .Size = New Size(150, 24)}
    End Function

    <Fact>
    Public Sub SegnataInGrassettoColoreEvidenzaEPoiIndietro()
        Dim s = NuovaScelta(False)
        ' Ospita shows the control on a form so it has a handle, and disposing the form closes it.
        Using Ospita(s)
            s.Checked = True
            Assert.True(s.Font.Bold)
            ' With MantieniAltezza False, checking is expected to drop the size from 9.75 to 9
            ' points.
            Assert.Equal(9.0F, s.Font.Size)
            Assert.Equal(Color.Red, s.ForeColor)
            Assert.Equal(New Size(150, 24), s.Size)
            Dim grassetto = s.Font
            s.Checked = False
            Assert.False(s.Font.Bold)
            Assert.Equal(9.75F, s.Font.Size)
            Assert.Equal(Color.Navy, s.ForeColor)
            ' The bold font should be disposed on unchecking, so using it again throws.
            Assert.Throws(Of ArgumentException)(Function() grassetto.ToHfont())
        End Using
    End Sub

    <Fact>
    Public Sub MantieniAltezzaTieneLaDimensione()
        Dim s = NuovaScelta(True)
        Using Ospita(s)
            s.Checked = True
            Assert.True(s.Font.Bold)
            ' With MantieniAltezza True, the bold font keeps the original 9.75 points.
            Assert.Equal(9.75F, s.Font.Size)
            s.Checked = False
            Assert.Equal(9.75F, s.Font.Size)
        End Using
    End Sub
End Class
