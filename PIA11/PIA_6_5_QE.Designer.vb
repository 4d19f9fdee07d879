Partial Public NotInheritable Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Schede = New System.Windows.Forms.TabControl
        Me.TabPage1_LAVORI = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LAV_C_4 = New BoxTesto.BoxTesto.BoxTesto
        Me.LAV_C_3 = New BoxTesto.BoxTesto.BoxTesto
        Me.LAV_C_2 = New BoxTesto.BoxTesto.BoxTesto
        Me.LAV_C_1 = New BoxTesto.BoxTesto.BoxTesto
        Me.LAV_CS_4 = New System.Windows.Forms.CheckBox
        Me.LAV_CS_3 = New System.Windows.Forms.CheckBox
        Me.LAV_CS_2 = New System.Windows.Forms.CheckBox
        Me.LAV_CS_1 = New System.Windows.Forms.CheckBox
        Me.LAV_MC4 = New System.Windows.Forms.CheckBox
        Me.LAV_MC3 = New System.Windows.Forms.CheckBox
        Me.LAV_MC2 = New System.Windows.Forms.CheckBox
        Me.LAV_MC1 = New System.Windows.Forms.CheckBox
        Me.LAV_LavoroVero4 = New System.Windows.Forms.CheckBox
        Me.LAV_LavoroVero3 = New System.Windows.Forms.CheckBox
        Me.LAV_LavoroVero2 = New System.Windows.Forms.CheckBox
        Me.LAV_LavoroVero1 = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LAV_I2_C1 = New BoxNumerico.BoxNumerico
        Me.LAV_I2_C2 = New BoxNumerico.BoxNumerico
        Me.LAV_I2_C3 = New BoxNumerico.BoxNumerico
        Me.LAV_I2_C4 = New BoxNumerico.BoxNumerico
        Me.LAV_I3_C1 = New BoxNumerico.BoxNumerico
        Me.LAV_I3_C2 = New BoxNumerico.BoxNumerico
        Me.LAV_I3_C3 = New BoxNumerico.BoxNumerico
        Me.LAV_I3_C4 = New BoxNumerico.BoxNumerico
        Me.LAV_I4_C1 = New BoxNumerico.BoxNumerico
        Me.LAV_I4_C2 = New BoxNumerico.BoxNumerico
        Me.LAV_I4_C3 = New BoxNumerico.BoxNumerico
        Me.LAV_I4_C4 = New BoxNumerico.BoxNumerico
        Me.LAV_I5_C1 = New BoxNumerico.BoxNumerico
        Me.LAV_I5_C2 = New BoxNumerico.BoxNumerico
        Me.LAV_I5_C3 = New BoxNumerico.BoxNumerico
        Me.LAV_I5_C4 = New BoxNumerico.BoxNumerico
        Me.LAV_I6_C1 = New BoxNumerico.BoxNumerico
        Me.LAV_I6_C2 = New BoxNumerico.BoxNumerico
        Me.LAV_I6_C3 = New BoxNumerico.BoxNumerico
        Me.LAV_I6_C4 = New BoxNumerico.BoxNumerico
        Me.LAV_I7_C1 = New BoxNumerico.BoxNumerico
        Me.LAV_I7_C2 = New BoxNumerico.BoxNumerico
        Me.LAV_I7_C3 = New BoxNumerico.BoxNumerico
        Me.LAV_I7_C4 = New BoxNumerico.BoxNumerico
        Me.TabPage2_CONTABILITÀ = New System.Windows.Forms.TabPage
        Me.Lbl_Prestazioni = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.PRE_TLC1 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_TLC2 = New BoxTesto.BoxTesto.BoxTesto
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PRE_ILC2 = New BoxNumerico.BoxNumerico
        Me.PRE_ILC1 = New BoxNumerico.BoxNumerico
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PRE_DL_PI4 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_DL_PI3 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_DL_PI2 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_DL_PI1 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_DL_PB4 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_DL_PB3 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_DL_PB2 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_DL_PB1 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PE_PI4 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PE_PI3 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PE_PI2 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PE_PI1 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PE_PB4 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PE_PB3 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PE_PB2 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PE_PB1 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PD_PI4 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PD_PI3 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PD_PI2 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PD_PI1 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PD_PB4 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PD_PB3 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PD_PB2 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PD_PB1 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PP_PI4 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PP_PI3 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PP_PI2 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PP_PI1 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PP_PB4 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PP_PB3 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PP_PB2 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_PP_PB1 = New BoxTesto.BoxTesto.BoxTesto
        Me.PRE_CC_4 = New System.Windows.Forms.Label
        Me.PRE_CC_3 = New System.Windows.Forms.Label
        Me.PRE_CC_2 = New System.Windows.Forms.Label
        Me.PRE_CC_1 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PRE_II7_C1 = New BoxNumerico.BoxNumerico
        Me.PRE_II7_C2 = New BoxNumerico.BoxNumerico
        Me.PRE_II7_C3 = New BoxNumerico.BoxNumerico
        Me.PRE_II7_C4 = New BoxNumerico.BoxNumerico
        Me.TabPage3_ALTRIONORARI = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ONOR_R6_CA = New BoxNumerico.BoxNumerico
        Me.ONOR_R5_CA = New BoxNumerico.BoxNumerico
        Me.ONOR_R4_CA = New BoxNumerico.BoxNumerico
        Me.ONOR_R3_CA = New BoxNumerico.BoxNumerico
        Me.ONOR_R2_CA = New BoxNumerico.BoxNumerico
        Me.ONOR_R6_O = New BoxNumerico.BoxNumerico
        Me.ONOR_R5_O = New BoxNumerico.BoxNumerico
        Me.ONOR_R4_O = New BoxNumerico.BoxNumerico
        Me.ONOR_R3_O = New BoxNumerico.BoxNumerico
        Me.ONOR_R2_O = New BoxNumerico.BoxNumerico
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.ONOR_Perc_CA_1 = New BoxNumerico.BoxNumerico
        Me.ONOR_Perc_CA_RUP = New BoxNumerico.BoxNumerico
        Me.ONOR_Perc_CA_Cont = New BoxNumerico.BoxNumerico
        Me.ONOR_Perc_CA_CS = New BoxNumerico.BoxNumerico
        Me.ONOR_Perc_CA_CA = New BoxNumerico.BoxNumerico
        Me.CA4 = New BoxNumerico.BoxNumerico
        Me.ONOR_O1 = New BoxNumerico.BoxNumerico
        Me.ONOR_O5 = New BoxNumerico.BoxNumerico
        Me.ONOR_O4 = New BoxNumerico.BoxNumerico
        Me.CA3 = New BoxNumerico.BoxNumerico
        Me.CA1 = New BoxNumerico.BoxNumerico
        Me.CA5 = New BoxNumerico.BoxNumerico
        Me.ONOR_O3 = New BoxNumerico.BoxNumerico
        Me.CA2 = New BoxNumerico.BoxNumerico
        Me.ONOR_O2 = New BoxNumerico.BoxNumerico
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.ONOR_Perc_CA_Altro = New BoxNumerico.BoxNumerico
        Me.ONOR_O6 = New BoxNumerico.BoxNumerico
        Me.ONOR_O7 = New BoxNumerico.BoxNumerico
        Me.ONOR_CA7 = New BoxNumerico.BoxNumerico
        Me.ToTAltriCA = New BoxNumerico.BoxNumerico
        Me.ToTAltriOnorari = New BoxNumerico.BoxNumerico
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CCC_4 = New System.Windows.Forms.Label
        Me.CCC_3 = New System.Windows.Forms.Label
        Me.CCC_2 = New System.Windows.Forms.Label
        Me.CCC_1 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.III7_C1 = New BoxNumerico.BoxNumerico
        Me.III7_C2 = New BoxNumerico.BoxNumerico
        Me.III7_C3 = New BoxNumerico.BoxNumerico
        Me.III7_C4 = New BoxNumerico.BoxNumerico
        Me.I8_C1 = New BoxNumerico.BoxNumerico
        Me.I8_C2 = New BoxNumerico.BoxNumerico
        Me.I8_C3 = New BoxNumerico.BoxNumerico
        Me.I8_C4 = New BoxNumerico.BoxNumerico
        Me.I10_C1 = New BoxNumerico.BoxNumerico
        Me.ONOR_R1_CA = New BoxNumerico.BoxNumerico
        Me.I10_C2 = New BoxNumerico.BoxNumerico
        Me.I10_C3 = New BoxNumerico.BoxNumerico
        Me.I10_C4 = New BoxNumerico.BoxNumerico
        Me.I12_C1 = New BoxNumerico.BoxNumerico
        Me.ONOR_R1_O = New BoxNumerico.BoxNumerico
        Me.I12_C2 = New BoxNumerico.BoxNumerico
        Me.I12_C4 = New BoxNumerico.BoxNumerico
        Me.I12_C3 = New BoxNumerico.BoxNumerico
        Me.TabPage4_QUADRO = New System.Windows.Forms.TabPage
        Me.Label68 = New System.Windows.Forms.Label
        Me.QE_Q1 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.QE_Q20 = New System.Windows.Forms.Label
        Me.QE_Q19 = New System.Windows.Forms.Label
        Me.QE_Q18 = New System.Windows.Forms.Label
        Me.QE_Q17 = New System.Windows.Forms.Label
        Me.QE_Q16 = New System.Windows.Forms.Label
        Me.QE_Q15 = New System.Windows.Forms.Label
        Me.QE_Q14 = New System.Windows.Forms.Label
        Me.QE_Q13 = New System.Windows.Forms.Label
        Me.QE_Q12 = New System.Windows.Forms.Label
        Me.QE_Q11 = New System.Windows.Forms.Label
        Me.QE_Q10 = New System.Windows.Forms.Label
        Me.QE_Q9 = New System.Windows.Forms.Label
        Me.QE_Q8 = New System.Windows.Forms.Label
        Me.QE_Q7 = New System.Windows.Forms.Label
        Me.QE_Q6 = New System.Windows.Forms.Label
        Me.QE_Q5 = New System.Windows.Forms.Label
        Me.QE_Q4 = New System.Windows.Forms.Label
        Me.QE_Q3 = New System.Windows.Forms.Label
        Me.QE_Q2 = New System.Windows.Forms.Label
        Me.QE_I20 = New BoxNumerico.BoxNumerico
        Me.QE_I21 = New BoxNumerico.BoxNumerico
        Me.QE_I19 = New BoxNumerico.BoxNumerico
        Me.QE_P19 = New BoxNumerico.BoxNumerico
        Me.QE_I18 = New BoxNumerico.BoxNumerico
        Me.QE_P18 = New BoxNumerico.BoxNumerico
        Me.QE_I17 = New BoxNumerico.BoxNumerico
        Me.QE_I16 = New BoxNumerico.BoxNumerico
        Me.QE_P16 = New BoxNumerico.BoxNumerico
        Me.QE_I15 = New BoxNumerico.BoxNumerico
        Me.QE_P15 = New BoxNumerico.BoxNumerico
        Me.QE_I14 = New BoxNumerico.BoxNumerico
        Me.QE_P14 = New BoxNumerico.BoxNumerico
        Me.QE_I13 = New BoxNumerico.BoxNumerico
        Me.QE_I12 = New BoxNumerico.BoxNumerico
        Me.QE_I11 = New BoxNumerico.BoxNumerico
        Me.QE_I10 = New BoxNumerico.BoxNumerico
        Me.QE_I9 = New BoxNumerico.BoxNumerico
        Me.QE_I8 = New BoxNumerico.BoxNumerico
        Me.QE_I7 = New BoxNumerico.BoxNumerico
        Me.QE_I6 = New BoxNumerico.BoxNumerico
        Me.QE_I5 = New BoxNumerico.BoxNumerico
        Me.QE_I4 = New BoxNumerico.BoxNumerico
        Me.QE_I3 = New BoxNumerico.BoxNumerico
        Me.QE_P3 = New BoxNumerico.BoxNumerico
        Me.QE_I2 = New BoxNumerico.BoxNumerico
        Me.QE_P2 = New BoxNumerico.BoxNumerico
        Me.QE_I1 = New BoxNumerico.BoxNumerico
        Me.ESCI = New System.Windows.Forms.Button
        Me.CALCOLA = New System.Windows.Forms.Button
        Me.BoxNumerico5 = New BoxNumerico.BoxNumerico
        Me.BoxNumerico6 = New BoxNumerico.BoxNumerico
        Me.BoxNumerico7 = New BoxNumerico.BoxNumerico
        Me.BoxNumerico8 = New BoxNumerico.BoxNumerico
        Me.STAMPA = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Schede.SuspendLayout()
        Me.TabPage1_LAVORI.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2_CONTABILITÀ.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3_ALTRIONORARI.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage4_QUADRO.SuspendLayout()
        Me.SuspendLayout()
        '
        'Schede
        '
        Me.Schede.Controls.Add(Me.TabPage1_LAVORI)
        Me.Schede.Controls.Add(Me.TabPage2_CONTABILITÀ)
        Me.Schede.Controls.Add(Me.TabPage3_ALTRIONORARI)
        Me.Schede.Controls.Add(Me.TabPage4_QUADRO)
        Me.Schede.Location = New System.Drawing.Point(34, 12)
        Me.Schede.Name = "Schede"
        Me.Schede.SelectedIndex = 0
        Me.Schede.Size = New System.Drawing.Size(722, 607)
        Me.Schede.TabIndex = 4
        '
        'TabPage1_LAVORI
        '
        Me.TabPage1_LAVORI.Controls.Add(Me.GroupBox2)
        Me.TabPage1_LAVORI.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1_LAVORI.Name = "TabPage1_LAVORI"
        Me.TabPage1_LAVORI.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1_LAVORI.Size = New System.Drawing.Size(714, 581)
        Me.TabPage1_LAVORI.TabIndex = 1
        Me.TabPage1_LAVORI.Text = "PROFILO COMPLETO"
        Me.TabPage1_LAVORI.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LAV_C_4)
        Me.GroupBox2.Controls.Add(Me.LAV_C_3)
        Me.GroupBox2.Controls.Add(Me.LAV_C_2)
        Me.GroupBox2.Controls.Add(Me.LAV_C_1)
        Me.GroupBox2.Controls.Add(Me.LAV_CS_4)
        Me.GroupBox2.Controls.Add(Me.LAV_CS_3)
        Me.GroupBox2.Controls.Add(Me.LAV_CS_2)
        Me.GroupBox2.Controls.Add(Me.LAV_CS_1)
        Me.GroupBox2.Controls.Add(Me.LAV_MC4)
        Me.GroupBox2.Controls.Add(Me.LAV_MC3)
        Me.GroupBox2.Controls.Add(Me.LAV_MC2)
        Me.GroupBox2.Controls.Add(Me.LAV_MC1)
        Me.GroupBox2.Controls.Add(Me.LAV_LavoroVero4)
        Me.GroupBox2.Controls.Add(Me.LAV_LavoroVero3)
        Me.GroupBox2.Controls.Add(Me.LAV_LavoroVero2)
        Me.GroupBox2.Controls.Add(Me.LAV_LavoroVero1)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.LAV_I2_C1)
        Me.GroupBox2.Controls.Add(Me.LAV_I2_C2)
        Me.GroupBox2.Controls.Add(Me.LAV_I2_C3)
        Me.GroupBox2.Controls.Add(Me.LAV_I2_C4)
        Me.GroupBox2.Controls.Add(Me.LAV_I3_C1)
        Me.GroupBox2.Controls.Add(Me.LAV_I3_C2)
        Me.GroupBox2.Controls.Add(Me.LAV_I3_C3)
        Me.GroupBox2.Controls.Add(Me.LAV_I3_C4)
        Me.GroupBox2.Controls.Add(Me.LAV_I4_C1)
        Me.GroupBox2.Controls.Add(Me.LAV_I4_C2)
        Me.GroupBox2.Controls.Add(Me.LAV_I4_C3)
        Me.GroupBox2.Controls.Add(Me.LAV_I4_C4)
        Me.GroupBox2.Controls.Add(Me.LAV_I5_C1)
        Me.GroupBox2.Controls.Add(Me.LAV_I5_C2)
        Me.GroupBox2.Controls.Add(Me.LAV_I5_C3)
        Me.GroupBox2.Controls.Add(Me.LAV_I5_C4)
        Me.GroupBox2.Controls.Add(Me.LAV_I6_C1)
        Me.GroupBox2.Controls.Add(Me.LAV_I6_C2)
        Me.GroupBox2.Controls.Add(Me.LAV_I6_C3)
        Me.GroupBox2.Controls.Add(Me.LAV_I6_C4)
        Me.GroupBox2.Controls.Add(Me.LAV_I7_C1)
        Me.GroupBox2.Controls.Add(Me.LAV_I7_C2)
        Me.GroupBox2.Controls.Add(Me.LAV_I7_C3)
        Me.GroupBox2.Controls.Add(Me.LAV_I7_C4)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(677, 333)
        Me.GroupBox2.TabIndex = 110
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Diversi Lavori Retribuiti"
        '
        'LAV_C_4
        '
        Me.LAV_C_4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_C_4.ColoreFocus = System.Drawing.Color.Azure
        Me.LAV_C_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_C_4.Location = New System.Drawing.Point(567, 20)
        Me.LAV_C_4.MantieniColore = False
        Me.LAV_C_4.Multiline = True
        Me.LAV_C_4.Name = "LAV_C_4"
        Me.LAV_C_4.Prestazioni = ""
        Me.LAV_C_4.Size = New System.Drawing.Size(100, 21)
        Me.LAV_C_4.TabIndex = 139
        Me.LAV_C_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LAV_C_4.TipoDiTesto = ""
        Me.ToolTip1.SetToolTip(Me.LAV_C_4, "Inserire il CODICE della prestazione")
        '
        'LAV_C_3
        '
        Me.LAV_C_3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_C_3.ColoreFocus = System.Drawing.Color.Azure
        Me.LAV_C_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_C_3.Location = New System.Drawing.Point(460, 20)
        Me.LAV_C_3.MantieniColore = False
        Me.LAV_C_3.Multiline = True
        Me.LAV_C_3.Name = "LAV_C_3"
        Me.LAV_C_3.Prestazioni = ""
        Me.LAV_C_3.Size = New System.Drawing.Size(100, 21)
        Me.LAV_C_3.TabIndex = 138
        Me.LAV_C_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LAV_C_3.TipoDiTesto = ""
        Me.ToolTip1.SetToolTip(Me.LAV_C_3, "Inserire il CODICE della prestazione")
        '
        'LAV_C_2
        '
        Me.LAV_C_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_C_2.ColoreFocus = System.Drawing.Color.Azure
        Me.LAV_C_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_C_2.Location = New System.Drawing.Point(353, 20)
        Me.LAV_C_2.MantieniColore = False
        Me.LAV_C_2.Multiline = True
        Me.LAV_C_2.Name = "LAV_C_2"
        Me.LAV_C_2.Prestazioni = ""
        Me.LAV_C_2.Size = New System.Drawing.Size(100, 21)
        Me.LAV_C_2.TabIndex = 137
        Me.LAV_C_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LAV_C_2.TipoDiTesto = ""
        Me.ToolTip1.SetToolTip(Me.LAV_C_2, "Inserire il CODICE della prestazione")
        '
        'LAV_C_1
        '
        Me.LAV_C_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_C_1.ColoreFocus = System.Drawing.Color.Azure
        Me.LAV_C_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_C_1.Location = New System.Drawing.Point(245, 19)
        Me.LAV_C_1.MantieniColore = False
        Me.LAV_C_1.Multiline = True
        Me.LAV_C_1.Name = "LAV_C_1"
        Me.LAV_C_1.Prestazioni = ""
        Me.LAV_C_1.Size = New System.Drawing.Size(100, 21)
        Me.LAV_C_1.TabIndex = 136
        Me.LAV_C_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LAV_C_1.TipoDiTesto = ""
        Me.ToolTip1.SetToolTip(Me.LAV_C_1, "Inserire il CODICE della prestazione")
        '
        'LAV_CS_4
        '
        Me.LAV_CS_4.AutoSize = True
        Me.LAV_CS_4.BackColor = System.Drawing.Color.Transparent
        Me.LAV_CS_4.Location = New System.Drawing.Point(610, 244)
        Me.LAV_CS_4.Name = "LAV_CS_4"
        Me.LAV_CS_4.Size = New System.Drawing.Size(15, 14)
        Me.LAV_CS_4.TabIndex = 135
        Me.LAV_CS_4.UseVisualStyleBackColor = False
        '
        'LAV_CS_3
        '
        Me.LAV_CS_3.AutoSize = True
        Me.LAV_CS_3.BackColor = System.Drawing.Color.Transparent
        Me.LAV_CS_3.Location = New System.Drawing.Point(509, 244)
        Me.LAV_CS_3.Name = "LAV_CS_3"
        Me.LAV_CS_3.Size = New System.Drawing.Size(15, 14)
        Me.LAV_CS_3.TabIndex = 134
        Me.LAV_CS_3.UseVisualStyleBackColor = False
        '
        'LAV_CS_2
        '
        Me.LAV_CS_2.AutoSize = True
        Me.LAV_CS_2.BackColor = System.Drawing.Color.Transparent
        Me.LAV_CS_2.Location = New System.Drawing.Point(396, 244)
        Me.LAV_CS_2.Name = "LAV_CS_2"
        Me.LAV_CS_2.Size = New System.Drawing.Size(15, 14)
        Me.LAV_CS_2.TabIndex = 133
        Me.LAV_CS_2.UseVisualStyleBackColor = False
        '
        'LAV_CS_1
        '
        Me.LAV_CS_1.AutoSize = True
        Me.LAV_CS_1.BackColor = System.Drawing.Color.Transparent
        Me.LAV_CS_1.Location = New System.Drawing.Point(286, 244)
        Me.LAV_CS_1.Name = "LAV_CS_1"
        Me.LAV_CS_1.Size = New System.Drawing.Size(15, 14)
        Me.LAV_CS_1.TabIndex = 132
        Me.LAV_CS_1.UseVisualStyleBackColor = False
        '
        'LAV_MC4
        '
        Me.LAV_MC4.AutoSize = True
        Me.LAV_MC4.BackColor = System.Drawing.Color.Transparent
        Me.LAV_MC4.Location = New System.Drawing.Point(610, 217)
        Me.LAV_MC4.Name = "LAV_MC4"
        Me.LAV_MC4.Size = New System.Drawing.Size(15, 14)
        Me.LAV_MC4.TabIndex = 131
        Me.LAV_MC4.UseVisualStyleBackColor = False
        '
        'LAV_MC3
        '
        Me.LAV_MC3.AutoSize = True
        Me.LAV_MC3.BackColor = System.Drawing.Color.Transparent
        Me.LAV_MC3.Location = New System.Drawing.Point(509, 217)
        Me.LAV_MC3.Name = "LAV_MC3"
        Me.LAV_MC3.Size = New System.Drawing.Size(15, 14)
        Me.LAV_MC3.TabIndex = 130
        Me.LAV_MC3.UseVisualStyleBackColor = False
        '
        'LAV_MC2
        '
        Me.LAV_MC2.AutoSize = True
        Me.LAV_MC2.BackColor = System.Drawing.Color.Transparent
        Me.LAV_MC2.Location = New System.Drawing.Point(396, 217)
        Me.LAV_MC2.Name = "LAV_MC2"
        Me.LAV_MC2.Size = New System.Drawing.Size(15, 14)
        Me.LAV_MC2.TabIndex = 129
        Me.LAV_MC2.UseVisualStyleBackColor = False
        '
        'LAV_MC1
        '
        Me.LAV_MC1.AutoSize = True
        Me.LAV_MC1.BackColor = System.Drawing.Color.Transparent
        Me.LAV_MC1.Location = New System.Drawing.Point(286, 217)
        Me.LAV_MC1.Name = "LAV_MC1"
        Me.LAV_MC1.Size = New System.Drawing.Size(15, 14)
        Me.LAV_MC1.TabIndex = 128
        Me.LAV_MC1.UseVisualStyleBackColor = False
        '
        'LAV_LavoroVero4
        '
        Me.LAV_LavoroVero4.AutoSize = True
        Me.LAV_LavoroVero4.BackColor = System.Drawing.Color.Transparent
        Me.LAV_LavoroVero4.Checked = True
        Me.LAV_LavoroVero4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LAV_LavoroVero4.Location = New System.Drawing.Point(610, 190)
        Me.LAV_LavoroVero4.Name = "LAV_LavoroVero4"
        Me.LAV_LavoroVero4.Size = New System.Drawing.Size(15, 14)
        Me.LAV_LavoroVero4.TabIndex = 127
        Me.LAV_LavoroVero4.UseVisualStyleBackColor = False
        '
        'LAV_LavoroVero3
        '
        Me.LAV_LavoroVero3.AutoSize = True
        Me.LAV_LavoroVero3.BackColor = System.Drawing.Color.Transparent
        Me.LAV_LavoroVero3.Checked = True
        Me.LAV_LavoroVero3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LAV_LavoroVero3.Location = New System.Drawing.Point(509, 190)
        Me.LAV_LavoroVero3.Name = "LAV_LavoroVero3"
        Me.LAV_LavoroVero3.Size = New System.Drawing.Size(15, 14)
        Me.LAV_LavoroVero3.TabIndex = 126
        Me.LAV_LavoroVero3.UseVisualStyleBackColor = False
        '
        'LAV_LavoroVero2
        '
        Me.LAV_LavoroVero2.AutoSize = True
        Me.LAV_LavoroVero2.BackColor = System.Drawing.Color.Transparent
        Me.LAV_LavoroVero2.Checked = True
        Me.LAV_LavoroVero2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LAV_LavoroVero2.Location = New System.Drawing.Point(396, 190)
        Me.LAV_LavoroVero2.Name = "LAV_LavoroVero2"
        Me.LAV_LavoroVero2.Size = New System.Drawing.Size(15, 14)
        Me.LAV_LavoroVero2.TabIndex = 125
        Me.LAV_LavoroVero2.UseVisualStyleBackColor = False
        '
        'LAV_LavoroVero1
        '
        Me.LAV_LavoroVero1.AutoSize = True
        Me.LAV_LavoroVero1.BackColor = System.Drawing.Color.Transparent
        Me.LAV_LavoroVero1.Checked = True
        Me.LAV_LavoroVero1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LAV_LavoroVero1.Location = New System.Drawing.Point(286, 190)
        Me.LAV_LavoroVero1.Name = "LAV_LavoroVero1"
        Me.LAV_LavoroVero1.Size = New System.Drawing.Size(15, 14)
        Me.LAV_LavoroVero1.TabIndex = 111
        Me.LAV_LavoroVero1.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.PowderBlue
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 186)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(230, 21)
        Me.Label14.TabIndex = 124
        Me.Label14.Text = "Coll. ai sensi del c. 5 art. 409 c.p.c."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.PowderBlue
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(6, 284)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(230, 21)
        Me.Label13.TabIndex = 123
        Me.Label13.Text = "Compenso lordo per rimborsi"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.PowderBlue
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(6, 154)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(230, 21)
        Me.Label12.TabIndex = 122
        Me.Label12.Text = "Interessi moratori e altri accessori non"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.PowderBlue
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 127)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(230, 21)
        Me.Label11.TabIndex = 121
        Me.Label11.Text = "Contributo integrativo (2% sull'imponibile)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.PowderBlue
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 240)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(230, 21)
        Me.Label10.TabIndex = 120
        Me.Label10.Text = "Se coll. a progetto chi pagava la cassa?"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.PowderBlue
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 213)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(230, 21)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "Maternità+b.g.-il.(+alleg.) a lav.aut./coll."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.PowderBlue
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(230, 21)
        Me.Label8.TabIndex = 118
        Me.Label8.Text = "Contributi ridotti art. 1 commi 202 e 203"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.PowderBlue
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(230, 21)
        Me.Label7.TabIndex = 117
        Me.Label7.Text = "Collaborazione autonoma professionale"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.PowderBlue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 21)
        Me.Label6.TabIndex = 116
        Me.Label6.Text = "Lavoro dipendente/assimilato"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.PowderBlue
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(6, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(230, 21)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "Tipologia dei lavori effettuati"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Bisque
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Location = New System.Drawing.Point(3, 317)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(671, 13)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "Se sono stati svoltgi lavori presso soggetto/i diverso/i dall'indicato/i prego co" & _
            "mpilare la presente sezione"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LAV_I2_C1
        '
        Me.LAV_I2_C1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_I2_C1.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I2_C1.ConsentiZero = True
        Me.LAV_I2_C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I2_C1.Location = New System.Drawing.Point(246, 46)
        Me.LAV_I2_C1.MantieniColore = False
        Me.LAV_I2_C1.Multiline = True
        Me.LAV_I2_C1.Name = "LAV_I2_C1"
        Me.LAV_I2_C1.NumeroCifreDecimali = 2
        Me.LAV_I2_C1.SempreDecimali = False
        Me.LAV_I2_C1.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I2_C1.TabIndex = 1
        Me.LAV_I2_C1.Text = "0,00"
        Me.LAV_I2_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I2_C1.Valore = 0
        Me.LAV_I2_C1.ValoreMassimo = 1000000000000.0R
        Me.LAV_I2_C1.ValoreMinimo = 0
        '
        'LAV_I2_C2
        '
        Me.LAV_I2_C2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_I2_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I2_C2.ConsentiZero = True
        Me.LAV_I2_C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I2_C2.Location = New System.Drawing.Point(353, 46)
        Me.LAV_I2_C2.MantieniColore = False
        Me.LAV_I2_C2.Multiline = True
        Me.LAV_I2_C2.Name = "LAV_I2_C2"
        Me.LAV_I2_C2.NumeroCifreDecimali = 2
        Me.LAV_I2_C2.SempreDecimali = False
        Me.LAV_I2_C2.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I2_C2.TabIndex = 3
        Me.LAV_I2_C2.Text = "0,00"
        Me.LAV_I2_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I2_C2.Valore = 0
        Me.LAV_I2_C2.ValoreMassimo = 1000000000000.0R
        Me.LAV_I2_C2.ValoreMinimo = 0
        '
        'LAV_I2_C3
        '
        Me.LAV_I2_C3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_I2_C3.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I2_C3.ConsentiZero = True
        Me.LAV_I2_C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I2_C3.Location = New System.Drawing.Point(460, 46)
        Me.LAV_I2_C3.MantieniColore = False
        Me.LAV_I2_C3.Multiline = True
        Me.LAV_I2_C3.Name = "LAV_I2_C3"
        Me.LAV_I2_C3.NumeroCifreDecimali = 2
        Me.LAV_I2_C3.SempreDecimali = False
        Me.LAV_I2_C3.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I2_C3.TabIndex = 4
        Me.LAV_I2_C3.Text = "0,00"
        Me.LAV_I2_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I2_C3.Valore = 0
        Me.LAV_I2_C3.ValoreMassimo = 1000000000000.0R
        Me.LAV_I2_C3.ValoreMinimo = 0
        '
        'LAV_I2_C4
        '
        Me.LAV_I2_C4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_I2_C4.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I2_C4.ConsentiZero = True
        Me.LAV_I2_C4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I2_C4.Location = New System.Drawing.Point(567, 46)
        Me.LAV_I2_C4.MantieniColore = False
        Me.LAV_I2_C4.Multiline = True
        Me.LAV_I2_C4.Name = "LAV_I2_C4"
        Me.LAV_I2_C4.NumeroCifreDecimali = 2
        Me.LAV_I2_C4.SempreDecimali = False
        Me.LAV_I2_C4.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I2_C4.TabIndex = 5
        Me.LAV_I2_C4.Text = "0,00"
        Me.LAV_I2_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I2_C4.Valore = 0
        Me.LAV_I2_C4.ValoreMassimo = 1000000000000.0R
        Me.LAV_I2_C4.ValoreMinimo = 0
        '
        'LAV_I3_C1
        '
        Me.LAV_I3_C1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_I3_C1.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I3_C1.ConsentiZero = True
        Me.LAV_I3_C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I3_C1.Location = New System.Drawing.Point(246, 73)
        Me.LAV_I3_C1.MantieniColore = False
        Me.LAV_I3_C1.Multiline = True
        Me.LAV_I3_C1.Name = "LAV_I3_C1"
        Me.LAV_I3_C1.NumeroCifreDecimali = 2
        Me.LAV_I3_C1.SempreDecimali = False
        Me.LAV_I3_C1.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I3_C1.TabIndex = 6
        Me.LAV_I3_C1.Text = "0,00"
        Me.LAV_I3_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I3_C1.Valore = 0
        Me.LAV_I3_C1.ValoreMassimo = 1000000000000.0R
        Me.LAV_I3_C1.ValoreMinimo = 0
        '
        'LAV_I3_C2
        '
        Me.LAV_I3_C2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_I3_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I3_C2.ConsentiZero = True
        Me.LAV_I3_C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I3_C2.Location = New System.Drawing.Point(353, 73)
        Me.LAV_I3_C2.MantieniColore = False
        Me.LAV_I3_C2.Multiline = True
        Me.LAV_I3_C2.Name = "LAV_I3_C2"
        Me.LAV_I3_C2.NumeroCifreDecimali = 2
        Me.LAV_I3_C2.SempreDecimali = False
        Me.LAV_I3_C2.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I3_C2.TabIndex = 8
        Me.LAV_I3_C2.Text = "0,00"
        Me.LAV_I3_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I3_C2.Valore = 0
        Me.LAV_I3_C2.ValoreMassimo = 1000000000000.0R
        Me.LAV_I3_C2.ValoreMinimo = 0
        '
        'LAV_I3_C3
        '
        Me.LAV_I3_C3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_I3_C3.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I3_C3.ConsentiZero = True
        Me.LAV_I3_C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

    Friend WithEvents Schede As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1_LAVORI As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LAV_C_4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents LAV_C_3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents LAV_C_2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents LAV_C_1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents LAV_CS_4 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_CS_3 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_CS_2 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_CS_1 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_MC4 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_MC3 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_MC2 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_MC1 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_LavoroVero4 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_LavoroVero3 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_LavoroVero2 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_LavoroVero1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LAV_I2_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I2_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I2_C3 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I2_C4 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I3_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I3_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I3_C3 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I3_C4 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I4_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I4_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I4_C3 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I4_C4 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I5_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I5_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I5_C3 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I5_C4 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I6_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I6_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I6_C3 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I6_C4 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I7_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I7_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I7_C3 As BoxNumerico.BoxNumerico
    Friend WithEvents LAV_I7_C4 As BoxNumerico.BoxNumerico
    Friend WithEvents TabPage2_CONTABILITÀ As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Prestazioni As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PRE_TLC1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_TLC2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PRE_ILC2 As BoxNumerico.BoxNumerico
    Friend WithEvents PRE_ILC1 As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PRE_DL_PI4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PI3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PI2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PI1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PB4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PB3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PB2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PB1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PI4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PI3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PI2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PI1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PB4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PB3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PB2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PB1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PI4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PI3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PI2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PI1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PB4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PB3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PB2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PB1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PI4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PI3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PI2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PI1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PB4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PB3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PB2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PB1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_CC_4 As System.Windows.Forms.Label
    Friend WithEvents PRE_CC_3 As System.Windows.Forms.Label
    Friend WithEvents PRE_CC_2 As System.Windows.Forms.Label
    Friend WithEvents PRE_CC_1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PRE_II7_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents PRE_II7_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents PRE_II7_C3 As BoxNumerico.BoxNumerico
    Friend WithEvents PRE_II7_C4 As BoxNumerico.BoxNumerico
    Friend WithEvents TabPage3_ALTRIONORARI As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ONOR_R6_CA As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R5_CA As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R4_CA As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R3_CA As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R2_CA As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R6_O As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R5_O As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R4_O As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R3_O As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R2_O As BoxNumerico.BoxNumerico
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ONOR_Perc_CA_1 As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_Perc_CA_RUP As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_Perc_CA_Cont As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_Perc_CA_CS As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_Perc_CA_CA As BoxNumerico.BoxNumerico
    Friend WithEvents CA4 As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_O1 As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_O5 As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_O4 As BoxNumerico.BoxNumerico
    Friend WithEvents CA3 As BoxNumerico.BoxNumerico
    Friend WithEvents CA1 As BoxNumerico.BoxNumerico
    Friend WithEvents CA5 As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_O3 As BoxNumerico.BoxNumerico
    Friend WithEvents CA2 As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_O2 As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ONOR_Perc_CA_Altro As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_O6 As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_O7 As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_CA7 As BoxNumerico.BoxNumerico
    Friend WithEvents ToTAltriCA As BoxNumerico.BoxNumerico
    Friend WithEvents ToTAltriOnorari As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CCC_4 As System.Windows.Forms.Label
    Friend WithEvents CCC_3 As System.Windows.Forms.Label
    Friend WithEvents CCC_2 As System.Windows.Forms.Label
    Friend WithEvents CCC_1 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents III7_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents III7_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents III7_C3 As BoxNumerico.BoxNumerico
    Friend WithEvents III7_C4 As BoxNumerico.BoxNumerico
    Friend WithEvents I8_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents I8_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents I8_C3 As BoxNumerico.BoxNumerico
    Friend WithEvents I8_C4 As BoxNumerico.BoxNumerico
    Friend WithEvents I10_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R1_CA As BoxNumerico.BoxNumerico
    Friend WithEvents I10_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents I10_C3 As BoxNumerico.BoxNumerico
    Friend WithEvents I10_C4 As BoxNumerico.BoxNumerico
    Friend WithEvents I12_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R1_O As BoxNumerico.BoxNumerico
    Friend WithEvents I12_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents I12_C4 As BoxNumerico.BoxNumerico
    Friend WithEvents I12_C3 As BoxNumerico.BoxNumerico
    Friend WithEvents TabPage4_QUADRO As System.Windows.Forms.TabPage
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents QE_Q1 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents QE_Q20 As System.Windows.Forms.Label
    Friend WithEvents QE_Q19 As System.Windows.Forms.Label
    Friend WithEvents QE_Q18 As System.Windows.Forms.Label
    Friend WithEvents QE_Q17 As System.Windows.Forms.Label
    Friend WithEvents QE_Q16 As System.Windows.Forms.Label
    Friend WithEvents QE_Q15 As System.Windows.Forms.Label
    Friend WithEvents QE_Q14 As System.Windows.Forms.Label
    Friend WithEvents QE_Q13 As System.Windows.Forms.Label
    Friend WithEvents QE_Q12 As System.Windows.Forms.Label
    Friend WithEvents QE_Q11 As System.Windows.Forms.Label
    Friend WithEvents QE_Q10 As System.Windows.Forms.Label
    Friend WithEvents QE_Q9 As System.Windows.Forms.Label
    Friend WithEvents QE_Q8 As System.Windows.Forms.Label
    Friend WithEvents QE_Q7 As System.Windows.Forms.Label
    Friend WithEvents QE_Q6 As System.Windows.Forms.Label
    Friend WithEvents QE_Q5 As System.Windows.Forms.Label
    Friend WithEvents QE_Q4 As System.Windows.Forms.Label
    Friend WithEvents QE_Q3 As System.Windows.Forms.Label
    Friend WithEvents QE_Q2 As System.Windows.Forms.Label
    Friend WithEvents QE_I20 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I21 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I19 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_P19 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I18 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_P18 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I17 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I16 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_P16 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I15 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_P15 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I14 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_P14 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I13 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I12 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I11 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I10 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I9 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I8 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I7 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I6 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I5 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I4 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I3 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_P3 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I2 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_P2 As BoxNumerico.BoxNumerico
    Friend WithEvents QE_I1 As BoxNumerico.BoxNumerico
    Friend WithEvents ESCI As System.Windows.Forms.Button
    Friend WithEvents CALCOLA As System.Windows.Forms.Button
    Friend WithEvents BoxNumerico5 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumerico6 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumerico7 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumerico8 As BoxNumerico.BoxNumerico
    Friend WithEvents STAMPA As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
