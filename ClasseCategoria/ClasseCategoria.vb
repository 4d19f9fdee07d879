' A reusable control that lets the user pick a work class from 1 to 9 and, for most classes, a
' lettered category, and shows the description text of each. Choosing a class rebuilds the
' category list from a fixed table and selects its first entry. That selection fills the category
' description, or hides the category controls for classes 5 and 8. All descriptions live in one
' two-dimensional string array, filled once in the constructor and read by both selection
' handlers. Items carry a leading space, so the properties strip spaces on read and add one on
' write, and every text change in either combo is forwarded to hosts as one change event.
Option Strict On
Option Explicit On

<System.Drawing.ToolboxBitmap("ClasseCategoria.bmp")> Public Class ClasseCategoria

    ''' <summary>
    ''' The row is the class number 1 to 9. Column 0 holds that class's description and columns 1 to
    ''' 7 hold the descriptions of categories a to g. Row 0 is never filled, and slots without a
    ''' category, such as rows 5 and 8 beyond column 0, stay Nothing.
    ''' </summary>
    Dim sNomeClassi(9, 7) As String ' Classi di Lavorazioni nel SOA

#Region "New , Load etc"

    ''' <summary>
    ''' The controls are created first and the table is filled right after, so a selection made
    ''' during InitializeComponent would find the table still empty when the handlers read it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AssegnaDenominazioniClassi(sNomeClassi)
    End Sub

#End Region

#Region "Proprietà CLASSE e CATEGORIA"


    <ComponentModel.Description("Classe dei Lavori")> _
    <ComponentModel.Category("z Nuove Proprietà")> Public Property Classe() As String
        Get
            ' Every space is removed, not just the leading one, so " a" reads as "a" and the
            ' two-space placeholder used by classes 5 and 8 reads as an empty string.
            Return cboCLASSE.Text.Replace(" ", "")
        End Get
        Set(ByVal value As String)
            ' The added space matches the item format, so "3" becomes " 3". The handlers compare
            ' against this spaced form, so a value passed with its own leading space would become
            ' "  3" and match no case.
            cboCLASSE.Text = " " & value
        End Set
    End Property

    <ComponentModel.Category("z Nuove Proprietà")> _
    <ComponentModel.Description("Categoria dei Lavori")> Public Property Categoria() As String
        Get
            Return cboCATEGORIA.Text.Replace(" ", "")
        End Get
        Set(ByVal value As String)
            cboCATEGORIA.Text = " " & value
        End Set
    End Property

    ''' <summary>
    ''' Joins both parts, so class " 7" with category " c" reads "7/c". Classes 5 and 8, whose
    ''' category list holds only a blank placeholder, read as the class alone, such as "5".
    ''' </summary>
    <ComponentModel.Category("z Nuove Proprietà")> _
    <ComponentModel.Description("Classe/Categoria dei Lavori")> Public Property Classifica() As String
        Get
            ' The test is on the raw spaced text, so it recognises only exactly " 5" and " 8".
            If cboCLASSE.Text = " 5" OrElse cboCLASSE.Text = " 8" Then
                Return cboCLASSE.Text.Replace(" ", "")
            Else
                Return cboCLASSE.Text.Replace(" ", "") & "/" & cboCATEGORIA.Text.Replace(" ", "")
            End If
        End Get
        Set(ByVal value As String)
            ' Class goes first because selecting it rebuilds the category list and resets it to
            ' its first entry. Setting the category first would lose it. The first and last
            ' characters are used, so "1/a" gives " 1" and " a". A class given alone, such as "5",
            ' keeps the category its list starts with. An empty value makes Substring throw.
            cboCLASSE.Text = " " & value.Substring(0, 1)
            If value.Length > 1 Then cboCATEGORIA.Text = " " & value.Substring(value.Length - 1, 1)
        End Set
    End Property


    ''' <summary>
    ''' Raised from both combos' TextChanged handlers with the control itself as sender. One
    ''' Classifica assignment can therefore raise it several times: for the class text, for the
    ''' category reset while the list is rebuilt, and for the category letter. Listeners may see an
    ''' intermediate pair, such as the new class with category a.
    ''' </summary>
    Public Event ClasseCategoriaCambiata(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region "Eventi"

    ''' <summary>
    ''' Runs whenever the class selection changes, including through the Classe and Classifica
    ''' setters. The category controls are made visible first so that leaving class 5 or 8 brings
    ''' them back; the category handler hides them again if the new class has no categories.
    ''' </summary>
    Private Sub cboCLASSE_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboCLASSE.SelectedIndexChanged
        ' Clearing drops the old selection and leaves the index at -1, so the assignment of index
        ' 0 at the end is always a change and triggers the category handler.
        Me.cboCATEGORIA.Items.Clear()
        Me.lbCATEGORIA.Visible = True
        Me.cboCATEGORIA.Visible = True
        Me.BoxdiTestoCATEGORIA.Visible = True

        ' Each case must offer exactly the letters that have a description in the table and a
        ' matching branch in the category handler. For example, class 6 lists a and b, which map
        ' to columns 1 and 2 of row 6.
        Select Case cboCLASSE.Text
            Case " 1"
                Me.cboCATEGORIA.Items.Add(" a")
                Me.cboCATEGORIA.Items.Add(" b")
                Me.cboCATEGORIA.Items.Add(" c")
                Me.cboCATEGORIA.Items.Add(" d")
                Me.cboCATEGORIA.Items.Add(" e")
                Me.cboCATEGORIA.Items.Add(" f")
                Me.cboCATEGORIA.Items.Add(" g")
                Me.BoxdiTestoCLASSE.Text = sNomeClassi(1, 0)
            Case " 2"
                Me.cboCATEGORIA.Items.Add(" a")
                Me.cboCATEGORIA.Items.Add(" b")
                Me.cboCATEGORIA.Items.Add(" c")
                Me.BoxdiTestoCLASSE.Text = sNomeClassi(2, 0)
            Case " 3"
                Me.cboCATEGORIA.Items.Add(" a")
                Me.cboCATEGORIA.Items.Add(" b")
                Me.cboCATEGORIA.Items.Add(" c")
                Me.BoxdiTestoCLASSE.Text = sNomeClassi(3, 0)
            Case " 4"
                Me.cboCATEGORIA.Items.Add(" a")
                Me.cboCATEGORIA.Items.Add(" b")
                Me.cboCATEGORIA.Items.Add(" c")
                Me.BoxdiTestoCLASSE.Text = sNomeClassi(4, 0)
            ' Classes 5 and 8 get a single item of two spaces so that the combo still has an entry
            ' at index 0. The category handler then hides the category controls, and the
            ' properties read this item as empty.
            Case " 5"
                Me.cboCATEGORIA.Items.Add("  ")
                Me.BoxdiTestoCLASSE.Text = sNomeClassi(5, 0)
            Case " 6"
                Me.cboCATEGORIA.Items.Add(" a")
                Me.cboCATEGORIA.Items.Add(" b")
                Me.BoxdiTestoCLASSE.Text = sNomeClassi(6, 0)
            Case " 7"
                Me.cboCATEGORIA.Items.Add(" a")
                Me.cboCATEGORIA.Items.Add(" b")
                Me.cboCATEGORIA.Items.Add(" c")
                Me.BoxdiTestoCLASSE.Text = sNomeClassi(7, 0)
            Case " 8"
                Me.cboCATEGORIA.Items.Add("  ")
                Me.BoxdiTestoCLASSE.Text = sNomeClassi(8, 0)
            Case " 9"
                Me.cboCATEGORIA.Items.Add(" a")
                Me.cboCATEGORIA.Items.Add(" b")
                Me.cboCATEGORIA.Items.Add(" c")
                Me.BoxdiTestoCLASSE.Text = sNomeClassi(9, 0)
            ' Any other text, such as an empty or unrecognised class, falls back to the list and
            ' description of class 1, the same fallback the category handler uses.
            Case Else
                Me.cboCATEGORIA.Items.Add(" a")
                Me.cboCATEGORIA.Items.Add(" b")
                Me.cboCATEGORIA.Items.Add(" c")
                Me.cboCATEGORIA.Items.Add(" d")
                Me.cboCATEGORIA.Items.Add(" e")
                Me.cboCATEGORIA.Items.Add(" f")
                Me.cboCATEGORIA.Items.Add(" g")
                Me.BoxdiTestoCLASSE.Text = sNomeClassi(1, 0)
        End Select

        ' Selecting the first entry always resets the category to a, or to the blank placeholder.
        ' The resulting index change runs the category handler, which fills or hides the category
        ' description.
        Me.cboCATEGORIA.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Looks up the selected category's description by class row and letter column, with a to g
    ''' giving columns 1 to 7. For example, class " 4" with " b" shows sNomeClassi(4, 2). A letter
    ''' with no branch for the current class leaves the text box unchanged.
    ''' </summary>
    Private Sub cboCATEGORIA_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboCATEGORIA.SelectedIndexChanged

        ' Visibility is reset on each call so that only the class 5 and 8 branches below can end
        ' with the category controls hidden.
        Me.lbCATEGORIA.Visible = True
        Me.cboCATEGORIA.Visible = True
        Me.BoxdiTestoCATEGORIA.Visible = True

        Select Case cboCLASSE.Text
            Case " 1"
                Select Case cboCATEGORIA.Text
                    Case " a"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 1)
                    Case " b"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 2)
                    Case " c"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 3)
                    Case " d"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 4)
                    Case " e"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 5)
                    Case " f"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 6)
                    Case " g"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 7)
                End Select
            Case " 2"
                Select Case cboCATEGORIA.Text
                    Case " a"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(2, 1)
                    Case " b"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(2, 2)
                    Case " c"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(2, 3)
                End Select
            Case " 3"
                Select Case cboCATEGORIA.Text
                    Case " a"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(3, 1)
                    Case " b"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(3, 2)
                    Case " c"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(3, 3)
                End Select
            Case " 4"
                Select Case cboCATEGORIA.Text
                    Case " a"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(4, 1)
                    Case " b"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(4, 2)
                    Case " c"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(4, 3)
                End Select
            ' The description is cleared before the controls are hidden, so no text from the
            ' previous class remains behind them.
            Case " 5"
                Me.BoxdiTestoCATEGORIA.Text = Nothing
                Me.lbCATEGORIA.Visible = False
                Me.cboCATEGORIA.Visible = False
                Me.BoxdiTestoCATEGORIA.Visible = False
            Case " 6"
                Select Case cboCATEGORIA.Text
                    Case " a"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(6, 1)
                    Case " b"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(6, 2)
                End Select
            Case " 7"
                Select Case cboCATEGORIA.Text
                    Case " a"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(7, 1)
                    Case " b"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(7, 2)
                    Case " c"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(7, 3)
                End Select
            ' Handled the same way as class 5, since row 8 has no category descriptions either.
            Case " 8"
                Me.BoxdiTestoCATEGORIA.Text = Nothing
                Me.lbCATEGORIA.Visible = False
                Me.cboCATEGORIA.Visible = False
                Me.BoxdiTestoCATEGORIA.Visible = False
            Case " 9"
                Select Case cboCATEGORIA.Text
                    Case " a"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(9, 1)
                    Case " b"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(9, 2)
                    Case " c"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(9, 3)
                End Select
            ' Unrecognised class text reads row 1, which matches the class handler loading class
            ' 1's seven letters in that case.
            Case Else
                Select Case cboCATEGORIA.Text
                    Case " a"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 1)
                    Case " b"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 2)
                    Case " c"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 3)
                    Case " d"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 4)
                    Case " e"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 5)
                    Case " f"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 6)
                    Case " g"
                        Me.BoxdiTestoCATEGORIA.Text = sNomeClassi(1, 7)
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Forwards every change of the class text to hosts, whether it comes from a list selection or
    ''' from code setting Text.
    ''' </summary>
    Private Sub cboCLASSE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCLASSE.TextChanged
        RaiseEvent ClasseCategoriaCambiata(Me, e)
    End Sub

    ''' <summary>
    ''' Category changes use the same event, so hosts cannot tell from it which part changed. They
    ''' read Classe, Categoria or Classifica to get the new state.
    ''' </summary>
    Private Sub cboCATEGORIA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCATEGORIA.TextChanged
        RaiseEvent ClasseCategoriaCambiata(Me, e)
    End Sub


#End Region

#Region "Funzioni Private"

    ''' <summary>
    ''' Fills the description table in place, the array being the field passed from the constructor.
    ''' Row and column positions must match the indexes used by both handlers, and each text begins
    ''' with the class number or category letter of its slot.
    ''' </summary>
    Private Sub AssegnaDenominazioniClassi(ByRef Denominazioni(,) As String)
        'Inserisco il Testo per la Classificazione Standard
        Denominazioni(1, 0) = "1 - COSTRUZIONI RURALI , INDUSTRIALI , CIVILI , ARTISTICHE E DECORATIVE."
        Denominazioni(2, 0) = "2 - IMPIANTI INDUSTRIALI COMPLETI e cioè macchinario , apparecchi,  servizi generali ed annessi, necessari allo svolgimento dell'industria  e  comprese i  fabbricati , quando  questi siano  parte  integrante del macchinario e dei dispositivi industriali."
        Denominazioni(3, 0) = "3 - IMPIANTI DI SERVIZI GENERALI interni a stabilimenti industriali od a costruzioni o gruppi di costruzioni civili, e cioe' macchinario, apparecchi ed annessi non strettamente legati al diagramma tecnico e non facenti parti di opere complessivamente considerate nelle precedenti classi."
        Denominazioni(4, 0) = "4 - IMPIANTI ELETTRICI."
        ' Row 5 receives only its column 0 text, because the handlers never show a category for
        ' this class.
        Denominazioni(5, 0) = "5 - MACCHINE ISOLATE E LORO PARTI."
        Denominazioni(6, 0) = "6 - FERROVIE E STRADE."
        Denominazioni(7, 0) = "7 - BONIFICHE, IRRIGAZIONI, IMPIANTI IDRAULICI per  produzione  di energia elettrica e per forza motrice, OPERE PORTUALI E DI NAVIGAZIONE INTERNA SISTEMAZIONE  DI CORSI  D'ACQUA E DI BACINI MONTANI , opere analoghe , escluse le opere d'arte di importanza da computarsi a parte."
        ' Like row 5, row 8 has only a class description, and its category columns stay Nothing.
        Denominazioni(8, 0) = "8 - IMPIANTI PER PROVVISTA , CONDOTTA , DISTRIBUZIONE D'ACQUA -  FOGNATURE URBANE."
        Denominazioni(9, 0) = "9 - PONTI , MANUFATTI ISOLATI, STRUTTURE SPECIALI."

        'Inserisco il Testo per la Classificazione ALLEGATO A
        Denominazioni(1, 1) = "a - Costruzioni  informate a grande semplicita', fabbricati rurali, magazzini , edifici industriali semplici e senza particolari esigenze tecniche, capannoni, baracche , edifici provvisori senza importanza e simili. Solai in  cemento armato o solettoni in laterizi per case di abitazione appogiate su muraturea ordinarie per portate normali fino a 5 metri."
        Denominazioni(1, 2) = "b - Edifici industriali di importanza costruttiva corrente. Edifici rurali di importanza speciale. Scuole, piccoli ospedali, case popolari prigioni, macelli,cimiteri,mercati, stazioni e simili qualora siano di media importanza, organismi costruttivi in metallo."
        Denominazioni(1, 3) = "c - Edifici di cui alla lettera b) quando siano di importanza maggiore, scuole importanti ed istituti superiori, bagni e costruzioni di caratere  sportivo, edifici di abitazione civile e di commercio, villini semplici e simili."
        Denominazioni(1, 4) = "d - Palazzi e case signorili , ville e villini signorili, giardini, palazzi pubblici importanti, teatri, cinema, chiese, banche,alberghi, edifici provvisori di carattere decorativo , serre ornamentali, ed in genere tutti gli edifici di  rilevante importanza tecnica ed architettonica. Costruzioni industriali con caratteristiche speciali e di peculiare importanza tecnica. Restauri artistici e piani regolatori parziali."
        Denominazioni(1, 5) = "e - Costruzioni di carattere prettamente artistico e monumentale. Chioschi ,padiglioni, fontane, altari, monumenti commemorativi, costruzioni funerarie. Decorazione esterna o interna ed arredamento di edifici  e di ambienti. Disegno di mobili, opere artistiche in metallo, in vetro, ecc."
        Denominazioni(1, 6) = "f - Struture o parti di strutture complesse in cemento armato."
        Denominazioni(1, 7) = "g - Strutture o parti di strutture in  cemento armato  richiedente speciale studio tecnico, ivi comprese le strutture antisismiche."
        Denominazioni(2, 1) = "a - Impianti per le industrie molitorie, cartarie ,alimentari, delle fibbre tessili naturali, del legno del cuoio e simili."
        Denominazioni(2, 2) = "b - Impianti dell'industria chimica inorganica, della preparazione e distillazione  dei combustibili, impianti siderurgici, officine meccaniche , cantieri navali , fabbriche di cemento, calce, laterizi, vetrerie e ceramiche, impinti per l'industria della fermentazione, chimico alimentari , tintorie."
        Denominazioni(2, 3) = "c - Impianti  dell'industria chimica  organica , della piccola industria chimica speciale, impianti di metallurgia ( esclusi  quelli relativi al ferro ), impianti per la preparazione ed il trattamento dei minerali perla sistemazione e coltivazione di cave e miniere."
        Denominazioni(3, 1) = "a - Impianti  per la produzione e distribuzione del vapore, dell'energia elettrica e della forza motrice, per l'approviggionamento, la preparazione e la distribuzione di acqua  nell'interno di edifici o per scopi industriali, impianti sanitari, impianti di fognatura domestica od industriale ed opere relative al trattamento delle acque di rifiuto."
        Denominazioni(3, 2) = "b - Impianti per la produzione e la  distribuzione del freddo , dell' aria compressa, del vuoto impianti di riscaldamento, di inumidimento e ventilazione , trasporti meccanici."
        Denominazioni(3, 3) = "c - Impianti di illuminazione, telefoni, segnalazioni, controlli, ecc."
        Denominazioni(4, 1) = "a - Impianti termoelettrici , impianti dell'elettrochimica e della elettrometallurgia."
        Denominazioni(4, 2) = "b - Centrali idroelettriche, stazioni di trasformazione e di  conversione,impianti di trazione elettrica."
        Denominazioni(4, 3) = "c - Impianti di  linee e reti  per trasmissione e distribuzione di energia elettrica, telegrafia, telefonia, radiotelegrafia e radiotelefonia."
        ' Row 6 fills only columns 1 and 2, matching the two letters the class handler offers for
        ' class 6.
        Denominazioni(6, 1) = "a - Strade ordinarie , linee tramviarie e strade ferrate in pianura e collina, escluse le opere d'arte di importanza da compensarsi a parte."
        Denominazioni(6, 2) = "b - Strade ordinarie, linee tramviarie e ferrovie di montagna o comunque con  particolari difficolta' di studio, escluse le opere d'arte di importanza e le stazioni di tipi speciali, da compensarsi a parte. Impianti teleferici e funicolari."
        Denominazioni(7, 1) = "a - Bonifiche ed irrigazioni e deflusso naturale , sistemazione  di corsi d'acqua e di bacini montani."
        Denominazioni(7, 2) = "b - Bonifiche ed irrigazioni con sollevamento meccanico di acqua( esclusi i macchinari). Derivazioni di acqua per forza motrice, e produzione di energia elettrica."
        Denominazioni(7, 3) = "c - Opere di navigazione interna e portuali."
        ' Row 9 fills columns 1 to 3, the same three letters listed for class 9 in the class
        ' handler and mapped in the category handler.
        Denominazioni(9, 1) = "a - Ponti di muratura o di legname, costruzioni ed edifici per opere idrauliche, strutture in legno o metallo di tipo ordinari."
        Denominazioni(9, 2) = "b - Dighe, conche. elevatori.  Ponti di ferro.  Opere  metalliche  di tipo speciale di notevole im[ortanza costruttiva e richiedenti calcolazioni particolari."
        Denominazioni(9, 3) = "c - Gallerie, opere sotterranee e subacquee, fondazioni speciali."
    End Sub

#End Region

End Class
