Partial Class Form8
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeBoltAnalysisTab()
        '
        'txtPrecaricoMinBullone
        '
        Me.txtPrecaricoMinBullone.Name = "txtPrecaricoMinBullone"
        Me.txtPrecaricoMinBullone.ReadOnly = True
        Me.txtPrecaricoMinBullone.Size = New System.Drawing.Size(135, 30)
        Me.txtPrecaricoMinBullone.TabIndex = 114
        Me.txtPrecaricoMinBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(739, 100)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(203, 23)
        Me.Label57.TabIndex = 112
        Me.Label57.Text = "Minimum fastener force"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(1151, 100)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(23, 23)
        Me.Label58.TabIndex = 113
        Me.Label58.Text = "N"
        '
        'txtPrecaricoMaxBullone
        '
        Me.txtPrecaricoMaxBullone.BackColor = System.Drawing.Color.Lime
        Me.txtPrecaricoMaxBullone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecaricoMaxBullone.Location = New System.Drawing.Point(1007, 58)
        Me.txtPrecaricoMaxBullone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoMaxBullone.Name = "txtPrecaricoMaxBullone"
        Me.txtPrecaricoMaxBullone.ReadOnly = True
        Me.txtPrecaricoMaxBullone.Size = New System.Drawing.Size(135, 30)
        Me.txtPrecaricoMaxBullone.TabIndex = 111
        Me.txtPrecaricoMaxBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(739, 62)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(206, 23)
        Me.Label59.TabIndex = 109
        Me.Label59.Text = "Maximum fastener force"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(1151, 62)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(23, 23)
        Me.Label60.TabIndex = 110
        Me.Label60.Text = "N"
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(28, 219)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox25.Multiline = True
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(1157, 64)
        Me.TextBox25.TabIndex = 28
        '
        'txtFattoreSicurezza
        '
        Me.txtFattoreSicurezza.BackColor = System.Drawing.Color.White
        Me.txtFattoreSicurezza.Location = New System.Drawing.Point(389, 135)
        Me.txtFattoreSicurezza.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFattoreSicurezza.Name = "txtFattoreSicurezza"
        Me.txtFattoreSicurezza.ReadOnly = True
        Me.txtFattoreSicurezza.Size = New System.Drawing.Size(132, 30)
        Me.txtFattoreSicurezza.TabIndex = 27
        Me.txtFattoreSicurezza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(24, 139)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(111, 23)
        Me.Label56.TabIndex = 26
        Me.Label56.Text = "Safety factor"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(24, 100)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(289, 23)
        Me.Label54.TabIndex = 23
        Me.Label54.Text = "Minimum Clamping Force required "
        '
        'txtPrecaricoMinApplicazione
        '
        Me.txtPrecaricoMinApplicazione.BackColor = System.Drawing.Color.Lime
        Me.txtPrecaricoMinApplicazione.Location = New System.Drawing.Point(389, 96)
        Me.txtPrecaricoMinApplicazione.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoMinApplicazione.Name = "txtPrecaricoMinApplicazione"
        Me.txtPrecaricoMinApplicazione.ReadOnly = True
        Me.txtPrecaricoMinApplicazione.Size = New System.Drawing.Size(132, 30)
        Me.txtPrecaricoMinApplicazione.TabIndex = 24
        Me.txtPrecaricoMinApplicazione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(531, 100)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(23, 23)
        Me.Label55.TabIndex = 25
        Me.Label55.Text = "N"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(24, 62)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(292, 23)
        Me.Label48.TabIndex = 20
        Me.Label48.Text = "Maximum Clamping Force required "
        '
        'txtPrecaricoMaxApplicazione
        '
        Me.txtPrecaricoMaxApplicazione.BackColor = System.Drawing.Color.Lime
        Me.txtPrecaricoMaxApplicazione.Location = New System.Drawing.Point(389, 58)
        Me.txtPrecaricoMaxApplicazione.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoMaxApplicazione.Name = "txtPrecaricoMaxApplicazione"
        Me.txtPrecaricoMaxApplicazione.ReadOnly = True
        Me.txtPrecaricoMaxApplicazione.Size = New System.Drawing.Size(132, 30)
        Me.txtPrecaricoMaxApplicazione.TabIndex = 21
        Me.txtPrecaricoMaxApplicazione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(531, 62)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(23, 23)
        Me.Label49.TabIndex = 22
        Me.Label49.Text = "N"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label81)
        Me.GroupBox3.Controls.Add(Me.TextBox17)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.txtValoreForzaTaglioEsterna)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.txtPrecaricoPerMotiviFunzionali)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.txtValorePrecaricoAntiSlittamento)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.txtValoreForzaAssialeEsterna)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 20)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(1217, 204)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(475, 135)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 23)
        Me.Label31.TabIndex = 84
        Me.Label31.Text = "N"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(24, 135)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(266, 23)
        Me.Label81.TabIndex = 83
        Me.Label81.Text = "Lower limit of the dynamic force"
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(333, 132)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(132, 30)
        Me.TextBox17.TabIndex = 82
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(0, 0)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(1217, 30)
        Me.TextBox2.TabIndex = 77
        Me.TextBox2.Text = "EXTERNAL FORCES"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(475, 95)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(23, 23)
        Me.Label52.TabIndex = 28
        Me.Label52.Text = "N"
        '
        'txtValoreForzaTaglioEsterna
        '
        Me.txtValoreForzaTaglioEsterna.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreForzaTaglioEsterna.Location = New System.Drawing.Point(333, 91)
        Me.txtValoreForzaTaglioEsterna.Margin = New System.Windows.Forms.Padding(4)
        Me.txtValoreForzaTaglioEsterna.Name = "txtValoreForzaTaglioEsterna"
        Me.txtValoreForzaTaglioEsterna.ReadOnly = True
        Me.txtValoreForzaTaglioEsterna.Size = New System.Drawing.Size(132, 30)
        Me.txtValoreForzaTaglioEsterna.TabIndex = 27
        Me.txtValoreForzaTaglioEsterna.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(24, 94)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(261, 23)
        Me.Label53.TabIndex = 26
        Me.Label53.Text = "Value of the shear force applied"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(1152, 96)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(23, 23)
        Me.Label51.TabIndex = 25
        Me.Label51.Text = "N"
        '
        'txtPrecaricoPerMotiviFunzionali
        '
        Me.txtPrecaricoPerMotiviFunzionali.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecaricoPerMotiviFunzionali.Location = New System.Drawing.Point(1011, 91)
        Me.txtPrecaricoPerMotiviFunzionali.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoPerMotiviFunzionali.Name = "txtPrecaricoPerMotiviFunzionali"
        Me.txtPrecaricoPerMotiviFunzionali.ReadOnly = True
        Me.txtPrecaricoPerMotiviFunzionali.Size = New System.Drawing.Size(132, 30)
        Me.txtPrecaricoPerMotiviFunzionali.TabIndex = 24
        Me.txtPrecaricoPerMotiviFunzionali.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(548, 94)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(320, 23)
        Me.Label50.TabIndex = 23
        Me.Label50.Text = "Preload required for functional reasons"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(1151, 57)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(23, 23)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "N"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(547, 55)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(335, 23)
        Me.Label41.TabIndex = 15
        Me.Label41.Text = "Clamp force required to prevent slippage"
        '
        'txtValorePrecaricoAntiSlittamento
        '
        Me.txtValorePrecaricoAntiSlittamento.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValorePrecaricoAntiSlittamento.Location = New System.Drawing.Point(1009, 53)
        Me.txtValorePrecaricoAntiSlittamento.Margin = New System.Windows.Forms.Padding(4)
        Me.txtValorePrecaricoAntiSlittamento.Name = "txtValorePrecaricoAntiSlittamento"
        Me.txtValorePrecaricoAntiSlittamento.ReadOnly = True
        Me.txtValorePrecaricoAntiSlittamento.Size = New System.Drawing.Size(132, 30)
        Me.txtValorePrecaricoAntiSlittamento.TabIndex = 14
        Me.txtValorePrecaricoAntiSlittamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(475, 55)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(23, 23)
        Me.Label46.TabIndex = 5
        Me.Label46.Text = "N"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(24, 55)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(268, 23)
        Me.Label47.TabIndex = 4
        Me.Label47.Text = "Value of the axially applied force"
        '
        'txtValoreForzaAssialeEsterna
        '
        Me.txtValoreForzaAssialeEsterna.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreForzaAssialeEsterna.Location = New System.Drawing.Point(333, 52)
        Me.txtValoreForzaAssialeEsterna.Margin = New System.Windows.Forms.Padding(4)
        Me.txtValoreForzaAssialeEsterna.Name = "txtValoreForzaAssialeEsterna"
        Me.txtValoreForzaAssialeEsterna.ReadOnly = True
        Me.txtValoreForzaAssialeEsterna.Size = New System.Drawing.Size(132, 30)
        Me.txtValoreForzaAssialeEsterna.TabIndex = 3
        Me.txtValoreForzaAssialeEsterna.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.GroupBox17)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 69)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(1232, 701)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Bolt analysis"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label42)
        Me.GroupBox17.Controls.Add(Me.TextBox55)
        Me.GroupBox17.Location = New System.Drawing.Point(279, 7)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox17.Size = New System.Drawing.Size(640, 80)
        Me.GroupBox17.TabIndex = 110
        Me.GroupBox17.TabStop = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(23, 34)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(120, 23)
        Me.Label42.TabIndex = 109
        Me.Label42.Text = "Project name:"
        '
        'TextBox55
        '
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(165, 31)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox55.Multiline = True
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(447, 28)
        Me.TextBox55.TabIndex = 81
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.txtPrecaricoMinAmmissibile)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.txtTighteningFactor)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtPrecaricoSnervamento)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtPrecaricoMaxAmmissibile)
        Me.GroupBox2.Controls.Add(Me.txtCoefficienteAttritoFiletto)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.txtCoefficienteAttritoSottoTesta)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 402)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(1213, 219)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(1217, 30)
        Me.TextBox1.TabIndex = 77
        Me.TextBox1.Text = "FASTENER FORCES ANALYSIS"
        '
        'txtPrecaricoMinAmmissibile
        '
        Me.txtPrecaricoMinAmmissibile.BackColor = System.Drawing.Color.Lime
        Me.txtPrecaricoMinAmmissibile.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecaricoMinAmmissibile.Location = New System.Drawing.Point(965, 137)
        Me.txtPrecaricoMinAmmissibile.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoMinAmmissibile.Name = "txtPrecaricoMinAmmissibile"
        Me.txtPrecaricoMinAmmissibile.ReadOnly = True
        Me.txtPrecaricoMinAmmissibile.Size = New System.Drawing.Size(128, 30)
        Me.txtPrecaricoMinAmmissibile.TabIndex = 108
        Me.txtPrecaricoMinAmmissibile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(649, 140)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(203, 23)
        Me.Label22.TabIndex = 106
        Me.Label22.Text = "Minimum fastener force"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(1103, 140)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 23)
        Me.Label23.TabIndex = 107
        Me.Label23.Text = "N"
        '
        'txtTighteningFactor
        '
        Me.txtTighteningFactor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTighteningFactor.Location = New System.Drawing.Point(964, 58)
        Me.txtTighteningFactor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTighteningFactor.Name = "txtTighteningFactor"
        Me.txtTighteningFactor.ReadOnly = True
        Me.txtTighteningFactor.Size = New System.Drawing.Size(129, 30)
        Me.txtTighteningFactor.TabIndex = 105
        Me.txtTighteningFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(651, 62)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 23)
        Me.Label17.TabIndex = 104
        Me.Label17.Text = "Tightening factor"
        '
        'txtPrecaricoSnervamento
        '
        Me.txtPrecaricoSnervamento.BackColor = System.Drawing.SystemColors.Control
        Me.txtPrecaricoSnervamento.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecaricoSnervamento.Location = New System.Drawing.Point(379, 137)
        Me.txtPrecaricoSnervamento.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoSnervamento.Name = "txtPrecaricoSnervamento"
        Me.txtPrecaricoSnervamento.ReadOnly = True
        Me.txtPrecaricoSnervamento.Size = New System.Drawing.Size(128, 30)
        Me.txtPrecaricoSnervamento.TabIndex = 103
        Me.txtPrecaricoSnervamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 140)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(339, 23)
        Me.Label12.TabIndex = 101
        Me.Label12.Text = "Direct force that would yield the fastener"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(515, 140)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 23)
        Me.Label14.TabIndex = 102
        Me.Label14.Text = "N"
        '
        'txtPrecaricoMaxAmmissibile
        '
        Me.txtPrecaricoMaxAmmissibile.BackColor = System.Drawing.Color.Lime
        Me.txtPrecaricoMaxAmmissibile.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecaricoMaxAmmissibile.Location = New System.Drawing.Point(965, 97)
        Me.txtPrecaricoMaxAmmissibile.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoMaxAmmissibile.Name = "txtPrecaricoMaxAmmissibile"
        Me.txtPrecaricoMaxAmmissibile.ReadOnly = True
        Me.txtPrecaricoMaxAmmissibile.Size = New System.Drawing.Size(128, 30)
        Me.txtPrecaricoMaxAmmissibile.TabIndex = 100
        Me.txtPrecaricoMaxAmmissibile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoefficienteAttritoFiletto
        '
        Me.txtCoefficienteAttritoFiletto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttritoFiletto.Location = New System.Drawing.Point(379, 97)
        Me.txtCoefficienteAttritoFiletto.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoefficienteAttritoFiletto.Name = "txtCoefficienteAttritoFiletto"
        Me.txtCoefficienteAttritoFiletto.ReadOnly = True
        Me.txtCoefficienteAttritoFiletto.Size = New System.Drawing.Size(128, 30)
        Me.txtCoefficienteAttritoFiletto.TabIndex = 77
        Me.txtCoefficienteAttritoFiletto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(649, 101)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(206, 23)
        Me.Label19.TabIndex = 93
        Me.Label19.Text = "Maximum fastener force"
        '
        'txtCoefficienteAttritoSottoTesta
        '
        Me.txtCoefficienteAttritoSottoTesta.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttritoSottoTesta.Location = New System.Drawing.Point(379, 58)
        Me.txtCoefficienteAttritoSottoTesta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoefficienteAttritoSottoTesta.Name = "txtCoefficienteAttritoSottoTesta"
        Me.txtCoefficienteAttritoSottoTesta.ReadOnly = True
        Me.txtCoefficienteAttritoSottoTesta.Size = New System.Drawing.Size(128, 30)
        Me.txtCoefficienteAttritoSottoTesta.TabIndex = 76
        Me.txtCoefficienteAttritoSottoTesta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(25, 101)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(297, 23)
        Me.Label35.TabIndex = 75
        Me.Label35.Text = "Coeeficient of friction in the threads"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(25, 62)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(302, 23)
        Me.Label36.TabIndex = 74
        Me.Label36.Text = "Coefficient of friction under the head"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(1103, 101)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 23)
        Me.Label20.TabIndex = 94
        Me.Label20.Text = "N"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.txtDiametroNocciolo)
        Me.GroupBox1.Controls.Add(Me.txtDiametroPrimitivo)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.txtModuloElasticita)
        Me.GroupBox1.Controls.Add(Me.txtClasseResistenza)
        Me.GroupBox1.Controls.Add(Me.txtStressAmmissibile)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtLimiteRottura)
        Me.GroupBox1.Controls.Add(Me.txtLimiteSnervamento)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.txtDiametroBullone)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.txtAreaResistente)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtPassoFiletto)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 106)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1213, 281)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(0, 0)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(1217, 30)
        Me.TextBox4.TabIndex = 108
        Me.TextBox4.Text = "BOLT DETAILS"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(471, 142)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 23)
        Me.Label34.TabIndex = 107
        Me.Label34.Text = "mm"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(25, 180)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(180, 23)
        Me.Label37.TabIndex = 106
        Me.Label37.Text = "Thread root diameter"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(471, 180)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 23)
        Me.Label38.TabIndex = 105
        Me.Label38.Text = "mm"
        '
        'txtDiametroNocciolo
        '
        Me.txtDiametroNocciolo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiametroNocciolo.Location = New System.Drawing.Point(332, 176)
        Me.txtDiametroNocciolo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDiametroNocciolo.Name = "txtDiametroNocciolo"
        Me.txtDiametroNocciolo.ReadOnly = True
        Me.txtDiametroNocciolo.Size = New System.Drawing.Size(129, 30)
        Me.txtDiametroNocciolo.TabIndex = 104
        Me.txtDiametroNocciolo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiametroPrimitivo
        '
        Me.txtDiametroPrimitivo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiametroPrimitivo.Location = New System.Drawing.Point(332, 137)
        Me.txtDiametroPrimitivo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDiametroPrimitivo.Name = "txtDiametroPrimitivo"
        Me.txtDiametroPrimitivo.ReadOnly = True
        Me.txtDiametroPrimitivo.Size = New System.Drawing.Size(129, 30)
        Me.txtDiametroPrimitivo.TabIndex = 103
        Me.txtDiametroPrimitivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(25, 142)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(186, 23)
        Me.Label39.TabIndex = 102
        Me.Label39.Text = "Thread pitch diameter"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1101, 178)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 23)
        Me.Label11.TabIndex = 101
        Me.Label11.Text = "N/mm2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(649, 178)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(159, 23)
        Me.Label8.TabIndex = 99
        Me.Label8.Text = "Target stress value"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(651, 217)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(211, 23)
        Me.Label13.TabIndex = 97
        Me.Label13.Text = "Bolt modulus of elasticity"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(1103, 217)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 23)
        Me.Label21.TabIndex = 98
        Me.Label21.Text = "N/mm2"
        '
        'txtModuloElasticita
        '
        Me.txtModuloElasticita.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModuloElasticita.Location = New System.Drawing.Point(965, 213)
        Me.txtModuloElasticita.Margin = New System.Windows.Forms.Padding(4)
        Me.txtModuloElasticita.Name = "txtModuloElasticita"
        Me.txtModuloElasticita.ReadOnly = True
        Me.txtModuloElasticita.Size = New System.Drawing.Size(128, 30)
        Me.txtModuloElasticita.TabIndex = 96
        Me.txtModuloElasticita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtClasseResistenza
        '
        Me.txtClasseResistenza.BackColor = System.Drawing.SystemColors.Control
        Me.txtClasseResistenza.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClasseResistenza.Location = New System.Drawing.Point(965, 57)
        Me.txtClasseResistenza.Margin = New System.Windows.Forms.Padding(4)
        Me.txtClasseResistenza.Name = "txtClasseResistenza"
        Me.txtClasseResistenza.ReadOnly = True
        Me.txtClasseResistenza.Size = New System.Drawing.Size(128, 30)
        Me.txtClasseResistenza.TabIndex = 95
        Me.txtClasseResistenza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStressAmmissibile
        '
        Me.txtStressAmmissibile.BackColor = System.Drawing.SystemColors.Control
        Me.txtStressAmmissibile.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStressAmmissibile.Location = New System.Drawing.Point(965, 174)
        Me.txtStressAmmissibile.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStressAmmissibile.Name = "txtStressAmmissibile"
        Me.txtStressAmmissibile.ReadOnly = True
        Me.txtStressAmmissibile.Size = New System.Drawing.Size(128, 30)
        Me.txtStressAmmissibile.TabIndex = 87
        Me.txtStressAmmissibile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(649, 59)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 23)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "Property class"
        '
        'txtLimiteRottura
        '
        Me.txtLimiteRottura.BackColor = System.Drawing.SystemColors.Control
        Me.txtLimiteRottura.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLimiteRottura.Location = New System.Drawing.Point(964, 95)
        Me.txtLimiteRottura.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLimiteRottura.Name = "txtLimiteRottura"
        Me.txtLimiteRottura.ReadOnly = True
        Me.txtLimiteRottura.Size = New System.Drawing.Size(128, 30)
        Me.txtLimiteRottura.TabIndex = 88
        Me.txtLimiteRottura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLimiteSnervamento
        '
        Me.txtLimiteSnervamento.BackColor = System.Drawing.SystemColors.Control
        Me.txtLimiteSnervamento.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLimiteSnervamento.Location = New System.Drawing.Point(964, 134)
        Me.txtLimiteSnervamento.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLimiteSnervamento.Name = "txtLimiteSnervamento"
        Me.txtLimiteSnervamento.ReadOnly = True
        Me.txtLimiteSnervamento.Size = New System.Drawing.Size(128, 30)
        Me.txtLimiteSnervamento.TabIndex = 89
        Me.txtLimiteSnervamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(651, 98)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(178, 23)
        Me.Label18.TabIndex = 92
        Me.Label18.Text = "Min. tensile strenght"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(1101, 98)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 23)
        Me.Label15.TabIndex = 90
        Me.Label15.Text = "N/mm2"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(1101, 138)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 23)
        Me.Label16.TabIndex = 91
        Me.Label16.Text = "N/mm2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(651, 138)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(212, 23)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "Min. yield strenght Rp0.2"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(25, 59)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(156, 23)
        Me.Label28.TabIndex = 72
        Me.Label28.Text = "Fastener diameter"
        '
        'txtDiametroBullone
        '
        Me.txtDiametroBullone.BackColor = System.Drawing.SystemColors.Control
        Me.txtDiametroBullone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiametroBullone.Location = New System.Drawing.Point(333, 57)
        Me.txtDiametroBullone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDiametroBullone.Name = "txtDiametroBullone"
        Me.txtDiametroBullone.ReadOnly = True
        Me.txtDiametroBullone.Size = New System.Drawing.Size(128, 30)
        Me.txtDiametroBullone.TabIndex = 71
        Me.txtDiametroBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(471, 219)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(50, 23)
        Me.Label27.TabIndex = 70
        Me.Label27.Text = "mm2"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(25, 219)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(156, 23)
        Me.Label26.TabIndex = 69
        Me.Label26.Text = "Thread stress area"
        '
        'txtAreaResistente
        '
        Me.txtAreaResistente.BackColor = System.Drawing.SystemColors.Control
        Me.txtAreaResistente.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaResistente.Location = New System.Drawing.Point(332, 217)
        Me.txtAreaResistente.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaResistente.Name = "txtAreaResistente"
        Me.txtAreaResistente.ReadOnly = True
        Me.txtAreaResistente.Size = New System.Drawing.Size(128, 30)
        Me.txtAreaResistente.TabIndex = 68
        Me.txtAreaResistente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(471, 98)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 23)
        Me.Label25.TabIndex = 67
        Me.Label25.Text = "mm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(471, 59)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 23)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "mm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 103)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 23)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Thread pitch"
        '
        'txtPassoFiletto
        '
        Me.txtPassoFiletto.BackColor = System.Drawing.SystemColors.Control
        Me.txtPassoFiletto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassoFiletto.Location = New System.Drawing.Point(333, 98)
        Me.txtPassoFiletto.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPassoFiletto.Name = "txtPassoFiletto"
        Me.txtPassoFiletto.ReadOnly = True
        Me.txtPassoFiletto.Size = New System.Drawing.Size(128, 30)
        Me.txtPassoFiletto.TabIndex = 64
        Me.txtPassoFiletto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
