' A Windows Forms dialog whose ESCI button closes it, and whose disposal frees designer-created
' components before the base form cleans up.
Partial Public NotInheritable Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Dim VAB(11, 12) As Double
    Dim VAA(17, 12) As Double

    Public objForm = PIA_0_MAIN

    ''' <summary>
    ''' InitializeComponent must run first, since it creates ESCI and the other controls that the
    ''' Handles clauses bind to.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ESCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESCI.Click
        Close()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is only released when disposing is True, and it may be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
