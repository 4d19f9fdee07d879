''' <summary>
''' The main window: one button for each screen, which it shows modally.
''' </summary>
Public Class PIA_0_MAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below are bound to these buttons.
    ''' </summary>
    Friend WithEvents cmdPIA_5_P_RIM As System.Windows.Forms.Button
    Friend WithEvents cmdPIA_6_2_Art18 As System.Windows.Forms.Button
    Friend WithEvents cmdPIA_6_5_QE As System.Windows.Forms.Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.cmdPIA_5_P_RIM = New System.Windows.Forms.Button
        Me.cmdPIA_6_2_Art18 = New System.Windows.Forms.Button
        Me.cmdPIA_6_5_QE = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdPIA_5_P_RIM
        '
        Me.cmdPIA_5_P_RIM.Location = New System.Drawing.Point(12, 12)
        Me.cmdPIA_5_P_RIM.Name = "cmdPIA_5_P_RIM"
        Me.cmdPIA_5_P_RIM.Size = New System.Drawing.Size(400, 30)
        Me.cmdPIA_5_P_RIM.TabIndex = 0
        Me.cmdPIA_5_P_RIM.Text = "Piante soggette a pressoflessione biassiale (o retta)"
        '
        'cmdPIA_6_2_Art18
        '
        Me.cmdPIA_6_2_Art18.Location = New System.Drawing.Point(12, 48)
        Me.cmdPIA_6_2_Art18.Name = "cmdPIA_6_2_Art18"
        Me.cmdPIA_6_2_Art18.Size = New System.Drawing.Size(400, 30)
        Me.cmdPIA_6_2_Art18.TabIndex = 1
        Me.cmdPIA_6_2_Art18.Text = "CALCOLO e RIPARTIZIONE INCENTIVO"
        '
        'cmdPIA_6_5_QE
        '
        Me.cmdPIA_6_5_QE.Location = New System.Drawing.Point(12, 84)
        Me.cmdPIA_6_5_QE.Name = "cmdPIA_6_5_QE"
        Me.cmdPIA_6_5_QE.Size = New System.Drawing.Size(400, 30)
        Me.cmdPIA_6_5_QE.TabIndex = 2
        Me.cmdPIA_6_5_QE.Text = "QUADRO ECONOMICO"
        '
        'PIA_0_MAIN
        '
        Me.ClientSize = New System.Drawing.Size(424, 126)
        Me.Controls.Add(Me.cmdPIA_5_P_RIM)
        Me.Controls.Add(Me.cmdPIA_6_2_Art18)
        Me.Controls.Add(Me.cmdPIA_6_5_QE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "PIA_0_MAIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PIA11"
        Me.ResumeLayout(False)
    End Sub

    Private Sub cmdPIA_5_P_RIM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPIA_5_P_RIM.Click
        ' ShowDialog(Me) blocks until the screen closes, with this window as its owner. A form
        ' shown modally is only hidden when it closes, so the Using block is what disposes it.
        Using schermata As New PIA_5_P_RIM
            schermata.ShowDialog(Me)
        End Using
    End Sub

    Private Sub cmdPIA_6_2_Art18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPIA_6_2_Art18.Click
        Using schermata As New PIA_6_2_Art18
            schermata.ShowDialog(Me)
        End Using
    End Sub

    Private Sub cmdPIA_6_5_QE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPIA_6_5_QE.Click
        Using schermata As New PIA_6_5_QE
            schermata.ShowDialog(Me)
        End Using
    End Sub
End Class
