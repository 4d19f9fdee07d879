''' <summary>
''' Hosts the five controls on one form and writes each control's public values to the console
''' on its change event.
''' </summary>
Public Class Esempio
    Inherits Form

    ''' <summary>
    ''' WithEvents fields: the handlers below attach when the constructor assigns each field.
    ''' </summary>
    Friend WithEvents CatDes1 As CatDes.CatDes
    Friend WithEvents IDOpere1 As IDOpere.IDOpere
    Friend WithEvents BoxNomeFile1 As BoxNomeFile.BoxNomeFile
    Friend WithEvents ClasseCategoria1 As ClasseCategoria.ClasseCategoria
    Friend WithEvents Opzione1 As Opzione.opzione

    ''' <summary>
    ''' Runs the message loop with this form until it is closed.
    ''' </summary>
    Shared Sub Main()
        Application.Run(New Esempio)
    End Sub

    Public Sub New()
        Text = "Controlli"
        ClientSize = New Size(1300, 650)
        CatDes1 = New CatDes.CatDes
        IDOpere1 = New IDOpere.IDOpere
        ClasseCategoria1 = New ClasseCategoria.ClasseCategoria
        ' The filter is written as description|pattern pairs; the tests show that a pattern on its
        ' own is rejected with ArgumentException.
        BoxNomeFile1 = New BoxNomeFile.BoxNomeFile With {.Filter = "Tutti i file|*.*"}
        Opzione1 = New Opzione.opzione With {.Size = New Size(200, 24), .Text = "Opzione"}
        ' Stacks the controls in a single column and scrolls when they are taller than the
        ' 650-pixel client area.
        Dim pannello As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .AutoScroll = True}
        ' The order of this array is the order in which the controls are shown from top to bottom.
        pannello.Controls.AddRange(New Control() {CatDes1, ClasseCategoria1, BoxNomeFile1, Opzione1, IDOpere1})
        Controls.Add(pannello)
        ' Set after the field is assigned, so the handler below is already bound when the change
        ' event is raised.
        ClasseCategoria1.Classifica = "1/a"
    End Sub

    ''' <summary>
    ''' A single handler serves both CatDes events and prints the full state each time.
    ''' </summary>
    Private Sub CatDes1_Cambiata(ByVal sender As Object, ByVal e As EventArgs) Handles CatDes1.CategoriaDestinazioneCambiata, CatDes1.ComplessitaCambiata
        Console.WriteLine("CatDes: {0} |{1} |{2} | complessità {3}", CatDes1.CategoriaDestinazione, CatDes1.TCategoria, CatDes1.TDestinazione, CatDes1.Complessita)
    End Sub

    Private Sub IDOpere1_IDCambiato(ByVal sender As Object, ByVal e As EventArgs) Handles IDOpere1.IDCambiato
        Console.WriteLine("IDOpere: {0} | {1} | {2} | {3} | complessità {4}", IDOpere1.ID, IDOpere1.TCategoria, IDOpere1.TDestinazione, IDOpere1.TIdentificazione, IDOpere1.Complessita)
    End Sub

    ''' <summary>
    ''' The handler takes no parameters, matching the way the test also subscribes to FileCambiato.
    ''' </summary>
    Private Sub BoxNomeFile1_FileCambiato() Handles BoxNomeFile1.FileCambiato
        Console.WriteLine("BoxNomeFile: {0}", BoxNomeFile1.FileName)
    End Sub

    Private Sub ClasseCategoria1_Cambiata(ByVal sender As Object, ByVal e As EventArgs) Handles ClasseCategoria1.ClasseCategoriaCambiata
        Console.WriteLine("ClasseCategoria: {0}", ClasseCategoria1.Classifica)
    End Sub

    Private Sub Opzione1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Opzione1.CheckedChanged
        Console.WriteLine("opzione: {0}", Opzione1.Checked)
    End Sub
End Class
