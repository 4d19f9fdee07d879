Imports Xunit

Public Class PIA11Test
    <Fact>
    Public Sub IlProgrammaSiAvviaConLaFinestraPrincipale()
        Dim principale As Form = Nothing
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ' Stops first so the body runs only once.
                                   t.Stop()
                                   ' Single throws unless exactly one main window is open.
                                   principale = Application.OpenForms.OfType(Of PIA11.PIA_0_MAIN).Single()
                                   principale.Close()
                               End Sub
            t.Start()
            ' Run blocks until the main window closes, so the tick is what ends it.
            Call New PIA11.My.MyApplication().Run(New String() {})
        End Using
        Assert.NotNull(principale)
    End Sub

    ''' <summary>
    ''' Clicks a button of the main window; while the screen it opens runs modally, clicks the
    ''' screen's exit button. A screen still open after that is closed here and reported.
    ''' </summary>
    <Theory>
    <InlineData("cmdPIA_5_P_RIM", GetType(PIA11.PIA_5_P_RIM), "cmdABBANDONA")>
    <InlineData("cmdPIA_6_2_Art18", GetType(PIA11.PIA_6_2_Art18), "cmdESCI")>
    <InlineData("cmdPIA_6_5_QE", GetType(PIA11.PIA_6_5_QE), "ESCI")>
    Public Sub IlMainApreLaSchermataEIlSuoPulsanteDiUscitaLaChiude(pulsante As String, schermata As Type, uscita As String)
        Using main As New PIA11.PIA_0_MAIN, t As New Timer With {.Interval = 100}
            ' battiti counts ticks. Tick 1 presses the exit button. Tick 10 records whether the
            ' screen is still visible and disposes it, so the blocked ShowDialog returns in any
            ' case.
            Dim aperta As Form = Nothing, battiti As Integer, chiusaATorto As Boolean
            AddHandler t.Tick, Sub()
                                   battiti += 1
                                   If battiti = 1 Then
                                       ' The only modal form open is the screen that ShowDialog
                                       ' opened.
                                       aperta = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Modal)
                                       CType(aperta.Controls.Find(uscita, True)(0), Button).PerformClick()
                                   ElseIf battiti = 10 Then
                                       chiusaATorto = aperta.Visible
                                       aperta.Dispose()
                                   End If
                               End Sub
            main.Show()
            t.Start()
            ' This call blocks inside the main window's ShowDialog, while the timer drives the
            ' screen.
            CType(main.Controls.Find(pulsante, True)(0), Button).PerformClick()
            ' Stopped so no tick fires on a window that is already gone.
            t.Stop()
            Assert.IsType(schermata, aperta)
            Assert.False(chiusaATorto)
            ' Disposed either by the main window's Using block after a normal close, or at tick
            ' 10.
            Assert.True(aperta.IsDisposed)
        End Using
    End Sub

    ''' <summary>
    ''' These names are excused only from the placement check below.
    ''' </summary>
    Private Shared ReadOnly NonCollocati As String() = {"BoxNumerico5", "BoxNumerico6", "BoxNumerico7", "BoxNumerico8"}

    ''' <summary>
    ''' Every control that the screen declares is created with its declared type and placed in the
    ''' screen's layout, but for four number boxes of PIA_6_5_QE that its sources create and place nowhere.
    ''' </summary>
    <Theory>
    <InlineData(GetType(PIA11.PIA_5_P_RIM), 59, 0, 0)>
    <InlineData(GetType(PIA11.PIA_6_2_Art18), 28, 38, 0)>
    <InlineData(GetType(PIA11.PIA_6_5_QE), 111, 0, 38)>
    Public Sub LaSchermataCostruisceTuttoIlSuoLayout(schermata As Type, numerici As Integer, scelte As Integer, testi As Integer)
        Using f = CType(Activator.CreateInstance(schermata), Form)
            ' VB exposes each WithEvents field as a property, so reading properties finds the
            ' declared controls.
            Dim campi = schermata.GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly).
                Where(Function(p) GetType(Control).IsAssignableFrom(p.PropertyType)).ToList()
            For Each campo In campi
                Dim c = CType(campo.GetValue(f), Control)
                Assert.True(c IsNot Nothing, campo.Name)
                Assert.IsType(campo.PropertyType, c)
                ' Contains looks at any depth, so controls inside panels or tab pages count as
                ' placed.
                Assert.True(f.Contains(c) OrElse NonCollocati.Contains(campo.Name), campo.Name)
            Next
            ' The Is test matches the exact type, so subclasses are not counted.
            Assert.Equal(numerici, campi.Where(Function(p) p.PropertyType Is GetType(BoxNumerico.BoxNumerico)).Count())
            Assert.Equal(scelte, campi.Where(Function(p) p.PropertyType Is GetType(Scelta.Scelta)).Count())
            Assert.Equal(testi, campi.Where(Function(p) p.PropertyType Is GetType(BoxTesto.BoxTesto.BoxTesto)).Count())
        End Using
    End Sub

    <Fact>
    Public Sub ArtHaLImmagineDelPulsanteDiAiuto()
        Using f As New PIA11.PIA_6_2_Art18
            ' cmdHELP1 is Friend, so the test reads it directly.
            Assert.NotNull(f.cmdHELP1.BackgroundImage)
        End Using
    End Sub

    <Fact>
    Public Sub UnCampoNumericoDellaSchermataTieneIlValoreDigitatoNeiSuoiLimiti()
        Using f As New PIA11.PIA_5_P_RIM
            ' Show makes the controls visible, so Focus and the Enter and Leave events can take
            ' place.
            f.Show()
            f.PiantaREG5.Focus()
            Digita(f.PiantaREG5, "250")
            f.PiantaREG4.Focus()
            ' Moving the focus to PiantaREG4 raised Leave on PiantaREG5, which stored 250.
            Assert.Equal(250.0, f.PiantaREG5.Valore)
            Assert.Equal("250", f.PiantaREG5.Text)

            Digita(f.PiantaREG4, "123456")
            f.PiantaREG5.Focus()
            ' The typed 123456 is lowered to 99999, which the test expects as this field's upper
            ' bound.
            Assert.Equal(99999.0, f.PiantaREG4.Valore)
        End Using
    End Sub

    <Fact>
    Public Sub UnaFaseSegnataVaInGrassettoNelColoreEvidenza()
        Using f As New PIA11.PIA_6_2_Art18
            f.FaseB1.Checked = True
            Assert.True(f.FaseB1.Font.Bold)
            ' Maroon is Scelta's default highlight colour. Unchecking restores the fore colour
            ' captured at check time, which the test expects to be Blue.
            Assert.Equal(Color.Maroon, f.FaseB1.ForeColor)
            f.FaseB1.Checked = False
            Assert.False(f.FaseB1.Font.Bold)
            Assert.Equal(Color.Blue, f.FaseB1.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub UnCampoInteroDellaSchermataTieneFuoriLeLettere()
        Using f As New PIA11.PIA_6_5_QE
            f.Show()
            ' Selects the tab that holds the field, so the field is visible and can take focus.
            f.Schede.SelectedTab = f.TabPage2_CONTABILITÀ
            f.PRE_DL_PI1.Focus()
            Digita(f.PRE_DL_PI1, "1a2")
            Assert.Equal("12", f.PRE_DL_PI1.Text)
            ' While focused, the box shows its focus colour, Azure.
            Assert.Equal(Color.Azure, f.PRE_DL_PI1.BackColor)
        End Using
    End Sub
End Class
