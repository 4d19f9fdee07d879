' Pairs a text box with a browse button so a file path can be typed or picked from an open-file
' dialog. The path, filter and starting-folder properties read and write straight through to the
' text box and the dialog, holding no copies. Each resize stretches the text box across the width
' and keeps a fixed-width button at the right. Any change to the text raises FileCambiato.
Imports BoxTesto.BoxTesto.BoxTesto
Imports System.ComponentModel
Imports System.Drawing
<ToolboxBitmap("boxnomefile.bmp")> _
Public Class BoxNomeFile
    ''' <summary>
    ''' Overwritten with the client width on each resize; the text box gets whatever the button
    ''' leaves.
    ''' </summary>
    Dim LunghezzaControllo As Integer = 410
    Dim AltezzaControllo As Integer = 22
    ''' <summary>
    ''' Fixed button width: at width 410 the text box spans 0 to 325 and the button 325 to 410.
    ''' </summary>
    Dim BasePulsante As Integer = 85
    Dim AltezzaPulsante As Integer = 22
#Region "Nuove proprietà"
    <Description("Percorso del file")> _
    <Category("z Nuove Proprietà")> _
    Public Property FileName() As String
        Get
            Return BoxInputNomeFile.Text
        End Get
        Set(ByVal value As String)
            BoxInputNomeFile.Text = value
        End Set
    End Property
    <Category("z Nuove Proprietà")> _
    <Description("Filtro dei file")> _
    Public Property Filter() As String
        Get
            Return OpenFileDialog1.Filter
        End Get
        Set(ByVal value As String)
            OpenFileDialog1.Filter = value
        End Set
    End Property
    <Description("Cartella iniziale di ricerca")> _
    <Category("z Nuove Proprietà")> _
    Public Property CartellaIniziale() As String
        Get
            Return OpenFileDialog1.InitialDirectory
        End Get
        Set(ByVal value As String)
            OpenFileDialog1.InitialDirectory = value
        End Set
    End Property

#End Region
    
    Private Sub RidimensionaControllo(sender As System.Object, e As System.EventArgs) Handles MyBase.Resize
        LunghezzaControllo = ClientRectangle.Width
        ' Height goes back to 22 on each resize, whatever the control's actual height.
        AltezzaControllo = 22
        RidisegnaControllo()
    End Sub
    Public Event FileCambiato()
    Private Sub RidisegnaControllo()
        BoxInputNomeFile.SetBounds(0, 0, LunghezzaControllo - BasePulsante, AltezzaControllo)
        PulsanteDiRicerca.SetBounds( _
                                LunghezzaControllo - BasePulsante, 0, BasePulsante, AltezzaControllo)
    End Sub

    
    Private Sub PulsanteDiRicerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PulsanteDiRicerca.Click
        ' A cancelled dialog leaves the text unchanged, so no event fires.
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then BoxInputNomeFile.Text = OpenFileDialog1.FileName

    End Sub

    

    ''' <summary>
    ''' Fires for typing, for setting FileName in code and for a file picked in the dialog.
    ''' </summary>
    Private Sub BoxInputNomeFile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoxInputNomeFile.TextChanged
        RaiseEvent FileCambiato()
    End Sub
End Class
