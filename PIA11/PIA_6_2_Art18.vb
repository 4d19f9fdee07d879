Partial Public NotInheritable Class PIA_6_2_Art18
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Close ends the main window's ShowDialog, and its Using block then disposes this form.
    ''' </summary>
    Private Sub cmdESCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdESCI.Click
        Close()
    End Sub
End Class
