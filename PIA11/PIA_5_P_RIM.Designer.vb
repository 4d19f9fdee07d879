Partial Class PIA_5_P_RIM
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.MaggiorazioneVincolo = New System.Windows.Forms.CheckBox
        Me.tcDATI = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.MaggBREGa6 = New BoxNumerico.BoxNumerico
        Me.MaggBREGa5 = New BoxNumerico.BoxNumerico
        Me.MaggBREGa4 = New BoxNumerico.BoxNumerico
        Me.MaggBREGa3 = New BoxNumerico.BoxNumerico
        Me.MaggBREGa2 = New BoxNumerico.BoxNumerico
        Me.MaggBREGa1 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa2 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa6 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa5 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa4 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa3 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa1 = New BoxNumerico.BoxNumerico
        Me.MaggAREGa6 = New System.Windows.Forms.CheckBox
        Me.MaggAREGa5 = New System.Windows.Forms.CheckBox
        Me.MaggAREGa4 = New System.Windows.Forms.CheckBox
        Me.MaggAREGa3 = New System.Windows.Forms.CheckBox
        Me.MaggAREGa2 = New System.Windows.Forms.CheckBox
        Me.MaggAREGa1 = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.NumeroAltriPiani = New BoxNumerico.BoxNumerico
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.MaggBIRRa6 = New BoxNumerico.BoxNumerico
        Me.MaggBIRRa5 = New BoxNumerico.BoxNumerico
        Me.MaggBIRRa4 = New BoxNumerico.BoxNumerico
        Me.MaggBIRRa3 = New BoxNumerico.BoxNumerico
        Me.MaggBIRRa2 = New BoxNumerico.BoxNumerico
        Me.MaggBIRRa1 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa6 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa5 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa4 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa3 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa2 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa1 = New BoxNumerico.BoxNumerico
        Me.MaggAIRRa1 = New System.Windows.Forms.CheckBox
        Me.MaggAIRRa2 = New System.Windows.Forms.CheckBox
        Me.MaggAIRRa3 = New System.Windows.Forms.CheckBox
        Me.MaggAIRRa4 = New System.Windows.Forms.CheckBox
        Me.MaggAIRRa5 = New System.Windows.Forms.CheckBox
        Me.MaggAIRRa6 = New System.Windows.Forms.CheckBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.fraPIANTASEMPLICE = New System.Windows.Forms.GroupBox
        Me.MaggBREG6 = New BoxNumerico.BoxNumerico
        Me.MaggBREG5 = New BoxNumerico.BoxNumerico
        Me.MaggBREG4 = New BoxNumerico.BoxNumerico
        Me.MaggBREG3 = New BoxNumerico.BoxNumerico
        Me.MaggBREG2 = New BoxNumerico.BoxNumerico
        Me.MaggBREG1 = New BoxNumerico.BoxNumerico
        Me.PiantaREG2 = New BoxNumerico.BoxNumerico
        Me.PiantaREG6 = New BoxNumerico.BoxNumerico
        Me.PiantaREG5 = New BoxNumerico.BoxNumerico
        Me.PiantaREG4 = New BoxNumerico.BoxNumerico
        Me.PiantaREG3 = New BoxNumerico.BoxNumerico
        Me.PiantaREG1 = New BoxNumerico.BoxNumerico
        Me.MaggAREG6 = New System.Windows.Forms.CheckBox
        Me.MaggAREG5 = New System.Windows.Forms.CheckBox
        Me.MaggAREG4 = New System.Windows.Forms.CheckBox
        Me.MaggAREG3 = New System.Windows.Forms.CheckBox
        Me.MaggAREG2 = New System.Windows.Forms.CheckBox
        Me.MaggAREG1 = New System.Windows.Forms.CheckBox
        Me.lblPIANTE4 = New System.Windows.Forms.Label
        Me.lblPIANTE6 = New System.Windows.Forms.Label
        Me.lblPIANTE5 = New System.Windows.Forms.Label
        Me.lblPIANTE3 = New System.Windows.Forms.Label
        Me.fraSCALA = New System.Windows.Forms.GroupBox
        Me._lblSCALA_0 = New System.Windows.Forms.Label
        Me._lblSCALA_1 = New System.Windows.Forms.Label
        Me._lblSCALA_2 = New System.Windows.Forms.Label
        Me._lblSCALA_3 = New System.Windows.Forms.Label
        Me._lblSCALA_4 = New System.Windows.Forms.Label
        Me._lblSCALA_5 = New System.Windows.Forms.Label
        Me.fraPIANTACOMPLICATA = New System.Windows.Forms.GroupBox
        Me.MaggBIRR6 = New BoxNumerico.BoxNumerico
        Me.MaggBIRR5 = New BoxNumerico.BoxNumerico
        Me.MaggBIRR4 = New BoxNumerico.BoxNumerico
        Me.MaggBIRR3 = New BoxNumerico.BoxNumerico
        Me.MaggBIRR2 = New BoxNumerico.BoxNumerico
        Me.MaggBIRR1 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR6 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR5 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR4 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR3 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR2 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR1 = New BoxNumerico.BoxNumerico
        Me.MaggAIRR1 = New System.Windows.Forms.CheckBox
        Me.MaggAIRR2 = New System.Windows.Forms.CheckBox
        Me.MaggAIRR3 = New System.Windows.Forms.CheckBox
        Me.MaggAIRR4 = New System.Windows.Forms.CheckBox
        Me.MaggAIRR5 = New System.Windows.Forms.CheckBox
        Me.MaggAIRR6 = New System.Windows.Forms.CheckBox
        Me.lblPIANTE9 = New System.Windows.Forms.Label
        Me.lblPIANTE11 = New System.Windows.Forms.Label
        Me.lblPIANTE12 = New System.Windows.Forms.Label
        Me.lblPIANTE10 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.gbSezioniComplicate = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.MaggiorazioneASezioniIrRegolare = New System.Windows.Forms.CheckBox
        Me.MaggiorazioneBSezioniIRRegolare = New BoxNumerico.BoxNumerico
        Me.SezioniI = New BoxNumerico.BoxNumerico
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.gbSezioniRegolari = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.SezioniR = New BoxNumerico.BoxNumerico
        Me.MaggiorazioneASezioniRegolare = New System.Windows.Forms.CheckBox
        Me.MaggiorazioneBSezioniRegolare = New BoxNumerico.BoxNumerico
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MaggiorazioneAProspettiRegolare = New System.Windows.Forms.CheckBox
        Me.MaggiorazioneBProspettiIrregolare = New BoxNumerico.BoxNumerico
        Me.ProspettiR = New BoxNumerico.BoxNumerico
        Me.Label12 = New System.Windows.Forms.Label
        Me.nProspettiI = New BoxNumerico.BoxNumerico
        Me.MaggiorazioneBProspettiRegolare = New BoxNumerico.BoxNumerico
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.MaggiorazioneAProspettiIrregolare = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblPROSPETTI7 = New System.Windows.Forms.Label
        Me.lblPROSPETTI1 = New System.Windows.Forms.Label
        Me.ProspettiI = New BoxNumerico.BoxNumerico
        Me.Label19 = New System.Windows.Forms.Label
        Me.nProspettiR = New BoxNumerico.BoxNumerico
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdABBANDONA = New System.Windows.Forms.Button
        Me.cmdPROCEDI = New System.Windows.Forms.Button
        Me.cmdHELP = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.tcDATI.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.fraPIANTASEMPLICE.SuspendLayout()
        Me.fraSCALA.SuspendLayout()
        Me.fraPIANTACOMPLICATA.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.gbSezioniComplicate.SuspendLayout()
        Me.gbSezioniRegolari.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 616)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 78)
        Me.Panel1.TabIndex = 79
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(253, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 16)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "SCELTA ALIQUOTE"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(720, 17)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "5.11.1.8 Maggiorazione in pianta per eccentricita` di tamponamento"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(720, 17)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "5.11.1.2 Maggiorazioni dovute alle irregolrita` strutturali"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(696, 17)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "TIPOLOGIE D`INSIEME (aliquote, coefficienti,maggiorazioni di vincolo)"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Red
        Me.GroupBox9.Location = New System.Drawing.Point(568, 92)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(176, 464)
        Me.GroupBox9.TabIndex = 100
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Norme di riferimento"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 408)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "P.C.M. n.3431,del 3 maggio 2005;  cap.10 NTC 2008"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox8.Controls.Add(Me.MaggiorazioneVincolo)
        Me.GroupBox8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox8.Location = New System.Drawing.Point(568, 32)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(180, 54)
        Me.GroupBox8.TabIndex = 99
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Maggiorazione di vincolo"
        '
        'MaggiorazioneVincolo
        '
        Me.MaggiorazioneVincolo.BackColor = System.Drawing.Color.Transparent
        Me.MaggiorazioneVincolo.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggiorazioneVincolo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggiorazioneVincolo.Location = New System.Drawing.Point(56, 32)
        Me.MaggiorazioneVincolo.Name = "MaggiorazioneVincolo"
        Me.MaggiorazioneVincolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggiorazioneVincolo.Size = New System.Drawing.Size(17, 20)
        Me.MaggiorazioneVincolo.TabIndex = 54
        Me.MaggiorazioneVincolo.Text = "NO"
        Me.MaggiorazioneVincolo.UseVisualStyleBackColor = False
        '
        'tcDATI
        '
        Me.tcDATI.Controls.Add(Me.TabPage1)
        Me.tcDATI.Controls.Add(Me.TabPage2)
        Me.tcDATI.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcDATI.ItemSize = New System.Drawing.Size(48, 18)
        Me.tcDATI.Location = New System.Drawing.Point(16, 12)
        Me.tcDATI.Name = "tcDATI"
        Me.tcDATI.SelectedIndex = 0
        Me.tcDATI.Size = New System.Drawing.Size(536, 544)
        Me.tcDATI.TabIndex = 97
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(528, 518)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Regolari"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.Controls.Add(Me.GroupBox7)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(8, 264)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(496, 248)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Edifici con piante regolari e sezioni irregolari"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.MaggBREGa6)
        Me.GroupBox5.Controls.Add(Me.MaggBREGa5)
        Me.GroupBox5.Controls.Add(Me.MaggBREGa4)
        Me.GroupBox5.Controls.Add(Me.MaggBREGa3)
        Me.GroupBox5.Controls.Add(Me.MaggBREGa2)
        Me.GroupBox5.Controls.Add(Me.MaggBREGa1)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa2)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa6)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa5)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa4)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa3)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa1)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa6)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa5)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa4)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa3)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa2)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa1)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox5.Location = New System.Drawing.Point(72, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(208, 216)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Altezze intere di piano fuori terra"
        '
        'MaggBREGa6
        '
        Me.MaggBREGa6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa6.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa6.ConsentiZero = True
        Me.MaggBREGa6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa6.Location = New System.Drawing.Point(144, 184)
        Me.MaggBREGa6.MantieniColore = False
        Me.MaggBREGa6.Multiline = True
        Me.MaggBREGa6.Name = "MaggBREGa6"
        Me.MaggBREGa6.NumeroCifreDecimali = 2
        Me.MaggBREGa6.SempreDecimali = False
        Me.MaggBREGa6.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa6.TabIndex = 55
        Me.MaggBREGa6.Text = "0,00"
        Me.MaggBREGa6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa6.Valore = 0
        Me.MaggBREGa6.ValoreMassimo = CType(30, Long)
        Me.MaggBREGa6.ValoreMinimo = CType(0, Long)
        '
        'MaggBREGa5
        '
        Me.MaggBREGa5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa5.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa5.ConsentiZero = True
        Me.MaggBREGa5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa5.Location = New System.Drawing.Point(144, 160)
        Me.MaggBREGa5.MantieniColore = False
        Me.MaggBREGa5.Multiline = True
        Me.MaggBREGa5.Name = "MaggBREGa5"
        Me.MaggBREGa5.NumeroCifreDecimali = 2
        Me.MaggBREGa5.SempreDecimali = False
        Me.MaggBREGa5.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa5.TabIndex = 54
        Me.MaggBREGa5.Text = "0,00"
        Me.MaggBREGa5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa5.Valore = 0
        Me.MaggBREGa5.ValoreMassimo = CType(30, Long)
        Me.MaggBREGa5.ValoreMinimo = CType(0, Long)
        '
        'MaggBREGa4
        '
        Me.MaggBREGa4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa4.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa4.ConsentiZero = True
        Me.MaggBREGa4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa4.Location = New System.Drawing.Point(144, 136)
        Me.MaggBREGa4.MantieniColore = False
        Me.MaggBREGa4.Multiline = True
        Me.MaggBREGa4.Name = "MaggBREGa4"
        Me.MaggBREGa4.NumeroCifreDecimali = 2
        Me.MaggBREGa4.SempreDecimali = False
        Me.MaggBREGa4.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa4.TabIndex = 53
        Me.MaggBREGa4.Text = "0,00"
        Me.MaggBREGa4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa4.Valore = 0
        Me.MaggBREGa4.ValoreMassimo = CType(30, Long)
        Me.MaggBREGa4.ValoreMinimo = CType(0, Long)
        '
        'MaggBREGa3
        '
        Me.MaggBREGa3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa3.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa3.ConsentiZero = True
        Me.MaggBREGa3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa3.Location = New System.Drawing.Point(144, 112)
        Me.MaggBREGa3.MantieniColore = False
        Me.MaggBREGa3.Multiline = True
        Me.MaggBREGa3.Name = "MaggBREGa3"
        Me.MaggBREGa3.NumeroCifreDecimali = 2
        Me.MaggBREGa3.SempreDecimali = False
        Me.MaggBREGa3.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa3.TabIndex = 52
        Me.MaggBREGa3.Text = "0,00"
        Me.MaggBREGa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa3.Valore = 0
        Me.MaggBREGa3.ValoreMassimo = CType(30, Long)
        Me.MaggBREGa3.ValoreMinimo = CType(0, Long)
        '
        'MaggBREGa2
        '
        Me.MaggBREGa2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa2.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa2.ConsentiZero = True
        Me.MaggBREGa2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa2.Location = New System.Drawing.Point(144, 88)
        Me.MaggBREGa2.MantieniColore = False
        Me.MaggBREGa2.Multiline = True
        Me.MaggBREGa2.Name = "MaggBREGa2"
        Me.MaggBREGa2.NumeroCifreDecimali = 2
        Me.MaggBREGa2.SempreDecimali = False
        Me.MaggBREGa2.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa2.TabIndex = 51
        Me.MaggBREGa2.Text = "0,00"
        Me.MaggBREGa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa2.Valore = 0
        Me.MaggBREGa2.ValoreMassimo = CType(30, Long)
        Me.MaggBREGa2.ValoreMinimo = CType(0, Long)
        '
        'MaggBREGa1
        '
        Me.MaggBREGa1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa1.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa1.ConsentiZero = True
        Me.MaggBREGa1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa1.Location = New System.Drawing.Point(144, 64)
        Me.MaggBREGa1.MantieniColore = False
        Me.MaggBREGa1.Multiline = True
        Me.MaggBREGa1.Name = "MaggBREGa1"
        Me.MaggBREGa1.NumeroCifreDecimali = 2
        Me.MaggBREGa1.SempreDecimali = False
        Me.MaggBREGa1.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa1.TabIndex = 50
        Me.MaggBREGa1.Text = "0,00"
        Me.MaggBREGa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa1.Valore = 0
        Me.MaggBREGa1.ValoreMassimo = CType(30, Long)
        Me.MaggBREGa1.ValoreMinimo = CType(0, Long)
        '
        'PiantaREGa2
        '
        Me.PiantaREGa2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa2.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa2.ConsentiZero = True
        Me.PiantaREGa2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa2.Location = New System.Drawing.Point(8, 88)
        Me.PiantaREGa2.MantieniColore = False
        Me.PiantaREGa2.Multiline = True
        Me.PiantaREGa2.Name = "PiantaREGa2"
        Me.PiantaREGa2.NumeroCifreDecimali = 2
        Me.PiantaREGa2.SempreDecimali = False
        Me.PiantaREGa2.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa2.TabIndex = 49
        Me.PiantaREGa2.Text = "0,00"
        Me.PiantaREGa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa2.Valore = 0
        Me.PiantaREGa2.ValoreMassimo = CType(99999, Long)
        Me.PiantaREGa2.ValoreMinimo = CType(0, Long)
        '
        'PiantaREGa6
        '
        Me.PiantaREGa6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa6.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa6.ConsentiZero = True
        Me.PiantaREGa6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa6.Location = New System.Drawing.Point(8, 184)
        Me.PiantaREGa6.MantieniColore = False
        Me.PiantaREGa6.Multiline = True
        Me.PiantaREGa6.Name = "PiantaREGa6"
        Me.PiantaREGa6.NumeroCifreDecimali = 2
        Me.PiantaREGa6.SempreDecimali = False
        Me.PiantaREGa6.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa6.TabIndex = 48
        Me.PiantaREGa6.Text = "0,00"
        Me.PiantaREGa6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa6.Valore = 0
        Me.PiantaREGa6.ValoreMassimo = CType(99999, Long)
        Me.PiantaREGa6.ValoreMinimo = CType(0, Long)
        '
        'PiantaREGa5
        '
        Me.PiantaREGa5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa5.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa5.ConsentiZero = True
        Me.PiantaREGa5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa5.Location = New System.Drawing.Point(8, 160)
        Me.PiantaREGa5.MantieniColore = False
        Me.PiantaREGa5.Multiline = True
        Me.PiantaREGa5.Name = "PiantaREGa5"
        Me.PiantaREGa5.NumeroCifreDecimali = 2
        Me.PiantaREGa5.SempreDecimali = False
        Me.PiantaREGa5.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa5.TabIndex = 47
        Me.PiantaREGa5.Text = "0,00"
        Me.PiantaREGa5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa5.Valore = 0
        Me.PiantaREGa5.ValoreMassimo = CType(99999, Long)
        Me.PiantaREGa5.ValoreMinimo = CType(0, Long)
        '
        'PiantaREGa4
        '
        Me.PiantaREGa4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa4.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa4.ConsentiZero = True
        Me.PiantaREGa4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa4.Location = New System.Drawing.Point(8, 136)
        Me.PiantaREGa4.MantieniColore = False
        Me.PiantaREGa4.Multiline = True
        Me.PiantaREGa4.Name = "PiantaREGa4"
        Me.PiantaREGa4.NumeroCifreDecimali = 2
        Me.PiantaREGa4.SempreDecimali = False
        Me.PiantaREGa4.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa4.TabIndex = 46
        Me.PiantaREGa4.Text = "0,00"
        Me.PiantaREGa4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa4.Valore = 0
        Me.PiantaREGa4.ValoreMassimo = CType(99999, Long)
        Me.PiantaREGa4.ValoreMinimo = CType(0, Long)
        '
        'PiantaREGa3
        '
        Me.PiantaREGa3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa3.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa3.ConsentiZero = True
        Me.PiantaREGa3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa3.Location = New System.Drawing.Point(8, 112)
        Me.PiantaREGa3.MantieniColore = False
        Me.PiantaREGa3.Multiline = True
        Me.PiantaREGa3.Name = "PiantaREGa3"
        Me.PiantaREGa3.NumeroCifreDecimali = 2
        Me.PiantaREGa3.SempreDecimali = False
        Me.PiantaREGa3.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa3.TabIndex = 45
        Me.PiantaREGa3.Text = "0,00"
        Me.PiantaREGa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa3.Valore = 0
        Me.PiantaREGa3.ValoreMassimo = CType(99999, Long)
        Me.PiantaREGa3.ValoreMinimo = CType(0, Long)
        '
        'PiantaREGa1
        '
        Me.PiantaREGa1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa1.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa1.ConsentiZero = True
        Me.PiantaREGa1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa1.Location = New System.Drawing.Point(8, 64)
        Me.PiantaREGa1.MantieniColore = False
        Me.PiantaREGa1.Multiline = True
        Me.PiantaREGa1.Name = "PiantaREGa1"
        Me.PiantaREGa1.NumeroCifreDecimali = 2
        Me.PiantaREGa1.SempreDecimali = False
        Me.PiantaREGa1.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa1.TabIndex = 44
        Me.PiantaREGa1.Text = "0,00"
        Me.PiantaREGa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa1.Valore = 0
        Me.PiantaREGa1.ValoreMassimo = CType(99999, Long)
        Me.PiantaREGa1.ValoreMinimo = CType(0, Long)
        '
        'MaggAREGa6
        '
        Me.MaggAREGa6.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa6.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa6.Location = New System.Drawing.Point(118, 184)
        Me.MaggAREGa6.Name = "MaggAREGa6"
        Me.MaggAREGa6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa6.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa6.TabIndex = 41
        Me.MaggAREGa6.Text = "SI`"
        Me.MaggAREGa6.UseVisualStyleBackColor = False
        '
        'MaggAREGa5
        '
        Me.MaggAREGa5.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa5.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa5.Location = New System.Drawing.Point(118, 160)
        Me.MaggAREGa5.Name = "MaggAREGa5"
        Me.MaggAREGa5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa5.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa5.TabIndex = 37
        Me.MaggAREGa5.Text = "SI`"
        Me.MaggAREGa5.UseVisualStyleBackColor = False
        '
        'MaggAREGa4
        '
        Me.MaggAREGa4.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa4.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa4.Location = New System.Drawing.Point(118, 136)
        Me.MaggAREGa4.Name = "MaggAREGa4"
        Me.MaggAREGa4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa4.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa4.TabIndex = 33
        Me.MaggAREGa4.Text = "SI`"
        Me.MaggAREGa4.UseVisualStyleBackColor = False
        '
        'MaggAREGa3
        '
        Me.MaggAREGa3.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa3.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa3.Location = New System.Drawing.Point(118, 112)
        Me.MaggAREGa3.Name = "MaggAREGa3"
        Me.MaggAREGa3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa3.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa3.TabIndex = 29
        Me.MaggAREGa3.Text = "SI`"
        Me.MaggAREGa3.UseVisualStyleBackColor = False
        '
        'MaggAREGa2
        '
        Me.MaggAREGa2.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa2.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa2.Location = New System.Drawing.Point(118, 88)
        Me.MaggAREGa2.Name = "MaggAREGa2"
        Me.MaggAREGa2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa2.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa2.TabIndex = 25
        Me.MaggAREGa2.Text = "SI`"
        Me.MaggAREGa2.UseVisualStyleBackColor = False
        '
        'MaggAREGa1
        '
        Me.MaggAREGa1.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa1.Location = New System.Drawing.Point(118, 64)
        Me.MaggAREGa1.Name = "MaggAREGa1"
        Me.MaggAREGa1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa1.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa1.TabIndex = 21
        Me.MaggAREGa1.Text = "SI`"
        Me.MaggAREGa1.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(104, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(100, 17)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Maggiorazione"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Crimson
        Me.Label16.Location = New System.Drawing.Point(144, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(50, 17)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "REGOLARE"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Crimson
        Me.Label22.Location = New System.Drawing.Point(120, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(16, 17)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "É"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Navy
        Me.Label23.Location = New System.Drawing.Point(8, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(97, 17)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "eventuale"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.NumeroAltriPiani)
        Me.GroupBox6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox6.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(65, 216)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Num piani fuori terra"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents MaggiorazioneVincolo As System.Windows.Forms.CheckBox
    Friend WithEvents tcDATI As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents MaggBREGa6 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBREGa5 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBREGa4 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBREGa3 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBREGa2 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBREGa1 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREGa2 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREGa6 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREGa5 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREGa4 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREGa3 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREGa1 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggAREGa6 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAREGa5 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAREGa4 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAREGa3 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAREGa2 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAREGa1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumeroAltriPiani As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents MaggBIRRa6 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBIRRa5 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBIRRa4 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBIRRa3 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBIRRa2 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBIRRa1 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRRa6 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRRa5 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRRa4 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRRa3 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRRa2 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRRa1 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggAIRRa1 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAIRRa2 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAIRRa3 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAIRRa4 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAIRRa5 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAIRRa6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents fraPIANTASEMPLICE As System.Windows.Forms.GroupBox
    Friend WithEvents MaggBREG6 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBREG5 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBREG4 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBREG3 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBREG2 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBREG1 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREG2 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREG6 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREG5 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREG4 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREG3 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaREG1 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggAREG6 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAREG5 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAREG4 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAREG3 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAREG2 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAREG1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblPIANTE4 As System.Windows.Forms.Label
    Friend WithEvents lblPIANTE6 As System.Windows.Forms.Label
    Friend WithEvents lblPIANTE5 As System.Windows.Forms.Label
    Friend WithEvents lblPIANTE3 As System.Windows.Forms.Label
    Friend WithEvents fraSCALA As System.Windows.Forms.GroupBox
    Friend WithEvents _lblSCALA_0 As System.Windows.Forms.Label
    Friend WithEvents _lblSCALA_1 As System.Windows.Forms.Label
    Friend WithEvents _lblSCALA_2 As System.Windows.Forms.Label
    Friend WithEvents _lblSCALA_3 As System.Windows.Forms.Label
    Friend WithEvents _lblSCALA_4 As System.Windows.Forms.Label
    Friend WithEvents _lblSCALA_5 As System.Windows.Forms.Label
    Friend WithEvents fraPIANTACOMPLICATA As System.Windows.Forms.GroupBox
    Friend WithEvents MaggBIRR6 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBIRR5 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBIRR4 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBIRR3 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBIRR2 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggBIRR1 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRR6 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRR5 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRR4 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRR3 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRR2 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRR1 As BoxNumerico.BoxNumerico
    Friend WithEvents MaggAIRR1 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAIRR2 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAIRR3 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAIRR4 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAIRR5 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggAIRR6 As System.Windows.Forms.CheckBox
    Friend WithEvents lblPIANTE9 As System.Windows.Forms.Label
    Friend WithEvents lblPIANTE11 As System.Windows.Forms.Label
    Friend WithEvents lblPIANTE12 As System.Windows.Forms.Label
    Friend WithEvents lblPIANTE10 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents gbSezioniComplicate As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggiorazioneASezioniIrRegolare As System.Windows.Forms.CheckBox
    Friend WithEvents MaggiorazioneBSezioniIRRegolare As BoxNumerico.BoxNumerico
    Friend WithEvents SezioniI As BoxNumerico.BoxNumerico
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents gbSezioniRegolari As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents SezioniR As BoxNumerico.BoxNumerico
    Friend WithEvents MaggiorazioneASezioniRegolare As System.Windows.Forms.CheckBox
    Friend WithEvents MaggiorazioneBSezioniRegolare As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MaggiorazioneAProspettiRegolare As System.Windows.Forms.CheckBox
    Friend WithEvents MaggiorazioneBProspettiIrregolare As BoxNumerico.BoxNumerico
    Friend WithEvents ProspettiR As BoxNumerico.BoxNumerico
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents nProspettiI As BoxNumerico.BoxNumerico
    Friend WithEvents MaggiorazioneBProspettiRegolare As BoxNumerico.BoxNumerico
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents MaggiorazioneAProspettiIrregolare As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblPROSPETTI7 As System.Windows.Forms.Label
    Friend WithEvents lblPROSPETTI1 As System.Windows.Forms.Label
    Friend WithEvents ProspettiI As BoxNumerico.BoxNumerico
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents nProspettiR As BoxNumerico.BoxNumerico
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
