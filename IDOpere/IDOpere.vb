''' <summary>
''' A designer-built toolbox control that lets the user pick a work identifier code from a combo box
''' and shows the data stored for that code in a fixed in-memory table of 61 rows and 8 columns. The
''' constructor first fills the table through PopolaTabella, then loads the column 3 codes into the
''' combo in row order, so list position i always stands for table row i + 1. When the selection
''' changes, cboIDOpere_SelectedIndexChanged copies that row's other columns into labels. The
''' read-only properties return those label texts, and Complessita converts its label to a number.
''' Every change of the combo text, whether typed or selected, raises IDCambiato.
''' </summary>
<System.Drawing.ToolboxBitmap("IDOpere.bmp")> _
Public Class IDOpere

#Region " Dichiarazioni"
    ''' <summary>
    ''' Declared with upper bounds 61 and 8, so the array has 62 rows and 9 columns. Row 0 and
    ''' column 0 are never written or read, and rows 1 to 61 each hold one work type. Column 1 is
    ''' the category, 2 the functional destination and 3 the code shown in the combo. Columns 4 to 6
    ''' are the texts for lbl143, lbl71 and lbl91, 7 is the description and 8 is the complexity
    ''' degree as text. PopolaTabella fills every cell once in the constructor, and after that the
    ''' cells are only read.
    ''' </summary>
    Dim TavolaZ1(61, 8) As String
#End Region

#Region " Proprietà"
    ''' <summary>
    ''' Reads and writes the combo's free text rather than its selected item, so the value can be
    ''' any typed string and not only one of the 61 codes. Assigning a different value changes the
    ''' combo text and so raises IDCambiato through cboIDOpere_TextChanged.
    ''' </summary>
    <System.ComponentModel.Description("ID dell'Opera"), System.ComponentModel.Category("z Nuove Proprietà")> _
        Public Property ID() As String
        Get
            Return cboIDOpere.Text
        End Get
        Set(value As String)
            cboIDOpere.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the label text last written from column 1 by the selection handler. Typed text that
    ''' matches no list item leaves it unchanged, so it can describe a different code than ID
    ''' returns.
    ''' </summary>
    <System.ComponentModel.Description("Categoria dell'Opera"), System.ComponentModel.Category("z Nuove Proprietà")> _
    Public ReadOnly Property TCategoria() As String
        Get
            Return LblTestoCategoria.Text
        End Get
    End Property
    ''' <summary>
    ''' Returns the column 2 text copied by the selection handler, with the same staleness as
    ''' TCategoria when the typed text matches no item.
    ''' </summary>
    <System.ComponentModel.Description("Destinazione dell'Opera"), System.ComponentModel.Category("z Nuove Proprietà")> _
    Public ReadOnly Property TDestinazione() As String
        Get
            Return LblTestoDestinazione.Text

        End Get
    End Property
    ''' <summary>
    ''' Returns the column 7 description copied by the selection handler.
    ''' </summary>
    <System.ComponentModel.Description("Identificazione dell'Opera"), System.ComponentModel.Category("z Nuove Proprietà")> _
    Public ReadOnly Property TIdentificazione() As String
        Get
            Return lblIdentificazione.Text

        End Get
    End Property
    ''' <summary>
    ''' Reads the number back from the label instead of the table, so it always matches what the
    ''' user sees.
    ''' </summary>
    <System.ComponentModel.Description("Grado di complessità dell'Opera"), System.ComponentModel.Category("z Nuove Proprietà")> _
        Public ReadOnly Property Complessita() As Double
        Get
            ' Val always treats '.' as the decimal separator whatever the current culture, so the
            ' stored "1.20" becomes 1.2 even where the comma is the local separator. A label with
            ' no leading number yields 0 rather than an exception.
            Return Val(lblGC.Text)
        End Get
    End Property


#End Region

#Region " Eventi"


    ''' <summary>
    ''' Fires on any change of the combo text, so it covers typing, choosing a list item and
    ''' assigning ID. The control itself is the sender, and the combo's EventArgs are forwarded
    ''' unchanged. Only the SelectedIndexChanged handler refreshes the labels, so a subscriber that
    ''' reads the other properties after typed text may get values from the last selected row.
    ''' </summary>
    Public Event IDCambiato(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region " Gestioni Eventi"
    ''' <summary>
    ''' Turns the chosen list position into a table row and copies that row's columns into the
    ''' labels, which the public properties then read back.
    ''' </summary>
    Private Sub cboIDOpere_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboIDOpere.SelectedIndexChanged

        ' A negative index means no item is selected, for example after typing text that matches
        ' no code. Returning here leaves the labels showing the last selected row. It also matters
        ' because assigning -1 to the Byte on the next line would throw an OverflowException.
        If cboIDOpere.SelectedIndex < 0 Then Exit Sub
        ' Byte is wide enough because the list holds 61 items, so indexes run from 0 to 60.
        Dim i As Byte = cboIDOpere.SelectedIndex
        ' Items were added from row 1 upward, so list index i matches table row i + 1. For
        ' example, "S.01" is the 23rd item at index 22, so row 23 is read and the category shows
        ' "STRUTTURE". Column 3 is not copied because the combo already displays that code.
        LblTestoCategoria.Text = TavolaZ1(i + 1, 1)
        LblTestoDestinazione.Text = TavolaZ1(i + 1, 2)
        ' Columns 4, 5 and 6 go to lbl143, lbl71 and lbl91 in that order. Rows whose cell holds an
        ' empty string blank the label instead of keeping the previous text.
        lbl143.Text = TavolaZ1(i + 1, 4)
        lbl71.Text = TavolaZ1(i + 1, 5)
        lbl91.Text = TavolaZ1(i + 1, 6)
        lblIdentificazione.Text = TavolaZ1(i + 1, 7)
        ' Column 8 stays text here and becomes a number only when Complessita is read. For S.01
        ' the label becomes "0.70" and Complessita returns 0.7.
        lblGC.Text = TavolaZ1(i + 1, 8)

    End Sub
    Private Sub cboIDOpere_TextChanged(sender As System.Object, e As System.EventArgs) Handles cboIDOpere.TextChanged

        ' Raised on every text change, including each keystroke, without checking that the text is
        ' one of the table codes.
        RaiseEvent IDCambiato(Me, e)

    End Sub
#End Region

#Region " Procedure"
    ''' <summary>
    ''' The order of steps matters. InitializeComponent must run first so that the combo exists. The
    ''' table must then be filled before the loop reads column 3 into the list.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        PopolaTabella(TavolaZ1)
        ' Adds the codes strictly in row order, which sets up the rule that list index equals row
        ' minus one. The selection handler relies on that rule, so sorting, inserting or removing
        ' items would make it read the wrong row.
        For i As Byte = 1 To 61
            cboIDOpere.Items.Add(TavolaZ1(i, 3))
        Next
        ' This line and the next both put "E.01" into the combo, because row 1 of column 3 holds
        ' that code, and the second assignment finds the text already equal. Code outside the
        ' control can attach handlers only after construction, so it never receives any IDCambiato
        ' raised here.
        cboIDOpere.Text = TavolaZ1(1, 3)
        ID = "E.01"

    End Sub
    ''' <summary>
    ''' Fills all eight columns for rows 1 to 61.
    ''' </summary>
    Private Sub PopolaTabella(ByRef Cella As String(,))
        ' Every For loop below reuses Riga as its counter and sets its own start value, so the
        ' initial 1 does not affect them. Byte is enough because the highest row is 61.
        Dim Riga As Byte = 1

        ' Column 1 is written in contiguous blocks of rows. The block ends 22, 28, 41, 44, 49, 52,
        ' 58 and 61 line up with the code prefixes written in column 3: E, S, IA/IB, V, D, T, P
        ' and U. Moving a block boundary here needs the matching change to the codes.
        For Riga = 1 To 22 'EDILIZIA
            Cella(Riga, 1) = "EDILIZIA"
        Next

        For Riga = 23 To 28 'STRUTTURE
            Cella(Riga, 1) = "STRUTTURE"
        Next

        For Riga = 29 To 41 'IMPIANTI
            Cella(Riga, 1) = "IMPIANTI"
        Next

        For Riga = 42 To 44 'INFRASTRUTTURE PER LA MOBILITA'
            Cella(Riga, 1) = "INFRASTRUTTURE PER LA MOBILITÀ"
        Next

        For Riga = 45 To 49 'IDRAULICA
            Cella(Riga, 1) = "IDRAULICA"
        Next

        For Riga = 50 To 52 'TECNOLOGIE DELL'INFORMAZIONE e DELLA COMUNICAZIONE
            Cella(Riga, 1) = "TECNOLOGIE DELL'INFORMAZIONE e DELLA COMUNICAZIONE"
        Next

        For Riga = 53 To 58 'PAESAGGIO, AMBIENTE, NATURALIZZAZIONE, AGROALIMENTARE, ZOOTECNICA, RURALITà, FORESTE
            Cella(Riga, 1) = "PAESAGGIO, AMBIENTE, NATURALIZZAZIONE, AGROALIMENTARE, ZOOTECNICA, RURALITÀ, FORESTE"
        Next

        For Riga = 59 To 61 'TERRITORIO E URBANISTICA
            Cella(Riga, 1) = "TERRITORIO E URBANISTICA"
        Next

#Region " Destinazione Funzionale"

        ' Column 2 holds the functional destination. Rows of one subgroup share the same text: up
        ' to row 22 it is repeated as a literal, and from row 23 on it is copied from the cell
        ' just written.
        Cella(1, 2) = "Insidiamenti produttivi per l'agricoltura, l'industria, l'artigianato."
        Cella(2, 2) = "Insidiamenti produttivi per l'agricoltura, l'industria, l'artigianato."
        Cella(3, 2) = "Industria alberghiera, turismo e commercio e servizi per la mobilità."
        Cella(4, 2) = "Industria alberghiera, turismo e commercio e servizi per la mobilità."
        Cella(5, 2) = "Residenza."
        Cella(6, 2) = "Residenza."
        Cella(7, 2) = "Residenza."
        Cella(8, 2) = "Sanità, istruzione, ricerca."
        Cella(9, 2) = "Sanità, istruzione, ricerca."
        Cella(10, 2) = "Sanità, istruzione, ricerca."
        Cella(11, 2) = "Cultura, vita sociale, sport e culto."
        Cella(12, 2) = "Cultura, vita sociale, sport e culto."
        Cella(13, 2) = "Cultura, vita sociale, sport e culto."
        Cella(14, 2) = "Sedi Amministrative, giudiziarie, delle forze dell'Ordine."
        Cella(15, 2) = "Sedi Amministrative, giudiziarie, delle forze dell'Ordine."
        Cella(16, 2) = "Sedi Amministrative, giudiziarie, delle forze dell'Ordine."
        Cella(17, 2) = "Arredi, forniture, aree esterne pertinenziali allestite."
        Cella(18, 2) = "Arredi, forniture, aree esterne pertinenziali allestite."
        Cella(19, 2) = "Arredi, forniture, aree esterne pertinenziali allestite."
        Cella(20, 2) = "Edifici e manufatti esistenti."
        Cella(21, 2) = "Edifici e manufatti esistenti."
        Cella(22, 2) = "Edifici e manufatti esistenti."

        Cella(23, 2) = "Strutture, opere infrastrutturali puntuali, verifiche non soggette ad azioni sismiche, ai sensi delle Norme Tecniche per le Costruzioni."
        ' Copying makes the two rows share whatever row 23 holds, so editing the literal above
        ' changes both. The copy depends on row 23 being assigned before this statement.
        Cella(24, 2) = Cella(23, 2)
        Cella(25, 2) = "Strutture, opere infrastrutturali puntuali."
        Cella(26, 2) = Cella(25, 2)
        Cella(27, 2) = "Strutture speciali."
        Cella(28, 2) = Cella(27, 2)

        Cella(29, 2) = "Impianti meccanici a fluido a servizio delle costruzioni."
        Cella(30, 2) = Cella(29, 2)
        Cella(31, 2) = "Impianti elettrici e speciali a servizio delle costruzioni - singole apparecchiature per laboratori e impianti pilota."
        Cella(32, 2) = Cella(31, 2)
        Cella(33, 2) = "Impianti industriali - Impianti pilota e impianti di depurazione con ridotte problematiche tecniche - Discariche inerti."
        Cella(34, 2) = Cella(33, 2)
        Cella(35, 2) = "Impianti industriali - Impianti pilota e impianti di depurazione complessi - Discariche con trattamenti e termovalorizzatori."
        Cella(36, 2) = Cella(35, 2)
        Cella(37, 2) = "Opere elettriche per reti di trasmissione e distribuzione energia e segnali - Laboratori con ridotte problematiche tecniche."
        Cella(38, 2) = Cella(37, 2)
        ' Copies row 38, which itself copies row 37, so rows 37 to 39 all show the row 37 text.
        Cella(39, 2) = Cella(38, 2)
        Cella(40, 2) = "Impianti per la produzione di energia - Laboratori complessi."
        Cella(41, 2) = Cella(40, 2)

        ' Rows 42 to 44 each get their own destination text, unlike the shared texts of the blocks
        ' above.
        Cella(42, 2) = "Manutenzione."
        Cella(43, 2) = "Viabilità ordinaria."
        Cella(44, 2) = "Viabilità speciale."

        Cella(45, 2) = "Navigazione"
        Cella(46, 2) = "Opere di bonifica e derivazioni."
        Cella(47, 2) = Cella(46, 2)
        Cella(48, 2) = "Acquedotti e fognature."
        Cella(49, 2) = Cella(48, 2)

        Cella(50, 2) = "Sistemi informativi."
        Cella(51, 2) = "Sistemi e reti di telecomunicazione."
        Cella(52, 2) = "Sistemi elettronici ed automazione."

        Cella(53, 2) = "Interventi di sistemazione naturalistica o paesaggistica."
        Cella(54, 2) = "Interventi del verde e opere per attività ricreativa o sportiva."
        Cella(55, 2) = "Interventi di recupero, riqualificazione ambientale."
        Cella(56, 2) = "Interventi di sfruttamento di cave e torbiere."
        Cella(57, 2) = "Interventi di miglioramento e qualificazione della filiera forestale."
        Cella(58, 2) = "Interventi di miglioramento fondiario, agrario e forestale; interventi di pianificazione alimentare."
        Cella(59, 2) = "Interventi per la valorizzazione delle filiere produttive agroalimentari e zootecniche; interventi di controllo - vigilanza alimentare."
        Cella(60, 2) = "Interventi per la valorizzazione della filiera naturalistica e faunistica."

        Cella(61, 2) = "Pianificazione."

#End Region

#Region " Identificazione"

        ' Column 3 holds the codes that fill the combo list and that ID returns after a selection.
        ' The selection handler maps back to rows by list position, not by matching these strings,
        ' so editing a code changes only what is displayed.
        Cella(1, 3) = "E.01"
        Cella(2, 3) = "E.02"
        Cella(3, 3) = "E.03"
        Cella(4, 3) = "E.04"
        Cella(5, 3) = "E.05"
        Cella(6, 3) = "E.06"
        Cella(7, 3) = "E.07"
        Cella(8, 3) = "E.08"
        Cella(9, 3) = "E.09"
        Cella(10, 3) = "E.10"
        Cella(11, 3) = "E.11"
        Cella(12, 3) = "E.12"
        Cella(13, 3) = "E.13"
        Cella(14, 3) = "E.14"
        Cella(15, 3) = "E.15"
        Cella(16, 3) = "E.16"
        Cella(17, 3) = "E.17"
        Cella(18, 3) = "E.18"
        Cella(19, 3) = "E.19"
        Cella(20, 3) = "E.20"
        Cella(21, 3) = "E.21"
        Cella(22, 3) = "E.22"

        Cella(23, 3) = "S.01"
        Cella(24, 3) = "S.02"
        Cella(25, 3) = "S.03"
        Cella(26, 3) = "S.04"
        Cella(27, 3) = "S.05"
        Cella(28, 3) = "S.06"

        Cella(29, 3) = "IA.01"
        Cella(30, 3) = "IA.02"
        Cella(31, 3) = "IA.03"
        Cella(32, 3) = "IA.04"
        Cella(33, 3) = "IB.04"
        Cella(34, 3) = "IB.05"
        Cella(35, 3) = "IB.06"
        Cella(36, 3) = "IB.07"
        Cella(37, 3) = "IB.08"
        Cella(38, 3) = "IB.09"
        Cella(39, 3) = "IB.10"
        Cella(40, 3) = "IB.11"
        Cella(41, 3) = "IB.12"

        Cella(42, 3) = "V.01"
        Cella(43, 3) = "V.02"
        Cella(44, 3) = "V.03"

        Cella(45, 3) = "D.01"
        Cella(46, 3) = "D.02"
        Cella(47, 3) = "D.03"
        Cella(48, 3) = "D.04"
        Cella(49, 3) = "D.05"

        Cella(50, 3) = "T.01"
        Cella(51, 3) = "T.02"
        Cella(52, 3) = "T.03"

        Cella(53, 3) = "P.01"
        Cella(54, 3) = "P.02"
        Cella(55, 3) = "P.03"
        Cella(56, 3) = "P.04"
        Cella(57, 3) = "P.05"
        Cella(58, 3) = "P.06"

        Cella(59, 3) = "U.01"
        Cella(60, 3) = "U.02"
        Cella(61, 3) = "U.03"

#End Region

#Region " Coefficenti"

        ' Column 4 feeds lbl143. Some cells hold two values joined by " - " in one string, and the
        ' control displays them exactly as written without splitting them.
        Cella(1, 4) = "I/a - I/b"
        Cella(2, 4) = "I/c"
        Cella(3, 4) = "I/c"
        Cella(4, 4) = "I/d"
        Cella(5, 4) = "I/a - I/b"
        Cella(6, 4) = "I/c"
        Cella(7, 4) = "I/d"
        Cella(8, 4) = "I/c"
        Cella(9, 4) = "I/d"
        Cella(10, 4) = "I/d"
        Cella(11, 4) = "I/c"
        Cella(12, 4) = "I/d"
        Cella(13, 4) = "I/d"
        Cella(14, 4) = "I/a - I/b"
        Cella(15, 4) = "I/c"
        Cella(16, 4) = "I/d"
        Cella(17, 4) = "I/a - I/b"
        Cella(18, 4) = "I/c"
        Cella(19, 4) = "I/d"
        Cella(20, 4) = "I/c"
        Cella(21, 4) = "I/d"
        Cella(22, 4) = "I/e"

        Cella(23, 4) = "I/f"
        Cella(24, 4) = "IX/a"
        Cella(25, 4) = "I/g"
        Cella(26, 4) = "IX/b"
        Cella(27, 4) = "IX/b - IX/c"
        Cella(28, 4) = "I/g - IX/c"

        Cella(29, 4) = "III/a"
        Cella(30, 4) = "III/b"
        Cella(31, 4) = "III/c"
        Cella(32, 4) = "III/c"
        Cella(33, 4) = "II/a"
        Cella(34, 4) = "II/b"
        Cella(35, 4) = "II/b"
        Cella(36, 4) = "II/c"
        Cella(37, 4) = "IV/c"
        Cella(38, 4) = "IV/b"
        Cella(39, 4) = "IV/a"
        ' Rows 40 and 41 get empty strings, so selecting either of them clears lbl143.
        Cella(40, 4) = ""
        Cella(41, 4) = ""

        Cella(42, 4) = "VI/a"
        Cella(43, 4) = "VI/a"
        Cella(44, 4) = "VI/b"

        Cella(45, 4) = "VII/c"
        Cella(46, 4) = "VII/a"
        Cella(47, 4) = "VII/b"
        Cella(48, 4) = "VIII"
        Cella(49, 4) = "VIII"
        ' Writes empty strings for rows 50 to 61 so that every row of this column has an explicit
        ' value.
        For Riga = 50 To 61
            Cella(Riga, 4) = ""
        Next

#End Region

#Region " Classi"

        ' Column 5 feeds lbl71. The loops cover runs of equal values, and the single assignments
        ' fill the gaps between them, so together they write each row from 1 to 61 exactly once.
        For Riga = 1 To 22
            Cella(Riga, 5) = "I/b"
        Next
        Cella(23, 5) = "I/b"
        Cella(24, 5) = "III"
        Cella(25, 5) = "I/b"
        For Riga = 26 To 28
            Cella(Riga, 5) = "III"
        Next
        Cella(29, 5) = "I/b"
        Cella(30, 5) = "I/b"
        Cella(31, 5) = "III"
        For Riga = 32 To 36
            Cella(Riga, 5) = "I/b"
        Next
        Cella(37, 5) = "II/a"
        Cella(38, 5) = "II/a"
        Cella(39, 5) = "II/b"
        For Riga = 40 To 44
            Cella(Riga, 5) = "III"
        Next
        ' Every row from 45 on gets an empty string, so lbl71 is blank for all D, T, P and U
        ' codes.
        For Riga = 45 To 61
            Cella(Riga, 5) = ""
        Next

#End Region

#Region " Corrispondenze"
        ' Column 6 feeds lbl91. It is empty for every row except 53 to 60.
        For Riga = 1 To 52
            Cella(Riga, 6) = ""
        Next
        Cella(53, 6) = "Parte IV sez. I"
        Cella(54, 6) = "Parte IV sez. I"
        Cella(55, 6) = "Parte IV sez. I"
        Cella(56, 6) = "Parte I sez. III"
        Cella(57, 6) = "Cat. II sez. IV - Cat. III sez. II-III-Parte III sez. II"
        Cella(58, 6) = "Cat II sez. II-III -Parte IV sez. VI"
        Cella(59, 6) = "Parte III sez. I"
        Cella(60, 6) = "Parte IV sez. I"
        Cella(61, 6) = ""
#End Region

#Region " Descrizioni"

        ' Column 7 holds the long description that the selection handler copies to
        ' lblIdentificazione and that TIdentificazione returns unchanged.
        Cella(1, 7) = "Edifici rurali per l'attività agricola con corredi tecnici di tipo semplice (quali tettoie, depositi e riciveri) - Edifici industriali o artigianalidi importanza costruttiva corrente con corredi tecnici di base."
        Cella(2, 7) = "Edifici rurali per l'attività agricola con corredi tecnici di tipo complesso - Edifici industriali o artigianalicon organizzazione e corredi tecnici di tipo complesso."
        Cella(3, 7) = "Ostelli, Pensioni, Case albergo - Ristoranti - Motel e stazioni di servizio - negozi - mercati coperti di tipo semplice."
        Cella(4, 7) = "Alberghi, Villagi Turistici - Mercati e Centri commerciali complessi."
        Cella(5, 7) = "Edifici, pertinenze, autorimesse semplici, senza particolari esigenze tecniche. Edifi provvisori di modesta importanza."
        Cella(6, 7) = "Edilizia residenziale privata e pubblica di tipo corrente con costi di costruzione nella media di mercato e con tipolgie standardizzate."
        Cella(7, 7) = "Edifici residenziali di tipo pregiato con costi di costruzione eccedenti la media di mercato e con tipologie diversificate."
        Cella(8, 7) = "Sede Azienda Sanitaria, Distretto sanitario, Ambulatori di base. Asilo Nido, Scuola Materna, Scuola Elementare, Scuole secondarie di primo grado fino a 24 classi, Scuole secondarie di secondo grado fino a 25 classi."
        Cella(9, 7) = "Scuole secondarie di primo grado oltre 24 classi - Istituti scolastici superiori oltre 25 classi - Case di cura."
        Cella(10, 7) = "Poliambulatori, ospedali, istituti di ricerca, centri di riabilitazione, poli scolastici, università, accademie, istituti di ricerca universitaria."
        Cella(11, 7) = "Padiglioni provvisori per esposizioni - costruzioni relative ad opere cimiteriali di tipo normale (colombari, ossari, loculari, edicole funerarie con caratteristiche costruttive semplici), case parrocchiali, oratori - stabilimenti balneari - aree ed attrezzature per lo sport all'aperto, campo sportivo e servizi annessi di tipo semplice."
        Cella(12, 7) = "Aree ed attrezzature per lo sport all'aperto, campo sportivo e servizi annessi, di tipo complesso - palestre e piscine coperte."
        Cella(13, 7) = "Bibblioteca, cinema, teatro, pinacoteca, centro culturale, sede congressuale, auditorium, museo, galleria d'arte, discoteca, studio radiofonico o televisivo o di produzionecinematografica - Opere cimiteriali di tipo monumentale, monumenti commemorativi, palasport, stadio, chiese."
        Cella(14, 7) = "Edifici provvisori di modesta importanza a servizio di caserme."
        Cella(15, 7) = "Caserme con corredi tecnici di importanza corrente."
        Cella(16, 7) = "Sedi ed uffici di società ed enti, sedi ed uffici comunali, sedi ed uffici provinciali, sedi ed uffici regionali, sedi ed uffici ministeriali, Pretura, Tribunale, Palazzo di giustizia, Penitenziari, Caserme con corredi tecnici di importanza maggiore, Questura."
        Cella(17, 7) = "Verde ed opere di arredo urbano improntate a grande semplicità, pertinenziali agli edifici ed alla viabilità, campeggi e simili."
        Cella(18, 7) = "Arredamenti con elementi acquistati dal mercato, giardini, parchi gioco, piazze e spazi pubblici all'aperto."
        Cella(19, 7) = "Arredamenti con elementi singolari, parchi urbani, parchi ludici attrezzati, giardini e piazze storiche, opere di riqualificazione paesaggistica e ambientale di aree urbane."
        Cella(20, 7) = "Interventi di manutenzione straordinaria, ristruturazione, riqualificazione, su edifici e manufatti esistenti."
        Cella(21, 7) = "Interventi di manutenzione straordinaria, restauro, ristrutturazione, riqualificazione, su edifici e manufatti di interesse storico artistico non soggetti a tutela ai sensi del D.Lgs 42/2004."
        Cella(22, 7) = "Interventi di manutenzione, restauro, risanamento conservativo, riqualificazione, su edifici e manufatti di interesse storico artistico soggetti a tutela ai sensi del D.Lgs 42/2004, oppure di particolare importanza."
        Cella(23, 7) = "Struture o parti di strutture in cemento armato, non soggette a azioni sismiche - riparazioni o intervento locale - Verifiche strutturali relative - Ponteggi, centinature e strutture provvisionali di durata inferiore a due anni."
        Cella(24, 7) = "Strutture o parti di strutture in muratura, legno, metallo - non soggette ad azioni sismiche - riparazione o intervento locale - Verifiche strutturali relative."
        Cella(25, 7) = "Struture o parti di strutture in cemento armato - Verifiche strutturali relative Ponteggi, centinature e strutture provvisionali di durata superiore a due anni."
        Cella(26, 7) = "Strutture o parti di strutture in muratura, legno, metallo - Verifiche strutturali relative - Consolidamento delle opere di fondazione di manufatti dissestati - Ponti, Paratie e tiranti, Consolidamento di pendii e di fronti rocciosi ed opere connesse di tipo corrente - Verifiche strutturali relative."
        Cella(27, 7) = "Dighe, Conche, Elevatori, Opere di ritenuta e difesa, rilevati, colmate. Gallerie, Opere sotterranee e subaquee. Fondazioni pseciali."
        Cella(28, 7) = "Opere strutturali di notevole importanza costruttiva e richiedenti calcolazioni particolari - Verifiche strutturali relative - Strutture con metodologie normative che richiedono modellazione particolare: edifici alti con necessità di valutazione di secondo ordine."
        Cella(29, 7) = "Impianti per l'apprvvigionamento, la preparazione e la distribuzione di acqua nell'interno di edifici o per scopi industriali -Impianti sanitari - Impianti di fognatura domestica od industriale ed opere relative al trattamento delle acque di rifiuto -Reti di distribuzioni di combustibili liquidi o gassosi - Impianti per la distribuzione dell'aria compressa, del vuoto e di gas medicali -Impianti e reti antincendio."
        Cella(30, 7) = "Impianti di riscaldamento - Impianti di raffrescamento, climatizzazione, trattamento dell'aria - Impianti meccanici di distribuzione e fluidi -Impianto solare termico"
        Cella(31, 7) = "Impianti elettrici in genere, impianti di illuminazione, telefonici, di rivelazione incendi, fotovoltaici, a corredo di edifici e costruzioni di importanza corrente - singole apparecchiature per laboratori ed impianti pilota di tipo semplice"
        Cella(32, 7) = "Impianti elettrici in genere, impianti di illuminazione, telefonici, di sicurezza, di rivelazione incendi, fotovoltaici, a corredo di edifici e costruzioni complessi - cablaggi strutturali - impianti in fibra ottica - singole apparecchiature per laboratori ed impianti pilota di tipo complesso"
        Cella(33, 7) = "Depositi e discariche senza trattamento dei rifiuti"
        Cella(34, 7) = "Impianti per le industrie molitorie, cartarie, alimentari, delle fibre tessili naturali, del legno, del cuoio e simili"
        Cella(35, 7) = "Impianti dell'industria chimica inorganica - Impianti della preparazione e distillazione dei combustibili - Impianti siderurgici - Officine meccaniche e laboratori - Cantieri navali - Fabbriche di cemento, calce, laterizi, vetrerie e ceramiche - Impianti per le industrie della fermentazione, chimico-alimentari e tintorie - Impianti termovalorizzatori e impianti trattamento dei rifiuti - Impianti dell'industria chimica organica - Impianti della piccola industria chimica speciale - Impianti di metallurgia(esclusi quelli relativi al ferro) - Impianti per la preparazione ed il trattamento dei minerali, per la sistemazione e coltivazione delle cave e miniere"
        Cella(36, 7) = "Tutti gli impianti di complessità particolarmente rilevante o comportanti rischi e problematiche ambientali molto rilevanti"
        Cella(37, 7) = "Impianti di linne e reti per trasmissioni e distribuzione di energia elettrica, telegrafia, telefonia"
        Cella(38, 7) = "Centrali idroelettriche ordinarie - Stazioni di trasformazioni e di conversione impianti di trazione elettrica"
        Cella(39, 7) = "Impianti termoelettrici - Impianti dell'elettrochimica - Impianti della elettrometallurgia - Laboratori con ridotte problematiche tecniche"
        Cella(40, 7) = "Campi fotovoltaici - Parchi Eolici"
        Cella(41, 7) = "Micro Centrali idroelettriche - Impianti termoelettrici - Impianti della elettrometallurgia di tipo complesso"
        Cella(42, 7) = "Interventi di manutenzione su viabilità ordinaria"
        Cella(43, 7) = "Strade, linee tramviarie, ferrovie, strade ferrate, di tipo ordinario, escluse le opere d'arte da compensarsi a parte - Piste ciclabili"
        Cella(44, 7) = "Strade, linee tramviarie, ferrovie, strade ferrate, con particolari difficoltà di studio, escluse le opere d'arte e le stazioni, da compensarsi a parte - Impianti teleferici e funicolari - Piste aeroportuali e simili"
        Cella(45, 7) = "Opere di navigazione interna e portuali"
        Cella(46, 7) = "Bonifiche ed irrigazioni a deflusso naturale, sistemazione di corsi d'acqua e di bacini montani"
        Cella(47, 7) = "Bonifiche ed irrigazioni con sollevamento meccanico di acqua (esclusi i macchinari) - Derivazioni d'acqua per forza motrice e produzione di energia elettrica"
        Cella(48, 7) = "Impianti per provvista, condotta, distribuzione d'acqua, improntatre a grande semplicità- Fognature urbane improntate a grande semplicità - Condotte subacquee in genere, metanodotti e gasdotti, di tipo ordinario"
        Cella(49, 7) = "Impianti per provvista, condotta, distribuzione d'acqua - Fognature urbane - Condotte subaquee in genere, metanodotti e gasdotti, con problemi tecnici di tipo speciale"
        Cella(50, 7) = "Sistemi informativi, gestione elettronica del flusso documentale, dematerializzazione e gestione archivi, ingegnerizzazionedei processi, sistemi di gestione delle attività produttive. Data center, server farm."
        Cella(51, 7) = "Reti locali e geografiche, cablaggi strutturati, impianti a fibbra ottica, impianti di video sorveglianza, controllo accessi, identificazione targhe di veicoli ecc. Sistemi wireless, reti wifi, ponti radio"
        Cella(52, 7) = "Elettronica industriale. Sistemi a controllo numerico. Sistemi di automazione. Robotica."
        Cella(53, 7) = "Opere relative alla sistemazione di ecosistemi naturali o naturalizzati, alle aree naturali protette e alle aree a rilevanza faunistica. Opere relative al restauro paesaggistico di territori compromessi ed agli interventi su elementi strutturali del paesaggio. Opere di configurazione di assetto paesaggistico"
        Cella(54, 7) = "Opere a verde sia su piccola scala o grande scala dove la rilevanza dell'opera è prevalente rispetto alle opere di tipo costruttivo"
        Cella(55, 7) = "Opere di riqualificazione e risanamento di ambiti naturali, rurali e forestali o urbani finalizzati al ripristino delle condizioni originarie,  al riassetto delle componenti biotiche ed abiotiche"
        Cella(56, 7) = "Opere di utilizzazione di bacini estrattivi a parete o a fossa"
        Cella(57, 7) = "Opere di assetto ed utilizzazione forestale nonché dell'impiego a fini industriali, energetici e ambientali. Piste forestali, strade forestali - percorsi naturalistici, aree di sosta e di stazionamento dei mezzi forestali. Meccanizzazione forestale."
        Cella(58, 7) = "Opere di intervento per la realizzazione di infrastrutture e di miglioramento dell'assetto rurale"
        Cella(59, 7) = "Opere e infrastrutture complesse anche a carattere immateriale, volte a migliorare l'assetto del territorio rurale per favorire lo sviluppo dei processi agricoli e zootecnici. Opere e strutture di valorizzazione delle filiere (produzione, trasformazione e commercializzazione delle produzioni agricole e agroalimentari"
        Cella(60, 7) = "Interventi di valorizzazione degli ambiti naturali sia di tipo vegetazionale che faunistico"
        Cella(61, 7) = "Strumenti di pianificazione generale e attuativa e di pianificazione di settore"

#End Region

#Region "Grado di complessità"

        ' Column 8 holds the complexity degree as text with '.' decimals, and the parentheses
        ' around each literal do not change the value. Complessita converts it through Val, so
        ' "0.65" becomes 0.65. A value written with a comma, such as "0,65", would be read as 0
        ' because Val stops at the comma.
        Cella(1, 8) = ("0.65")
        Cella(2, 8) = ("0.95")
        Cella(3, 8) = ("0.95")
        Cella(4, 8) = ("1.20")
        Cella(5, 8) = ("0.65")
        Cella(6, 8) = ("0.95")
        Cella(7, 8) = ("1.20")
        Cella(8, 8) = ("0.95")
        Cella(9, 8) = ("1.15")
        Cella(10, 8) = ("1.20")
        Cella(11, 8) = ("0.95")
        Cella(12, 8) = ("1.15")
        Cella(13, 8) = ("1.20")
        Cella(14, 8) = ("0.65")
        Cella(15, 8) = ("0.95")
        Cella(16, 8) = ("1.20")
        Cella(17, 8) = ("0.65")
        Cella(18, 8) = ("0.95")
        Cella(19, 8) = ("1.20")
        Cella(20, 8) = ("0.95")
        Cella(21, 8) = ("1.20")
        Cella(22, 8) = ("1.55")

        Cella(23, 8) = ("0.70")
        Cella(24, 8) = ("0.50")
        Cella(25, 8) = ("0.95")
        Cella(26, 8) = ("0.90")
        Cella(27, 8) = ("1.05")
        Cella(28, 8) = ("1.15")

        Cella(29, 8) = ("0.75")
        Cella(30, 8) = ("0.85")
        Cella(31, 8) = ("1.15")
        Cella(32, 8) = ("1.30")
        Cella(33, 8) = ("0.55")
        Cella(34, 8) = ("0.70")
        Cella(35, 8) = ("0.70")
        Cella(36, 8) = ("0.75")
        Cella(37, 8) = ("0.50")
        Cella(38, 8) = ("0.60")
        Cella(39, 8) = ("0.75")
        Cella(40, 8) = ("0.90")
        Cella(41, 8) = ("1.00")

        Cella(42, 8) = ("0.40")
        Cella(43, 8) = ("0.45")
        Cella(44, 8) = ("0.75")

        Cella(45, 8) = ("0.65")
        Cella(46, 8) = ("0.45")
        Cella(47, 8) = ("0.55")
        Cella(48, 8) = ("0.65")
        Cella(49, 8) = ("0.80")

        Cella(50, 8) = ("0.95")
        Cella(51, 8) = ("0.70")
        Cella(52, 8) = ("1.20")

        Cella(53, 8) = ("0.85")
        Cella(54, 8) = ("0.85")
        Cella(55, 8) = ("0.85")
        Cella(56, 8) = ("0.85")
        Cella(57, 8) = ("0.85")
        Cella(58, 8) = ("0.85")
        Cella(59, 8) = ("0.90")
        Cella(60, 8) = ("0.95")
        ' Row 61 uses one decimal place instead of two, so lblGC shows "1.0" while Val makes
        ' Complessita return 1.
        Cella(61, 8) = ("1.0")

#End Region
    End Sub

#End Region

End Class
