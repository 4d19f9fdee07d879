' A check box that shows its checked state through its text style. Checking it saves the current
' text colour, switches to ColoreEvidenza and rebuilds the font in bold; unchecking restores the
' saved colour with a regular font. Both directions rebuild from the current font name and size,
' so the 0.75 pt steps cancel out over a full toggle when MantieniAltezza is off.
Option Explicit On
Imports System.ComponentModel
<ToolboxBitmap("Scelta.bmp")>
Public Class Scelta
    Inherits System.Windows.Forms.CheckBox

    Private mColore As Color = Color.Maroon
    Private mColoreIniziale As Color
    Private mFontCreato As Font
    Private mMantieniAltezza As Boolean

    <Category("z Nuove Proprietà"), Description("Colore del testo quando il controllo è segnato")> _
    Public Property ColoreEvidenza() As Color
        Get
            Return mColore
        End Get
        Set(ByVal e As Color)
            mColore = e
        End Set
    End Property

    <Category("z Nuove Proprietà"), Description("Mantiene l'altezza del carattere quando il controllo è segnato")> _
    Public Property MantieniAltezza() As Boolean
        Get
            Return mMantieniAltezza
        End Get
        Set(ByVal e As Boolean)
            mMantieniAltezza = e
        End Set
    End Property

    Private Sub Scelta_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.CheckedChanged
        Dim altezzaCarattere As Single = Font.Size
        Dim nomeFont As String = Font.Name
        If Checked Then
            ' As in opzione, bold text drops by 0.75 pt unless MantieniAltezza keeps the size.
            If Not mMantieniAltezza Then altezzaCarattere = altezzaCarattere - 0.75

            ' Saved only here, so unchecking returns to the colour the text had at the last check.
            mColoreIniziale = ForeColor
            ForeColor = mColore

            Font = New Font(nomeFont, altezzaCarattere, FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Else
            ' Undoes the checked shrink: a 9 pt font becomes 8.25 pt bold when checked, and
            ' returns to 9 pt here.
            If Not mMantieniAltezza Then altezzaCarattere = altezzaCarattere + 0.75

            ForeColor = mColoreIniziale
            Font = New Font(nomeFont, altezzaCarattere, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        End If
        ' Each toggle makes a new font, so the one the previous toggle made is released.
        If mFontCreato IsNot Nothing Then mFontCreato.Dispose()
        mFontCreato = Font
    End Sub

    Private Sub Scelta_Layout(sender As Object, e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout
        ' Runs on every layout pass, so font changes never resize the box.
        AutoSize = False
    End Sub
End Class
