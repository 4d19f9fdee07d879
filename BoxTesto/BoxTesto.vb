Option Explicit On
Imports System.ComponentModel
Namespace BoxTesto
    <ToolboxBitmap("BoxTesto.bmp")>
    Public Class BoxTesto
        Inherits System.Windows.Forms.TextBox

        ''' <summary>
        ''' Until it is set, this holds Color.Empty, the default value of the structure.
        ''' </summary>
        Private mColoreFocus As Color
        ''' <summary>
        ''' Captured again on each Enter, so a BackColor set by code while the box is unfocused is
        ''' the one restored after the next Leave.
        ''' </summary>
        Private mColoreIniziale As Color
        ''' <summary>
        ''' When True, neither Enter nor Leave touches BackColor.
        ''' </summary>
        Private mMantieniColore As Boolean
        ''' <summary>
        ''' Matched against "Intero" and "Lettera" exactly, with the default binary comparison. Any
        ''' other value, including the initial empty string, lets every character through.
        ''' </summary>
        Private mTipoDiTesto As String = ""
        ''' <summary>
        ''' Only stored and returned here.
        ''' </summary>
        Private mPrestazioni As String = ""

        <Category("z Nuove Proprietà"), Description("Colore di sfondo quando il controllo ha il focus")> _
        Public Property ColoreFocus() As Color
            Get
                Return mColoreFocus
            End Get
            Set(ByVal e As Color)
                mColoreFocus = e
            End Set
        End Property

        <Category("z Nuove Proprietà"), Description("Mantiene il colore di sfondo quando il controllo ha il focus")> _
        Public Property MantieniColore() As Boolean
            Get
                Return mMantieniColore
            End Get
            Set(ByVal e As Boolean)
                mMantieniColore = e
            End Set
        End Property

        <Category("z Nuove Proprietà"), Description("Caratteri ammessi: ""Intero"" solo cifre, ""Lettera"" solo lettere, altro qualsiasi testo")> _
        Public Property TipoDiTesto() As String
            Get
                Return mTipoDiTesto
            End Get
            Set(ByVal e As String)
                mTipoDiTesto = e
            End Set
        End Property

        <Category("z Nuove Proprietà"), Description("Testo libero a disposizione del programma")> _
        Public Property Prestazioni() As String
            Get
                Return mPrestazioni
            End Get
            Set(ByVal e As String)
                mPrestazioni = e
            End Set
        End Property

        Private Sub BoxTesto_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
            ' Enter saves the colour and Leave restores it, so the two must stay paired on the
            ' same flag.
            If Not mMantieniColore Then
                mColoreIniziale = BackColor
                BackColor = mColoreFocus
            End If
        End Sub

        Private Sub BoxTesto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
            ' For example, LightSkyBlue turns to the ColoreFocus Yellow while focused, then back
            ' to LightSkyBlue.
            If Not mMantieniColore Then BackColor = mColoreIniziale
        End Sub

        Private Sub BoxTesto_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
            ' Control keys such as Backspace always pass.
            If Char.IsControl(e.KeyChar) Then Exit Sub
            ' For example, in "Intero" mode, typing "12a-3" followed by Backspace: 1, 2 and 3
            ' pass, a and - are refused, and Backspace removes the 3, leaving "12".
            Select Case mTipoDiTesto
                Case "Intero" : e.Handled = Not Char.IsDigit(e.KeyChar)
                ' IsLetter accepts any Unicode letter but refuses spaces and digits, so "ab1 c"
                ' becomes "abc".
                Case "Lettera" : e.Handled = Not Char.IsLetter(e.KeyChar)
            End Select
        End Sub
    End Class
End Namespace
