' Checkable control that shows the checked state through its text style. Checking saves the
' current text colour, applies ColoreEvidenza and switches to a bold font 0.75 points smaller.
' Unchecking restores the saved colour and a regular font 0.75 points larger, so the size returns
' to where it started.
Option Explicit On
Imports System.ComponentModel
<ToolboxBitmap("Opzione.bmp")>
Public Class opzione
    Private mColore As Color
    Private mColoreIniziale As Color
    Private mNomeFont As String
    Private mAltezzaCarattere As Single
    Private mFontCreato As Font
    Sub New()
        InitializeComponent()
        Font = New Font("TAHOMA", 9.75!, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ForeColor = Color.Blue
        mColore = Color.Maroon
        ' Overwritten with ForeColor on each check, so this blue is used only if the control is
        ' unchecked before ever being checked.
        mColoreIniziale = Color.Blue
    End Sub
    <Category("z Nuove Proprietà"), Description("Colore del testo quando il controllo è segnato")> _
    Public Property ColoreEvidenza() As Color
        Get
            Return mColore
        End Get
        Set(ByVal e As Color)
            mColore = e
        End Set
    End Property

    Private Sub Opzione_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.CheckedChanged
        If Checked Then

            mAltezzaCarattere = Font.Size
            ' Example: 9.75 becomes 9.0 here, and the uncheck branch adds the 0.75 back to reach
            ' 9.75.
            mAltezzaCarattere = mAltezzaCarattere - 0.75
            mNomeFont = Font.Name

            mColoreIniziale = ForeColor
            ForeColor = mColore

            Font = New Font(mNomeFont, mAltezzaCarattere, FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Else

            mAltezzaCarattere = Font.Size
            mAltezzaCarattere = mAltezzaCarattere + 0.75
            mNomeFont = Font.Name

            ForeColor = mColoreIniziale
            Font = New Font(mNomeFont, mAltezzaCarattere, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        End If
        ' Each toggle makes a new font, so the one the previous toggle made is released.
        If mFontCreato IsNot Nothing Then mFontCreato.Dispose()
        ' The font set in the constructor is never stored here, so it is not disposed by this
        ' handler.
        mFontCreato = Font
    End Sub

    Private Sub opzione_Layout(sender As Object, e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout
        ' Reset on every layout pass, so the control keeps its set size while the font changes.
        AutoSize = False
    End Sub
End Class
