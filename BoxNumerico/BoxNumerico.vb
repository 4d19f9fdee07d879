Option Explicit On
Imports System.ComponentModel
Imports System.Globalization
<ToolboxBitmap("BoxNumerico.bmp")>
Public Class BoxNumerico
    Inherits BoxTesto.BoxTesto.BoxTesto

    ''' <summary>
    ''' Holds the last accepted number. Text is rewritten from it only through the Valore setter, so
    ''' characters typed since the last Leave are not reflected here yet.
    ''' </summary>
    Private mValore As Double
    Private mValoreMinimo As Double
    ''' <summary>
    ''' With the default maximum of Double.MaxValue, the upper clamp in Leave has no effect on
    ''' finite input. The minimum's default of zero makes negative input clamp to 0, and it also
    ''' makes the KeyPress handler refuse the minus sign.
    ''' </summary>
    Private mValoreMassimo As Double = Double.MaxValue
    Private mNumeroCifreDecimali As Integer
    Private mSempreDecimali As Boolean
    ''' <summary>
    ''' Starts True, so a typed or empty zero is accepted unless the caller turns this off.
    ''' </summary>
    Private mConsentiZero As Boolean = True

    <Category("z Nuove Proprietà"), Description("Valore numerico del controllo")> _
    Public Property Valore() As Double
        Get
            Return mValore
        End Get
        Set(ByVal e As Double)
            mValore = e
            ' Every assignment reformats Text, including the one made on Leave, so the box always
            ' ends up showing the normalised number.
            MostraValore()
        End Set
    End Property

    <Category("z Nuove Proprietà"), Description("Valore minimo ammesso")> _
    Public Property ValoreMinimo() As Double
        Get
            Return mValoreMinimo
        End Get
        Set(ByVal e As Double)
            ' Only stores the bound. The current Valore is not re-clamped until the next Leave.
            mValoreMinimo = e
        End Set
    End Property

    <Category("z Nuove Proprietà"), Description("Valore massimo ammesso")> _
    Public Property ValoreMassimo() As Double
        Get
            Return mValoreMassimo
        End Get
        Set(ByVal e As Double)
            mValoreMassimo = e
        End Set
    End Property

    <Category("z Nuove Proprietà"), Description("Numero di cifre decimali mostrate")> _
    Public Property NumeroCifreDecimali() As Integer
        Get
            Return mNumeroCifreDecimali
        End Get
        Set(ByVal e As Integer)
            ' Changing the digit count does not reformat the shown text; the new count applies
            ' from the next Valore assignment.
            mNumeroCifreDecimali = e
        End Set
    End Property

    <Category("z Nuove Proprietà"), Description("Mostra sempre tutte le cifre decimali, anche gli zeri finali")> _
    Public Property SempreDecimali() As Boolean
        Get
            Return mSempreDecimali
        End Get
        Set(ByVal e As Boolean)
            mSempreDecimali = e
        End Set
    End Property

    <Category("z Nuove Proprietà"), Description("Ammette lo zero come valore")> _
    Public Property ConsentiZero() As Boolean
        Get
            Return mConsentiZero
        End Get
        Set(ByVal e As Boolean)
            mConsentiZero = e
        End Set
    End Property

    Private Sub MostraValore()
        If mSempreDecimali Then
            ' The "F" format pads with trailing zeros. For example, 2.5 with three digits shows
            ' 2.500, using the current culture's separator.
            Text = mValore.ToString("F" & mNumeroCifreDecimali, CultureInfo.CurrentCulture)
        Else
            ' Rounds first, then formats with "0." followed by one optional # per digit, so
            ' trailing zeros are dropped. For example, 2.5004 with three digits rounds to 2.5 and
            ' shows 2.5. With zero digits, 2.6 rounds to 3. Math.Round rounds midpoints to even,
            ' so 2.5 with zero digits gives 2.
            Text = Math.Round(mValore, mNumeroCifreDecimali).ToString("0." & New String("#"c, mNumeroCifreDecimali), CultureInfo.CurrentCulture)
        End If
    End Sub

    ''' <summary>
    ''' The base class's KeyPress handler also runs and works on the same event arguments, so both
    ''' filters touch e.Handled.
    ''' </summary>
    Private Sub BoxNumerico_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        ' Digits, the decimal separator and, where negative values are allowed, the minus sign.
        Dim formato As NumberFormatInfo = CultureInfo.CurrentCulture.NumberFormat
        ' Backspace and other control keys must pass, or the text could not be edited.
        If Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) Then Exit Sub
        ' The character is compared with the culture's separator string, so only a one-character
        ' separator can match.
        If e.KeyChar = formato.NumberDecimalSeparator Then Exit Sub
        ' For example, with ValoreMinimo 0, typing "-1a2" leaves "12".
        If e.KeyChar = formato.NegativeSign AndAlso mValoreMinimo < 0 Then Exit Sub
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The base class's Leave handler also runs on this event and restores the background colour.
    ''' The steps here are: parse, replace a zero, clamp, then assign.
    ''' </summary>
    Private Sub BoxNumerico_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        ' An empty or unreadable text counts as zero.
        Dim numero As Double
        ' When parsing fails, TryParse sets numero to zero, so such text falls into the zero rule
        ' below.
        Double.TryParse(Text, NumberStyles.Float, CultureInfo.CurrentCulture, numero)
        ' The zero is replaced before clamping, so the earlier value is clamped too. For example,
        ' with Valore 7 and "0" typed, the box keeps 7 and shows 7.
        If numero = 0 AndAlso Not mConsentiZero Then numero = mValore
        ' For example, with bounds -1 and 1000, an input of 5000 becomes 1000 and -7 becomes -1.
        If numero < mValoreMinimo Then
            numero = mValoreMinimo
        ElseIf numero > mValoreMassimo Then
            numero = mValoreMassimo
        End If
        Valore = numero
    End Sub
End Class
