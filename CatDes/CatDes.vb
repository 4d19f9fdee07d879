''' <summary>
''' Provides a user control for picking a category (letters a to i) and a destination number within
''' it, and a complexity value whose allowed range depends on that pair. Choosing a category refills
''' the destination combo and shows the category description. Choosing a destination shows its
''' description, sets the complexity spinner's minimum and maximum, and brings the previous value
''' into the new range. Combo items are stored with a leading space; the setters add it and the
''' getters strip it. The descriptions array must be filled before any selection, and every text or
''' value change is passed to the host as an event.
''' </summary>
<System.Drawing.ToolboxBitmap("CatDes.bmp")> _
Public Class CatDes

    'Dichiarazione dell'array che contiene tutte le stringhe con le definizioni delle categorie
    Dim sNomeClassi(9, 8) As String

    ''' <summary>
    ''' The descriptions are loaded before the default is applied because the default selects a
    ''' category and a destination, and the selection handlers read sNomeClassi to fill the labels.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Inizializzazione delle stringhe delle denomazioni
        AssegnaDenominazioniClassi(sNomeClassi)

        ' Imposta il valore predefinito a 'a/1'
        CategoriaDestinazione = "a/1"
    End Sub

    ' Proprietà Categoria
    <System.ComponentModel.Category("z Nuove Proprietà")> _
    <System.ComponentModel.Description("Categoria dell'Opera")> _
    Public Property Categoria() As String
        Get
            ' Il programma da la possibilità di lasciare vuoto il valore di categoria in dialogo: nel caso di nessun selezione, quindi, senza il TRIM, al posto del vuoto, bisognerebbe assegnare uno spazio
            Return CboCategoria.Text.Replace(" ", "")
        End Get
        Set(value As String)
            ' The combo items are stored as " a", " b" and so on, so the space is added to match
            ' them; for example "c" becomes " c", which the category handler's Case " c"
            ' recognises. The getter removes every space, so " c" reads back as "c" and an empty
            ' combo reads back as "".
            CboCategoria.Text = " " & value
        End Set
    End Property

    ' Proprietà Destinazione 
    <System.ComponentModel.Category("z Nuove Proprietà")> _
    <System.ComponentModel.Description("Destinazione dell'Opera")> _
    Public Property Destinazione() As String
        Get
            ' Il programma da la possibilità di lasciare vuoto il valore di destinazione in dialogo: nel caso di nessun selezione, quindi, senza il TRIM, al posto del vuoto, bisognerebbe assegnare uno spazio
            Return cboDestinazione.Text.Replace(" ", "")
        End Get
        Set(value As String)
            ' The space matches the " 1", " 2" items added by the category handler; for example
            ' "3" becomes " 3". The getter strips spaces, so an empty combo returns "".
            cboDestinazione.Text = " " & value
        End Set
    End Property

    ' Proprietà CategoriaDestinazione
    <System.ComponentModel.Category("z Nuove Proprietà")> _
    <System.ComponentModel.Description("Categoria/Destinazione dell'Opera")> _
    Public Property CategoriaDestinazione() As String
        Get
            'It delivers a string formatted as categoria/Destinazione
            'To do this, it was not better to manipulate strings from the LblTesto.Text, since they contain the title
            'is to manipulate the contents from the 2 combos
            If CboCategoria.Text <> "" And cboDestinazione.Text <> "" Then
                ' Both combos must hold text; for example " a" and " 3" give "a/3". The test uses
                ' the raw Text with its leading space, so it sees the stored text, not the
                ' stripped value.
                Return CboCategoria.Text.Replace(" ", "") & "/" & cboDestinazione.Text.Replace(" ", "")
            Else
                ' A single space, not an empty string, is returned when either combo is empty.
                Return " "
            End If
        End Get
        Set(value As String)
            'The routine accepts a string formatted as categoria/Destinazione
            'to do this accepts a string of 3 char: "a/1" and "b/1" as well as "d/1"
            CboCategoria.Text = " " & value.Substring(0, 1)
            ' Only the first character is used as the category and only the last as the
            ' destination, so "a/1" gives " a" and " 1" and the middle character is ignored. A
            ' one-character value such as "b" puts " b" in both combos. An empty value throws,
            ' because Substring(0, 1) needs at least one character. The category is set first; if
            ' that changes the selection, its handler rebuilds the destination list, and the
            ' destination assignment then overrides the handler's default first item.
            cboDestinazione.Text = " " & value.Substring(value.Length - 1, 1)
        End Set
    End Property

    ' Proprietà TCategoria
    <System.ComponentModel.Category("z Nuove Proprietà")> _
    <System.ComponentModel.Description("Testo Categoria dell'Opera")> _
    Public ReadOnly Property TCategoria() As String
        Get
            ' Si trasmette al programma solo la parte descrittiva della categoria , non il codice 'Classe"
            If LblTestoCategoria.Text.Length >= 4 Then
                ' Label texts have the form "a - EDILIZIA."; Substring(3) starts at the space
                ' after the hyphen, so the result is " EDILIZIA." with its leading space. Shorter
                ' text returns a single space.
                Return LblTestoCategoria.Text.Substring(3)
            Else
                Return " "
            End If
        End Get
    End Property

    ' Proprietà TDestinazione
    <System.ComponentModel.Category("z Nuove Proprietà")> _
    <System.ComponentModel.Description("Testo Destinazione dell'Opera")> _
    Public ReadOnly Property TDestinazione() As String
        Get
            ' Si trasmette al programma solo la parte descrittiva della destinazione, non il codice "Classe"
            If LblTestoDestinazione.Text.Length >= 4 Then
                ' For example "1 - Manutenzione." becomes " Manutenzione.", keeping its leading
                ' space; text under four characters returns a single space.
                Return LblTestoDestinazione.Text.Substring(3)
            Else
                Return " "
            End If
        End Get
    End Property

    ' Proprietà Complessità
    <System.ComponentModel.Category("z Nuove Proprietà")> _
    <System.ComponentModel.Description("Grado di complessità dell'Opera")> _
    Public Property Complessita() As Double
        Get
            ' The spinner holds a Decimal; it is converted to Double for callers.
            Return CDbl(NumericUpDown1.Value)
        End Get
        Set(value As Double)
            ' The value is clamped rather than assigned directly, because NumericUpDown rejects a
            ' Value outside Minimum..Maximum. For example, with the a/1 range of 0.7 to 1 a
            ' request of 1.5 stores 1, and 0.5 stores 0.7.
            If (value < NumericUpDown1.Minimum) Then
                NumericUpDown1.Value = NumericUpDown1.Minimum
            ElseIf (value > NumericUpDown1.Maximum) Then
                NumericUpDown1.Value = NumericUpDown1.Maximum
            Else
                ' The Double is converted to the spinner's Decimal on assignment.
                NumericUpDown1.Value = value
            End If
        End Set
    End Property

    ' Definizione dell'evento per gestire la variazione della categoria destinazione
    Public Event CategoriaDestinazioneCambiata(ByVal sender As Object, ByVal e As System.EventArgs)

    ' Definizione dell'evento per gestire la variazione del grado di complessita'
    Public Event ComplessitaCambiata(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Rebuilds the destination list for the chosen category and shows its description from row 1
    ''' to 9, column 0, of sNomeClassi. It matches the stored text with its leading space, so " a"
    ''' works and "a" falls to Case Else. It ends by selecting the first destination, which runs the
    ''' destination handler for the new category.
    ''' </summary>
    Private Sub CboCategoria_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CboCategoria.SelectedIndexChanged

        ' Prima dell'assegnazione delle classi devono essere rimosse quelle gia' presenti.
        cboDestinazione.Items.Clear()

        ' Assegna le classi in funzione della categoria scelta, e assegna la descrizione della categoria
        Select Case CboCategoria.Text
            ' Category " a" has eight destinations, matching the eight texts in row 1 of
            ' sNomeClassi.
            Case " a" : cboDestinazione.Items.Add(" 1") : cboDestinazione.Items.Add(" 2") : cboDestinazione.Items.Add(" 3") : cboDestinazione.Items.Add(" 4") : cboDestinazione.Items.Add(" 5") : cboDestinazione.Items.Add(" 6") : cboDestinazione.Items.Add(" 7") : cboDestinazione.Items.Add(" 8") : LblTestoCategoria.Text = sNomeClassi(1, 0)
            Case " b" : cboDestinazione.Items.Add(" 1") : cboDestinazione.Items.Add(" 2") : cboDestinazione.Items.Add(" 3") : LblTestoCategoria.Text = sNomeClassi(2, 0)
            Case " c" : cboDestinazione.Items.Add(" 1") : cboDestinazione.Items.Add(" 2") : cboDestinazione.Items.Add(" 3") : cboDestinazione.Items.Add(" 4") : cboDestinazione.Items.Add(" 5") : cboDestinazione.Items.Add(" 6") : LblTestoCategoria.Text = sNomeClassi(3, 0)
            Case " d" : cboDestinazione.Items.Add(" 1") : cboDestinazione.Items.Add(" 2") : cboDestinazione.Items.Add(" 3") : cboDestinazione.Items.Add(" 4") : LblTestoCategoria.Text = sNomeClassi(4, 0)
            Case " e" : cboDestinazione.Items.Add(" 1") : cboDestinazione.Items.Add(" 2") : LblTestoCategoria.Text = sNomeClassi(5, 0)
            Case " f" : cboDestinazione.Items.Add(" 1") : cboDestinazione.Items.Add(" 2") : cboDestinazione.Items.Add(" 3") : LblTestoCategoria.Text = sNomeClassi(6, 0)
            Case " g" : cboDestinazione.Items.Add(" 1") : cboDestinazione.Items.Add(" 2") : cboDestinazione.Items.Add(" 3") : cboDestinazione.Items.Add(" 4") : LblTestoCategoria.Text = sNomeClassi(7, 0)
            Case " h" : cboDestinazione.Items.Add(" 1") : cboDestinazione.Items.Add(" 2") : cboDestinazione.Items.Add(" 3") : cboDestinazione.Items.Add(" 4") : LblTestoCategoria.Text = sNomeClassi(8, 0)
            ' Category " i" has a single destination, matching the one entry in row 9.
            Case " i" : cboDestinazione.Items.Add(" 1") : LblTestoCategoria.Text = sNomeClassi(9, 0)
            ' Any unmatched text, including empty text or a letter without its leading space, gets
            ' the list and description of category " a", but the combo text itself is left
            ' unchanged, so Categoria still returns what was typed.
            Case Else : cboDestinazione.Items.Add(" 1") : cboDestinazione.Items.Add(" 2") : cboDestinazione.Items.Add(" 3") : cboDestinazione.Items.Add(" 4") : cboDestinazione.Items.Add(" 5") : cboDestinazione.Items.Add(" 6") : cboDestinazione.Items.Add(" 7") : cboDestinazione.Items.Add(" 8") : LblTestoCategoria.Text = sNomeClassi(1, 0)
                ' In caso di valore inesistente viene assunta la categoria " a"
        End Select

        ' Imposta l'indice iniziale delle Classi
        cboDestinazione.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Sets the destination description and the allowed complexity range for the current
    ''' category/destination pair, then restores the earlier complexity if it fits or clamps it to
    ''' the nearest limit.
    ''' </summary>
    Private Sub cboDestinazione_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboDestinazione.SelectedIndexChanged

        'Salva il valore della complessita' prima della modifica delle classi. Questo valore diverra' il default in caso di cambiamento di categorie e part. complessita'
        Dim vDefaultComplessita As Decimal = NumericUpDown1.Value

        ' Seleziona i valori in funzione dei Campi (Categoria-Classe)
        Select Case CboCategoria.Text

                ' Campi della Categoria " a" ------

            Case " a"
                ' A destination that matches no Case leaves the label and the spinner range as
                ' they were.
                Select Case cboDestinazione.Text
                    Case " 1" : LblTestoDestinazione.Text = sNomeClassi(1, 1) : NumericUpDown1.Minimum = 0.7 : NumericUpDown1.Maximum = 1
                    Case " 2" : LblTestoDestinazione.Text = sNomeClassi(1, 2) : NumericUpDown1.Minimum = 1 : NumericUpDown1.Maximum = 1.3
                    Case " 3" : LblTestoDestinazione.Text = sNomeClassi(1, 3) : NumericUpDown1.Minimum = 0.7 : NumericUpDown1.Maximum = 1.3
                    Case " 4" : LblTestoDestinazione.Text = sNomeClassi(1, 4) : NumericUpDown1.Minimum = 1 : NumericUpDown1.Maximum = 1.3
                    Case " 5" : LblTestoDestinazione.Text = sNomeClassi(1, 5) : NumericUpDown1.Minimum = 1 : NumericUpDown1.Maximum = 1.3
                    Case " 6" : LblTestoDestinazione.Text = sNomeClassi(1, 6) : NumericUpDown1.Minimum = 0.7 : NumericUpDown1.Maximum = 1.3
                    Case " 7" : LblTestoDestinazione.Text = sNomeClassi(1, 7) : NumericUpDown1.Minimum = 1 : NumericUpDown1.Maximum = 1.3
                    ' a/8 is the only destination of category " a" whose range starts above 1, at
                    ' 1.3 to 1.6.
                    Case " 8" : LblTestoDestinazione.Text = sNomeClassi(1, 8) : NumericUpDown1.Minimum = 1.3 : NumericUpDown1.Maximum = 1.6
                End Select

                ' Campi della Categoria " b" ------

            Case " b"
                Select Case cboDestinazione.Text
                    Case " 1" : LblTestoDestinazione.Text = sNomeClassi(2, 1) : NumericUpDown1.Minimum = 0.8 : NumericUpDown1.Maximum = 1
                    Case " 2" : LblTestoDestinazione.Text = sNomeClassi(2, 2) : NumericUpDown1.Minimum = 1 : NumericUpDown1.Maximum = 1.2
                    Case " 3" : LblTestoDestinazione.Text = sNomeClassi(2, 3) : NumericUpDown1.Minimum = 1.2 : NumericUpDown1.Maximum = 1.3
                End Select

                ' Campi della Categoria " c" ------

            Case " c"
                Select Case cboDestinazione.Text
                    Case " 1" : LblTestoDestinazione.Text = sNomeClassi(3, 1) : NumericUpDown1.Minimum = 0.8 : NumericUpDown1.Maximum = 1.1
                    Case " 2" : LblTestoDestinazione.Text = sNomeClassi(3, 2) : NumericUpDown1.Minimum = 1.1 : NumericUpDown1.Maximum = 1.3
                    ' Destinations of " c" do not rise in order; for example c/3 has 0.6 to 0.8,
                    ' below c/2's 1.1 to 1.3.
                    Case " 3" : LblTestoDestinazione.Text = sNomeClassi(3, 3) : NumericUpDown1.Minimum = 0.6 : NumericUpDown1.Maximum = 0.8
                    Case " 4" : LblTestoDestinazione.Text = sNomeClassi(3, 4) : NumericUpDown1.Minimum = 0.8 : NumericUpDown1.Maximum = 1.2
                    Case " 5" : LblTestoDestinazione.Text = sNomeClassi(3, 5) : NumericUpDown1.Minimum = 0.6 : NumericUpDown1.Maximum = 0.9
                    Case " 6" : LblTestoDestinazione.Text = sNomeClassi(3, 6) : NumericUpDown1.Minimum = 0.9 : NumericUpDown1.Maximum = 1.1
                End Select

                ' Campi della Categoria " d" ------

            Case " d"
                Select Case cboDestinazione.Text
                    Case " 1" : LblTestoDestinazione.Text = sNomeClassi(4, 1) : NumericUpDown1.Minimum = 0.4 : NumericUpDown1.Maximum = 0.5
                    Case " 2" : LblTestoDestinazione.Text = sNomeClassi(4, 2) : NumericUpDown1.Minimum = 0.5 : NumericUpDown1.Maximum = 0.7
                    Case " 3" : LblTestoDestinazione.Text = sNomeClassi(4, 3) : NumericUpDown1.Minimum = 0.7 : NumericUpDown1.Maximum = 0.9
                    Case " 4" : LblTestoDestinazione.Text = sNomeClassi(4, 4) : NumericUpDown1.Minimum = 0.9 : NumericUpDown1.Maximum = 1
                End Select

                ' Campi della Categoria " e" ------

            Case " e"
                Select Case cboDestinazione.Text
                    Case " 1" : LblTestoDestinazione.Text = sNomeClassi(5, 1) : NumericUpDown1.Minimum = 0.4 : NumericUpDown1.Maximum = 0.6
                    Case " 2" : LblTestoDestinazione.Text = sNomeClassi(5, 2) : NumericUpDown1.Minimum = 0.6 : NumericUpDown1.Maximum = 0.8
                End Select

                ' Campi della Categoria " f" ------

            Case " f"
                Select Case cboDestinazione.Text
                    Case " 1" : LblTestoDestinazione.Text = sNomeClassi(6, 1) : NumericUpDown1.Minimum = 0.9 : NumericUpDown1.Maximum = 1.1
                    Case " 2" : LblTestoDestinazione.Text = sNomeClassi(6, 2) : NumericUpDown1.Minimum = 0.7 : NumericUpDown1.Maximum = 0.9
                    Case " 3" : LblTestoDestinazione.Text = sNomeClassi(6, 3) : NumericUpDown1.Minimum = 1.1 : NumericUpDown1.Maximum = 1.3
                End Select

                ' Campi della Categoria " g" ------

            Case " g"
                Select Case cboDestinazione.Text
                    Case " 1" : LblTestoDestinazione.Text = sNomeClassi(7, 1) : NumericUpDown1.Minimum = 0.8 : NumericUpDown1.Maximum = 1.2
                    Case " 2" : LblTestoDestinazione.Text = sNomeClassi(7, 2) : NumericUpDown1.Minimum = 0.7 : NumericUpDown1.Maximum = 1.1
                    Case " 3" : LblTestoDestinazione.Text = sNomeClassi(7, 3) : NumericUpDown1.Minimum = 0.9 : NumericUpDown1.Maximum = 1.3
                    Case " 4" : LblTestoDestinazione.Text = sNomeClassi(7, 4) : NumericUpDown1.Minimum = 0.8 : NumericUpDown1.Maximum = 1.3
                End Select

                ' Campi della Categoria " h" ------

            Case " h"
                Select Case cboDestinazione.Text
                    Case " 1" : LblTestoDestinazione.Text = sNomeClassi(8, 1) : NumericUpDown1.Minimum = 0.7 : NumericUpDown1.Maximum = 1.2
                    Case " 2" : LblTestoDestinazione.Text = sNomeClassi(8, 2) : NumericUpDown1.Minimum = 0.9 : NumericUpDown1.Maximum = 1.3
                    Case " 3" : LblTestoDestinazione.Text = sNomeClassi(8, 3) : NumericUpDown1.Minimum = 0.8 : NumericUpDown1.Maximum = 1.2
                    Case " 4" : LblTestoDestinazione.Text = sNomeClassi(8, 4) : NumericUpDown1.Minimum = 0.7 : NumericUpDown1.Maximum = 1.6
                End Select

                ' Campi della Categoria " i" ------

            Case " i"
                Select Case cboDestinazione.Text
                    Case " 1" : LblTestoDestinazione.Text = sNomeClassi(9, 1) : NumericUpDown1.Minimum = 0.8 : NumericUpDown1.Maximum = 1.5
                End Select

            ' The fallback mirrors category " a" row for row, matching the " a" list that the
            ' category handler builds for unknown text.
            Case Else
                Select Case cboDestinazione.Text
                    Case " 1" : LblTestoDestinazione.Text = sNomeClassi(1, 1)
                        NumericUpDown1.Minimum = 0.7 : NumericUpDown1.Maximum = 1
                    Case " 2" : LblTestoDestinazione.Text = sNomeClassi(1, 2)
                        NumericUpDown1.Minimum = 1 : NumericUpDown1.Maximum = 1.3
                    Case " 3" : LblTestoDestinazione.Text = sNomeClassi(1, 3)
                        NumericUpDown1.Minimum = 0.7 : NumericUpDown1.Maximum = 1.3
                    Case " 4" : LblTestoDestinazione.Text = sNomeClassi(1, 4)
                        NumericUpDown1.Minimum = 1 : NumericUpDown1.Maximum = 1.3
                    Case " 5" : LblTestoDestinazione.Text = sNomeClassi(1, 5)
                        NumericUpDown1.Minimum = 1 : NumericUpDown1.Maximum = 1.3
                    Case " 6" : LblTestoDestinazione.Text = sNomeClassi(1, 6)
                        NumericUpDown1.Minimum = 0.7 : NumericUpDown1.Maximum = 1.3
                    Case " 7" : LblTestoDestinazione.Text = sNomeClassi(1, 7)
                        NumericUpDown1.Minimum = 1 : NumericUpDown1.Maximum = 1.3
                    Case " 8" : LblTestoDestinazione.Text = sNomeClassi(1, 8)
                        NumericUpDown1.Minimum = 1.3 : NumericUpDown1.Maximum = 1.6
                End Select

        End Select

        ' Imposta la complessita' ai limiti minimi e massimi se il valore assunto e' fuori dall'intervallo
        ' E' necessario fare il confronto tra le variabili decimal, l'ambiente VB Net dice che non e' ammesso l'uso in istruzione "Select Case" del NumericControl.
        Select Case vDefaultComplessita
            ' The value saved before the limits changed is used, because NumericUpDown moves Value
            ' into the range whenever Minimum or Maximum is set. The range test is inclusive. For
            ' example, at 1.2 under a/2 (1 to 1.3), switching to a/1 (0.7 to 1) saves 1.2; 1.2 is
            ' above the maximum, so Case Else stores 1. Switching instead to a/3 (0.7 to 1.3)
            ' keeps 1.2.
            Case NumericUpDown1.Minimum To NumericUpDown1.Maximum : NumericUpDown1.Value = vDefaultComplessita
            ' For example, a saved 0.5 under d/2 becomes 0.8 when c/1 (0.8 to 1.1) is chosen.
            Case Is < NumericUpDown1.Minimum : NumericUpDown1.Value = NumericUpDown1.Minimum
            Case Else : NumericUpDown1.Value = NumericUpDown1.Maximum
        End Select
    End Sub
    ''' <summary>
    ''' Raised on every text change, including programmatic ones from the property setters. Me is
    ''' passed as sender so the host receives this control rather than the inner combo.
    ''' </summary>
    Private Sub CboCategoria_TextChanged(sender As Object, e As System.EventArgs) Handles CboCategoria.TextChanged
        RaiseEvent CategoriaDestinazioneCambiata(Me, e)
    End Sub

    ''' <summary>
    ''' The same event serves both combos, so one category change can raise it several times: once
    ''' for the category text and again as the destination list is rebuilt and its first item is
    ''' selected.
    ''' </summary>
    Private Sub cboDestinazione_TextChanged(sender As Object, e As System.EventArgs) Handles cboDestinazione.TextChanged
        RaiseEvent CategoriaDestinazioneCambiata(Me, e)
    End Sub

    ' Gestisce la variazione della necessita', per attivare l'operazione di salvataggio dei dati
    Private Sub NumericUpDown1_Cambiavalore(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Also raised when the destination handler clamps the value into a new range, so a
        ' destination change can raise this event without user input on the spinner.
        RaiseEvent ComplessitaCambiata(Me, e)
    End Sub

    ''' <summary>
    ''' Fills the descriptions table: rows 1 to 9 are categories a to i, column 0 holds the category
    ''' title, and columns 1 onward hold that category's destinations. Row 0 and any unused column
    ''' remain Nothing. Every text begins with its code, a space, a hyphen and a space, which
    ''' TCategoria and TDestinazione cut off with Substring(3).
    ''' </summary>
    Private Sub AssegnaDenominazioniClassi(ByRef Denominazioni(,) As String)

        ' Inserimento delle descrizioni delle categorie e delle classi nell'array Denominazioni(9,8) 
        Denominazioni(1, 0) = "a - EDILIZIA."
        Denominazioni(2, 0) = "b - STRUTTURE."
        Denominazioni(3, 0) = "c - IMPIANTI."
        Denominazioni(4, 0) = "d - VIABILITA."
        Denominazioni(5, 0) = "e - IDRAULICA."
        Denominazioni(6, 0) = "f - TECNOLOGIE DELL'INFORMAZIONE e DELLA COMUNICAZIONE."
        Denominazioni(7, 0) = "g - PAESAGGIO, AMBIENTE, NATURALIZZAZIONE."
        Denominazioni(8, 0) = "h - AGRICOLTURA e FORESTE, SICUREZZA ALIMENTARE."
        Denominazioni(9, 0) = "i - TERRITORIO E URBANISTICA."

        ' Row 1 has eight destinations, the same count as the items added for " a" and for the
        ' fallback.
        Denominazioni(1, 1) = "1 - insidiamenti produttivi per l'agricoltura, l'industria, l'artigianato - Depositi."
        Denominazioni(1, 2) = "2 - Industria alberghiera, turismo e commercio e servizi per la mobilità."
        Denominazioni(1, 3) = "3 - Residenza."
        Denominazioni(1, 4) = "4 - Sanità, istruzione, ricerca."
        Denominazioni(1, 5) = "5 - Cultura, vita sociale, sport e culto."
        Denominazioni(1, 6) = "6 - Sedi Amministrative, giudiziarie, delle forze dell'Ordina."
        Denominazioni(1, 7) = "7 - Arredi, forniture, aree esterne pertinenziali allestite."
        Denominazioni(1, 8) = "8 - Interventi su edifici e manufatti di rilevante interesse storico-artistico e monumentale."

        ' Three entries, matching the three destinations added for " b".
        Denominazioni(2, 1) = "1 - Strutture, opere infrastrutturali puntuali, verifiche non soggette ad azioni sismiche."
        Denominazioni(2, 2) = "2 - Strutture, opere infrastrutturali puntuali, verifiche soggette ad azioni sismiche."
        Denominazioni(2, 3) = "3 - Strutture speciali."

        ' Six entries, matching the six destinations added for " c".
        Denominazioni(3, 1) = "1 - Impianti meccanici a fluido a servizio delle costruzioni."
        Denominazioni(3, 2) = "2 - Impianti elettrici e speciali a servizio delle costruzioni - singole apparecchiature per laboratori e impianti pilota."
        Denominazioni(3, 3) = "3 - Impianti industriali - Impianti pilota e impianti di depurazione con ridotte problematiche tecniche - Discariche inerti."
        Denominazioni(3, 4) = "4 - Impianti industriali - Impianti pilota e impianti di depurazione complessi - Discariche con trattamenti e termovalorizzatori."
        Denominazioni(3, 5) = "5 - Opere elettriche per reti di trasmissione e distribuzione energia e segnali - Laboratori con ridotte problematiche tecniche."
        Denominazioni(3, 6) = "6 - Impianti per la produzione di energia - Laboratori complessi."

        ' Four entries, matching the four destinations added for " d".
        Denominazioni(4, 1) = "1 - Manutenzione."
        Denominazioni(4, 2) = "2 - Viabilità ordinaria."
        Denominazioni(4, 3) = "3 - Navigazione interna."
        Denominazioni(4, 4) = "4 - Viabilità speciale."

        ' Two entries, matching the two destinations added for " e".
        Denominazioni(5, 1) = "1 - Opere di bonifica e derivazioni."
        Denominazioni(5, 2) = "2 - Acquedotti e fognature."

        ' Three entries, matching the three destinations added for " f".
        Denominazioni(6, 1) = "1 - Sistemi informativi."
        Denominazioni(6, 2) = "2 - Sistemi e reti di telecomunicazione."
        Denominazioni(6, 3) = "3 - Sistemi elettronici ed automazione."

        ' Four entries, matching the four destinations added for " g".
        Denominazioni(7, 1) = "1 - Interventi di sistemazione naturalistica o paesaggistica."
        Denominazioni(7, 2) = "2 - Interventi del verde e opere per attività ricreativa o sportiva."
        Denominazioni(7, 3) = "3 - Interventi di recupero, riqualificazione ambientale."
        Denominazioni(7, 4) = "4 - Interventi di sfruttamento di cave e torbiere."

        ' Four entries, matching the four destinations added for " h".
        Denominazioni(8, 1) = "1 - Interventi di miglioramento e qualificazione della filiera forestale."
        Denominazioni(8, 2) = "2 - Interventi di miglioramento fondiario agrario e rurale; interventi di pianificazione alimentare."
        Denominazioni(8, 3) = "3 - Interventi per la valorizzazione delle filiere produttive agroalimentari e zootecniche; interventi di controllo - vigilanza alimentare."
        Denominazioni(8, 4) = "4 - Interventi per la valorizzazione della filiera naturalistica e faunistica."

        ' Row 9 has only column 1 filled; the " i" handler offers the single destination " 1".
        Denominazioni(9, 1) = "1 - Interventi di pianificazione."

    End Sub
End Class
