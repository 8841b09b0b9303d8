<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtDiametroBullone = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPassoFiletto = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtDiametroPrimitivo = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtDiametroNocciolo = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtAreaResistente = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.AreaGambo = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtLunghezzaBullone = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtLunghezzaFilettatura = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtModuloElasticita = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtClasseResistenza = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtLimiteRottura = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtLimiteSnervamento = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtStressAmmissibile = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDiametroEsterno = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAreaContattoSottoTesta = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtCoefficienteAttritoSottoTesta = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtCoefficienteAttritoFiletto = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtTighteningFactor = New System.Windows.Forms.TextBox()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCoppiaPrevalicazione = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtValoreForzaAssialeEsterna = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtPrecaricoPerMotiviFunzionali = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtValoreForzaTrasversaleApplicata = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtCoeffienteAttritoTraSuperfici = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtNumeroSuperficiContatto = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtValorePrecaricoEvitareSlittamento = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1156, 604)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button19)
        Me.TabPage1.Location = New System.Drawing.Point(4, 32)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1148, 568)
        Me.TabPage1.Text = "Bolt"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox20)
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.TabPage2.Location = New System.Drawing.Point(4, 32)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1148, 568)
        Me.TabPage2.Text = "Joint sections"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBox8)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.Button15)
        Me.TabPage3.Controls.Add(Me.Button16)
        Me.TabPage3.Location = New System.Drawing.Point(4, 32)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1148, 568)
        Me.TabPage3.Text = "Friction and tightening"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.TabPage3.TabIndex = 2
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.Button14)
        Me.TabPage4.Location = New System.Drawing.Point(4, 32)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1148, 568)
        Me.TabPage4.Text = "Forces"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.TabPage4.TabIndex = 3
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(8, 8)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(560, 30)
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "BOLT DETAILS"
        Me.TextBox3.TabIndex = 0
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(580, 8)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(560, 30)
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "PROPERTY CLASS"
        Me.TextBox5.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.txtDiametroBullone)
        Me.GroupBox3.Controls.Add(Me.Label101)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtPassoFiletto)
        Me.GroupBox3.Controls.Add(Me.Label102)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.txtDiametroPrimitivo)
        Me.GroupBox3.Controls.Add(Me.Label103)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.txtDiametroNocciolo)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.txtAreaResistente)
        Me.GroupBox3.Controls.Add(Me.Label104)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.AreaGambo)
        Me.GroupBox3.Controls.Add(Me.Label105)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.txtLunghezzaBullone)
        Me.GroupBox3.Controls.Add(Me.Label106)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtLunghezzaFilettatura)
        Me.GroupBox3.Controls.Add(Me.Label107)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtModuloElasticita)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(560, 450)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ""
        Me.GroupBox3.TabIndex = 2
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(16, 24)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(528, 36)
        Me.Button5.Text = "BOLT SELECTION"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(16, 78)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Fastener diameter"
        Me.Label28.TabIndex = 1
        '
        'txtDiametroBullone
        '
        Me.txtDiametroBullone.Location = New System.Drawing.Point(330, 74)
        Me.txtDiametroBullone.Name = "txtDiametroBullone"
        Me.txtDiametroBullone.Size = New System.Drawing.Size(110, 30)
        Me.txtDiametroBullone.Text = "0"
        Me.txtDiametroBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDiametroBullone.TabIndex = 2
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(448, 78)
        Me.Label101.Name = "Label101"
        Me.Label101.Text = "mm"
        Me.Label101.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Thread pitch"
        Me.Label2.TabIndex = 4
        '
        'txtPassoFiletto
        '
        Me.txtPassoFiletto.Location = New System.Drawing.Point(330, 114)
        Me.txtPassoFiletto.Name = "txtPassoFiletto"
        Me.txtPassoFiletto.Size = New System.Drawing.Size(110, 30)
        Me.txtPassoFiletto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPassoFiletto.TabIndex = 5
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(448, 118)
        Me.Label102.Name = "Label102"
        Me.Label102.Text = "mm"
        Me.Label102.TabIndex = 6
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(16, 158)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Thread pitch diameter"
        Me.Label39.TabIndex = 7
        '
        'txtDiametroPrimitivo
        '
        Me.txtDiametroPrimitivo.Location = New System.Drawing.Point(330, 154)
        Me.txtDiametroPrimitivo.Name = "txtDiametroPrimitivo"
        Me.txtDiametroPrimitivo.Size = New System.Drawing.Size(110, 30)
        Me.txtDiametroPrimitivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDiametroPrimitivo.TabIndex = 8
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(448, 158)
        Me.Label103.Name = "Label103"
        Me.Label103.Text = "mm"
        Me.Label103.TabIndex = 9
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(16, 198)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Thread root diameter"
        Me.Label37.TabIndex = 10
        '
        'txtDiametroNocciolo
        '
        Me.txtDiametroNocciolo.Location = New System.Drawing.Point(330, 194)
        Me.txtDiametroNocciolo.Name = "txtDiametroNocciolo"
        Me.txtDiametroNocciolo.Size = New System.Drawing.Size(110, 30)
        Me.txtDiametroNocciolo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDiametroNocciolo.TabIndex = 11
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(448, 198)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "mm"
        Me.Label34.TabIndex = 12
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(16, 238)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Thread stress area"
        Me.Label26.TabIndex = 13
        '
        'txtAreaResistente
        '
        Me.txtAreaResistente.Location = New System.Drawing.Point(330, 234)
        Me.txtAreaResistente.Name = "txtAreaResistente"
        Me.txtAreaResistente.Size = New System.Drawing.Size(110, 30)
        Me.txtAreaResistente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAreaResistente.TabIndex = 14
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(448, 238)
        Me.Label104.Name = "Label104"
        Me.Label104.Text = "mm2"
        Me.Label104.TabIndex = 15
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(16, 278)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Shank area"
        Me.Label30.TabIndex = 16
        '
        'AreaGambo
        '
        Me.AreaGambo.Location = New System.Drawing.Point(330, 274)
        Me.AreaGambo.Name = "AreaGambo"
        Me.AreaGambo.Size = New System.Drawing.Size(110, 30)
        Me.AreaGambo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AreaGambo.TabIndex = 17
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(448, 278)
        Me.Label105.Name = "Label105"
        Me.Label105.Text = "mm2"
        Me.Label105.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 318)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Bolt length"
        Me.Label1.TabIndex = 19
        '
        'txtLunghezzaBullone
        '
        Me.txtLunghezzaBullone.Location = New System.Drawing.Point(330, 314)
        Me.txtLunghezzaBullone.Name = "txtLunghezzaBullone"
        Me.txtLunghezzaBullone.Size = New System.Drawing.Size(110, 30)
        Me.txtLunghezzaBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLunghezzaBullone.TabIndex = 20
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(448, 318)
        Me.Label106.Name = "Label106"
        Me.Label106.Text = "mm"
        Me.Label106.TabIndex = 21
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 358)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Thread length"
        Me.Label3.TabIndex = 22
        '
        'txtLunghezzaFilettatura
        '
        Me.txtLunghezzaFilettatura.Location = New System.Drawing.Point(330, 354)
        Me.txtLunghezzaFilettatura.Name = "txtLunghezzaFilettatura"
        Me.txtLunghezzaFilettatura.Size = New System.Drawing.Size(110, 30)
        Me.txtLunghezzaFilettatura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLunghezzaFilettatura.TabIndex = 23
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(448, 358)
        Me.Label107.Name = "Label107"
        Me.Label107.Text = "mm"
        Me.Label107.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 398)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Bolt modulus of elasticity"
        Me.Label13.TabIndex = 25
        '
        'txtModuloElasticita
        '
        Me.txtModuloElasticita.Location = New System.Drawing.Point(330, 394)
        Me.txtModuloElasticita.Name = "txtModuloElasticita"
        Me.txtModuloElasticita.Size = New System.Drawing.Size(110, 30)
        Me.txtModuloElasticita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtModuloElasticita.TabIndex = 26
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(448, 398)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "N/mm2"
        Me.Label21.TabIndex = 27
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.txtClasseResistenza)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.txtLimiteRottura)
        Me.GroupBox4.Controls.Add(Me.Label108)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.txtLimiteSnervamento)
        Me.GroupBox4.Controls.Add(Me.Label109)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.txtStressAmmissibile)
        Me.GroupBox4.Controls.Add(Me.Label110)
        Me.GroupBox4.Location = New System.Drawing.Point(580, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(560, 236)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        Me.GroupBox4.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(16, 24)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(528, 36)
        Me.Button2.Text = "PROPERTY CLASS SELECTION"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Property class"
        Me.Label7.TabIndex = 1
        '
        'txtClasseResistenza
        '
        Me.txtClasseResistenza.Location = New System.Drawing.Point(330, 74)
        Me.txtClasseResistenza.Name = "txtClasseResistenza"
        Me.txtClasseResistenza.Size = New System.Drawing.Size(110, 30)
        Me.txtClasseResistenza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtClasseResistenza.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(16, 116)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Min. tensile strength"
        Me.Label18.TabIndex = 3
        '
        'txtLimiteRottura
        '
        Me.txtLimiteRottura.Location = New System.Drawing.Point(330, 112)
        Me.txtLimiteRottura.Name = "txtLimiteRottura"
        Me.txtLimiteRottura.Size = New System.Drawing.Size(110, 30)
        Me.txtLimiteRottura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLimiteRottura.TabIndex = 4
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(448, 116)
        Me.Label108.Name = "Label108"
        Me.Label108.Text = "N/mm2"
        Me.Label108.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 154)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Min. yield strength"
        Me.Label10.TabIndex = 6
        '
        'txtLimiteSnervamento
        '
        Me.txtLimiteSnervamento.Location = New System.Drawing.Point(330, 150)
        Me.txtLimiteSnervamento.Name = "txtLimiteSnervamento"
        Me.txtLimiteSnervamento.Size = New System.Drawing.Size(110, 30)
        Me.txtLimiteSnervamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLimiteSnervamento.TabIndex = 7
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(448, 154)
        Me.Label109.Name = "Label109"
        Me.Label109.Text = "N/mm2"
        Me.Label109.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 192)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Target stress value"
        Me.Label8.TabIndex = 9
        '
        'txtStressAmmissibile
        '
        Me.txtStressAmmissibile.Location = New System.Drawing.Point(330, 188)
        Me.txtStressAmmissibile.Name = "txtStressAmmissibile"
        Me.txtStressAmmissibile.Size = New System.Drawing.Size(110, 30)
        Me.txtStressAmmissibile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStressAmmissibile.TabIndex = 10
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(448, 192)
        Me.Label110.Name = "Label110"
        Me.Label110.Text = "N/mm2"
        Me.Label110.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtDiametroEsterno)
        Me.GroupBox1.Controls.Add(Me.Label111)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtAreaContattoSottoTesta)
        Me.GroupBox1.Controls.Add(Me.Label112)
        Me.GroupBox1.Location = New System.Drawing.Point(580, 286)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 204)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Head type"
        Me.GroupBox1.TabIndex = 4
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(16, 28)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Hexagon head (outer diameter 1,5 x d)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.TabIndex = 0
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(16, 58)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "Socket head cap (outer diameter 1,5 x d)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.TabIndex = 1
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(16, 88)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Text = "Flange head (outer diameter 1,87 x d)"
        Me.RadioButton3.UseVisualStyleBackColor = True
        Me.RadioButton3.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Outer diameter"
        Me.Label4.TabIndex = 3
        '
        'txtDiametroEsterno
        '
        Me.txtDiametroEsterno.Location = New System.Drawing.Point(330, 124)
        Me.txtDiametroEsterno.Name = "txtDiametroEsterno"
        Me.txtDiametroEsterno.Size = New System.Drawing.Size(110, 30)
        Me.txtDiametroEsterno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDiametroEsterno.TabIndex = 4
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(448, 128)
        Me.Label111.Name = "Label111"
        Me.Label111.Text = "mm"
        Me.Label111.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 166)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Head contact area"
        Me.Label5.TabIndex = 6
        '
        'txtAreaContattoSottoTesta
        '
        Me.txtAreaContattoSottoTesta.Location = New System.Drawing.Point(330, 162)
        Me.txtAreaContattoSottoTesta.Name = "txtAreaContattoSottoTesta"
        Me.txtAreaContattoSottoTesta.Size = New System.Drawing.Size(110, 30)
        Me.txtAreaContattoSottoTesta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAreaContattoSottoTesta.TabIndex = 7
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(448, 166)
        Me.Label112.Name = "Label112"
        Me.Label112.Text = "mm2"
        Me.Label112.TabIndex = 8
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(990, 516)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(150, 40)
        Me.Button19.Text = "NEXT >>"
        Me.Button19.UseVisualStyleBackColor = True
        Me.Button19.TabIndex = 5
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(8, 8)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(1132, 30)
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "JOINT SECTIONS"
        Me.TextBox6.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(8, 44)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 30
        Me.DataGridView1.Size = New System.Drawing.Size(852, 280)
        Me.DataGridView1.TabIndex = 1
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label60)
        Me.GroupBox10.Controls.Add(Me.Button24)
        Me.GroupBox10.Controls.Add(Me.Button26)
        Me.GroupBox10.Controls.Add(Me.Label61)
        Me.GroupBox10.Controls.Add(Me.Button22)
        Me.GroupBox10.Controls.Add(Me.Button28)
        Me.GroupBox10.Controls.Add(Me.Label62)
        Me.GroupBox10.Controls.Add(Me.Button23)
        Me.GroupBox10.Controls.Add(Me.Button27)
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.Button21)
        Me.GroupBox10.Controls.Add(Me.Button29)
        Me.GroupBox10.Controls.Add(Me.Label64)
        Me.GroupBox10.Controls.Add(Me.Button20)
        Me.GroupBox10.Controls.Add(Me.Button30)
        Me.GroupBox10.Location = New System.Drawing.Point(870, 40)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(270, 284)
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Custom sections"
        Me.GroupBox10.TabIndex = 2
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(12, 36)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "Section 1"
        Me.Label60.TabIndex = 0
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(104, 30)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(74, 36)
        Me.Button24.Text = "LOAD"
        Me.Button24.UseVisualStyleBackColor = True
        Me.Button24.TabIndex = 1
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(184, 30)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(74, 36)
        Me.Button26.Text = "RESET"
        Me.Button26.UseVisualStyleBackColor = True
        Me.Button26.TabIndex = 2
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(12, 84)
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "Section 2"
        Me.Label61.TabIndex = 3
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(104, 78)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(74, 36)
        Me.Button22.Text = "LOAD"
        Me.Button22.UseVisualStyleBackColor = True
        Me.Button22.TabIndex = 4
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(184, 78)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(74, 36)
        Me.Button28.Text = "RESET"
        Me.Button28.UseVisualStyleBackColor = True
        Me.Button28.TabIndex = 5
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(12, 132)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "Section 3"
        Me.Label62.TabIndex = 6
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(104, 126)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(74, 36)
        Me.Button23.Text = "LOAD"
        Me.Button23.UseVisualStyleBackColor = True
        Me.Button23.TabIndex = 7
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(184, 126)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(74, 36)
        Me.Button27.Text = "RESET"
        Me.Button27.UseVisualStyleBackColor = True
        Me.Button27.TabIndex = 8
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(12, 180)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "Section 4"
        Me.Label63.TabIndex = 9
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(104, 174)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(74, 36)
        Me.Button21.Text = "LOAD"
        Me.Button21.UseVisualStyleBackColor = True
        Me.Button21.TabIndex = 10
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(184, 174)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(74, 36)
        Me.Button29.Text = "RESET"
        Me.Button29.UseVisualStyleBackColor = True
        Me.Button29.TabIndex = 11
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(12, 228)
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "Section 5"
        Me.Label64.TabIndex = 12
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(104, 222)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(74, 36)
        Me.Button20.Text = "LOAD"
        Me.Button20.UseVisualStyleBackColor = True
        Me.Button20.TabIndex = 13
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(184, 222)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(74, 36)
        Me.Button30.Text = "RESET"
        Me.Button30.UseVisualStyleBackColor = True
        Me.Button30.TabIndex = 14
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RadioButton5)
        Me.GroupBox11.Controls.Add(Me.RadioButton6)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 334)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(300, 170)
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Counterpart"
        Me.GroupBox11.TabIndex = 3
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(16, 40)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Tapped hole (threaded part)"
        Me.RadioButton5.UseVisualStyleBackColor = True
        Me.RadioButton5.TabIndex = 0
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(16, 80)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Text = "Nut"
        Me.RadioButton6.UseVisualStyleBackColor = True
        Me.RadioButton6.TabIndex = 1
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label43)
        Me.GroupBox20.Controls.Add(Me.Label44)
        Me.GroupBox20.Controls.Add(Me.RadioButton7)
        Me.GroupBox20.Controls.Add(Me.RadioButton8)
        Me.GroupBox20.Controls.Add(Me.RadioButton9)
        Me.GroupBox20.Controls.Add(Me.RadioButton10)
        Me.GroupBox20.Controls.Add(Me.RadioButton11)
        Me.GroupBox20.Controls.Add(Me.RadioButton12)
        Me.GroupBox20.Controls.Add(Me.Label33)
        Me.GroupBox20.Controls.Add(Me.Button31)
        Me.GroupBox20.Location = New System.Drawing.Point(320, 334)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(820, 170)
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Embedding"
        Me.GroupBox20.TabIndex = 4
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(16, 30)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Axial load"
        Me.Label43.TabIndex = 0
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(380, 30)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Shear load"
        Me.Label44.TabIndex = 1
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Rz < 10 µm (3 / 2,5 / 1,5)"
        Me.RadioButton7.UseVisualStyleBackColor = True
        Me.RadioButton7.TabIndex = 2
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(380, 56)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Text = "Rz < 10 µm (3 / 3 / 2)"
        Me.RadioButton8.UseVisualStyleBackColor = True
        Me.RadioButton8.TabIndex = 3
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(16, 84)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Text = "10 µm <= Rz < 40 µm (3 / 3 / 2)"
        Me.RadioButton9.UseVisualStyleBackColor = True
        Me.RadioButton9.TabIndex = 4
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(380, 84)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Text = "10 µm <= Rz < 40 µm (3 / 4,5 / 2,5)"
        Me.RadioButton10.UseVisualStyleBackColor = True
        Me.RadioButton10.TabIndex = 5
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(16, 112)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Text = "40 µm <= Rz < 160 µm (3 / 4 / 3)"
        Me.RadioButton11.UseVisualStyleBackColor = True
        Me.RadioButton11.TabIndex = 6
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(380, 112)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Text = "40 µm <= Rz < 160 µm (3 / 6,5 / 3,5)"
        Me.RadioButton12.UseVisualStyleBackColor = True
        Me.RadioButton12.TabIndex = 7
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(16, 140)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Embedding in µm: thread / head or nut / each joint section"
        Me.Label33.TabIndex = 8
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(776, 26)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(30, 30)
        Me.Button31.Text = "i"
        Me.Button31.UseVisualStyleBackColor = True
        Me.Button31.TabIndex = 9
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(8, 516)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(150, 40)
        Me.Button18.Text = "<< BACK"
        Me.Button18.UseVisualStyleBackColor = True
        Me.Button18.TabIndex = 5
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(990, 516)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(150, 40)
        Me.Button17.Text = "NEXT >>"
        Me.Button17.UseVisualStyleBackColor = True
        Me.Button17.TabIndex = 6
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(8, 8)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(1132, 30)
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "COEFFICIENT OF FRICTION AND TIGHTENING"
        Me.TextBox8.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.txtCoefficienteAttritoSottoTesta)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.txtCoefficienteAttritoFiletto)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1132, 116)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Coefficient of friction"
        Me.GroupBox2.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(640, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(470, 36)
        Me.Button3.Text = "COEFFICIENT OF FRICTION SELECTION"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.TabIndex = 0
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(16, 32)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Coefficient of friction under the head"
        Me.Label36.TabIndex = 1
        '
        'txtCoefficienteAttritoSottoTesta
        '
        Me.txtCoefficienteAttritoSottoTesta.Location = New System.Drawing.Point(400, 28)
        Me.txtCoefficienteAttritoSottoTesta.Name = "txtCoefficienteAttritoSottoTesta"
        Me.txtCoefficienteAttritoSottoTesta.Size = New System.Drawing.Size(110, 30)
        Me.txtCoefficienteAttritoSottoTesta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCoefficienteAttritoSottoTesta.TabIndex = 2
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(16, 74)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Coefficient of friction in the threads"
        Me.Label35.TabIndex = 3
        '
        'txtCoefficienteAttritoFiletto
        '
        Me.txtCoefficienteAttritoFiletto.Location = New System.Drawing.Point(400, 70)
        Me.txtCoefficienteAttritoFiletto.Name = "txtCoefficienteAttritoFiletto"
        Me.txtCoefficienteAttritoFiletto.Size = New System.Drawing.Size(110, 30)
        Me.txtCoefficienteAttritoFiletto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCoefficienteAttritoFiletto.TabIndex = 4
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ListBox1)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.txtTighteningFactor)
        Me.GroupBox5.Controls.Add(Me.Button34)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.txtCoppiaPrevalicazione)
        Me.GroupBox5.Controls.Add(Me.Label113)
        Me.GroupBox5.Controls.Add(Me.Button35)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 166)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1132, 340)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Tightening method"
        Me.GroupBox5.TabIndex = 2
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 23
        Me.ListBox1.Location = New System.Drawing.Point(16, 28)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(1100, 211)
        Me.ListBox1.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 256)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Tightening factor"
        Me.Label17.TabIndex = 1
        '
        'txtTighteningFactor
        '
        Me.txtTighteningFactor.Location = New System.Drawing.Point(400, 252)
        Me.txtTighteningFactor.Name = "txtTighteningFactor"
        Me.txtTighteningFactor.Size = New System.Drawing.Size(110, 30)
        Me.txtTighteningFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTighteningFactor.TabIndex = 2
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(570, 252)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(30, 30)
        Me.Button34.Text = "i"
        Me.Button34.UseVisualStyleBackColor = True
        Me.Button34.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 298)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Prevailing torque"
        Me.Label6.TabIndex = 4
        '
        'txtCoppiaPrevalicazione
        '
        Me.txtCoppiaPrevalicazione.Location = New System.Drawing.Point(400, 294)
        Me.txtCoppiaPrevalicazione.Name = "txtCoppiaPrevalicazione"
        Me.txtCoppiaPrevalicazione.Size = New System.Drawing.Size(110, 30)
        Me.txtCoppiaPrevalicazione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCoppiaPrevalicazione.TabIndex = 5
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(518, 298)
        Me.Label113.Name = "Label113"
        Me.Label113.Text = "N.m"
        Me.Label113.TabIndex = 6
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(570, 294)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(30, 30)
        Me.Button35.Text = "i"
        Me.Button35.UseVisualStyleBackColor = True
        Me.Button35.TabIndex = 7
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(8, 516)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(150, 40)
        Me.Button15.Text = "<< BACK"
        Me.Button15.UseVisualStyleBackColor = True
        Me.Button15.TabIndex = 3
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(990, 516)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(150, 40)
        Me.Button16.Text = "NEXT >>"
        Me.Button16.UseVisualStyleBackColor = True
        Me.Button16.TabIndex = 4
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(8, 8)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(1132, 30)
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "EXTERNAL FORCES"
        Me.TextBox12.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.txtValoreForzaAssialeEsterna)
        Me.GroupBox6.Controls.Add(Me.Label114)
        Me.GroupBox6.Controls.Add(Me.Label81)
        Me.GroupBox6.Controls.Add(Me.TextBox14)
        Me.GroupBox6.Controls.Add(Me.Label115)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.txtPrecaricoPerMotiviFunzionali)
        Me.GroupBox6.Controls.Add(Me.Label116)
        Me.GroupBox6.Controls.Add(Me.Button32)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1132, 156)
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Axial forces"
        Me.GroupBox6.TabIndex = 1
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(16, 32)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "Value of the axially applied force"
        Me.Label47.TabIndex = 0
        '
        'txtValoreForzaAssialeEsterna
        '
        Me.txtValoreForzaAssialeEsterna.Location = New System.Drawing.Point(400, 28)
        Me.txtValoreForzaAssialeEsterna.Name = "txtValoreForzaAssialeEsterna"
        Me.txtValoreForzaAssialeEsterna.Size = New System.Drawing.Size(140, 30)
        Me.txtValoreForzaAssialeEsterna.Text = "0"
        Me.txtValoreForzaAssialeEsterna.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtValoreForzaAssialeEsterna.TabIndex = 1
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(548, 32)
        Me.Label114.Name = "Label114"
        Me.Label114.Text = "N"
        Me.Label114.TabIndex = 2
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(16, 72)
        Me.Label81.Name = "Label81"
        Me.Label81.Text = "Lower limit of the dynamic force"
        Me.Label81.TabIndex = 3
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(400, 68)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(140, 30)
        Me.TextBox14.Text = "0"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox14.TabIndex = 4
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(548, 72)
        Me.Label115.Name = "Label115"
        Me.Label115.Text = "N"
        Me.Label115.TabIndex = 5
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(16, 112)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "Preload required for functional reasons"
        Me.Label50.TabIndex = 6
        '
        'txtPrecaricoPerMotiviFunzionali
        '
        Me.txtPrecaricoPerMotiviFunzionali.Location = New System.Drawing.Point(400, 108)
        Me.txtPrecaricoPerMotiviFunzionali.Name = "txtPrecaricoPerMotiviFunzionali"
        Me.txtPrecaricoPerMotiviFunzionali.Size = New System.Drawing.Size(140, 30)
        Me.txtPrecaricoPerMotiviFunzionali.Text = "0"
        Me.txtPrecaricoPerMotiviFunzionali.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecaricoPerMotiviFunzionali.TabIndex = 7
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(548, 112)
        Me.Label116.Name = "Label116"
        Me.Label116.Text = "N"
        Me.Label116.TabIndex = 8
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(590, 108)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(30, 30)
        Me.Button32.Text = "i"
        Me.Button32.UseVisualStyleBackColor = True
        Me.Button32.TabIndex = 9
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.txtValoreForzaTrasversaleApplicata)
        Me.GroupBox7.Controls.Add(Me.Label117)
        Me.GroupBox7.Controls.Add(Me.Label40)
        Me.GroupBox7.Controls.Add(Me.txtCoeffienteAttritoTraSuperfici)
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Controls.Add(Me.txtNumeroSuperficiContatto)
        Me.GroupBox7.Controls.Add(Me.Button4)
        Me.GroupBox7.Controls.Add(Me.Label41)
        Me.GroupBox7.Controls.Add(Me.txtValorePrecaricoEvitareSlittamento)
        Me.GroupBox7.Controls.Add(Me.Label118)
        Me.GroupBox7.Controls.Add(Me.Button33)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 206)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1132, 250)
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Clamp force required to prevent slippage"
        Me.GroupBox7.TabIndex = 2
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(16, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "Value of the shear force applied"
        Me.Label53.TabIndex = 0
        '
        'txtValoreForzaTrasversaleApplicata
        '
        Me.txtValoreForzaTrasversaleApplicata.Location = New System.Drawing.Point(400, 28)
        Me.txtValoreForzaTrasversaleApplicata.Name = "txtValoreForzaTrasversaleApplicata"
        Me.txtValoreForzaTrasversaleApplicata.Size = New System.Drawing.Size(140, 30)
        Me.txtValoreForzaTrasversaleApplicata.Text = "0"
        Me.txtValoreForzaTrasversaleApplicata.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtValoreForzaTrasversaleApplicata.TabIndex = 1
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(548, 32)
        Me.Label117.Name = "Label117"
        Me.Label117.Text = "N"
        Me.Label117.TabIndex = 2
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(16, 72)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Coefficient of friction between the surfaces"
        Me.Label40.TabIndex = 3
        '
        'txtCoeffienteAttritoTraSuperfici
        '
        Me.txtCoeffienteAttritoTraSuperfici.Location = New System.Drawing.Point(400, 68)
        Me.txtCoeffienteAttritoTraSuperfici.Name = "txtCoeffienteAttritoTraSuperfici"
        Me.txtCoeffienteAttritoTraSuperfici.Size = New System.Drawing.Size(140, 30)
        Me.txtCoeffienteAttritoTraSuperfici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCoeffienteAttritoTraSuperfici.TabIndex = 4
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(16, 112)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Number of contact surfaces"
        Me.Label42.TabIndex = 5
        '
        'txtNumeroSuperficiContatto
        '
        Me.txtNumeroSuperficiContatto.Location = New System.Drawing.Point(400, 108)
        Me.txtNumeroSuperficiContatto.Name = "txtNumeroSuperficiContatto"
        Me.txtNumeroSuperficiContatto.Size = New System.Drawing.Size(140, 30)
        Me.txtNumeroSuperficiContatto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNumeroSuperficiContatto.TabIndex = 6
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(16, 150)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(524, 36)
        Me.Button4.Text = "Calculate the clamp force required"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.TabIndex = 7
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(16, 204)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Clamp force required to prevent slippage"
        Me.Label41.TabIndex = 8
        '
        'txtValorePrecaricoEvitareSlittamento
        '
        Me.txtValorePrecaricoEvitareSlittamento.Location = New System.Drawing.Point(400, 200)
        Me.txtValorePrecaricoEvitareSlittamento.Name = "txtValorePrecaricoEvitareSlittamento"
        Me.txtValorePrecaricoEvitareSlittamento.Size = New System.Drawing.Size(140, 30)
        Me.txtValorePrecaricoEvitareSlittamento.Text = "0"
        Me.txtValorePrecaricoEvitareSlittamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtValorePrecaricoEvitareSlittamento.TabIndex = 9
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(548, 204)
        Me.Label118.Name = "Label118"
        Me.Label118.Text = "N"
        Me.Label118.TabIndex = 10
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(590, 200)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(30, 30)
        Me.Button33.Text = "i"
        Me.Button33.UseVisualStyleBackColor = True
        Me.Button33.TabIndex = 11
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(8, 516)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(150, 40)
        Me.Button14.Text = "<< BACK"
        Me.Button14.UseVisualStyleBackColor = True
        Me.Button14.TabIndex = 3
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 624)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1156, 24)
        Me.ProgressBar1.TabIndex = 1
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(12, 658)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(220, 50)
        Me.Button13.Text = "LOAD PROJECT"
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.TabIndex = 2
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(240, 658)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(220, 50)
        Me.Button12.Text = "SAVE PROJECT"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.TabIndex = 3
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(716, 658)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(220, 50)
        Me.Button9.Text = "EXIT"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.TabIndex = 4
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(948, 658)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(220, 50)
        Me.Button6.Text = "CALCULATE"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 726)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Other windows:"
        Me.Label9.TabIndex = 6
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(190, 720)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(92, 34)
        Me.Button7.Text = "Form5"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(290, 720)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 34)
        Me.Button1.Text = "Form9"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.TabIndex = 8
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(390, 720)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(92, 34)
        Me.Button8.Text = "Form10"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.TabIndex = 9
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(490, 720)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(92, 34)
        Me.Button10.Text = "Form16"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.TabIndex = 10
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(590, 720)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(92, 34)
        Me.Button11.Text = "Form24"
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.TabIndex = 11
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(690, 720)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(92, 34)
        Me.Button25.Text = "Form26"
        Me.Button25.UseVisualStyleBackColor = True
        Me.Button25.TabIndex = 12
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1180, 766)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bolted joint analysis"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtDiametroBullone As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPassoFiletto As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtDiametroPrimitivo As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtDiametroNocciolo As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtAreaResistente As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents AreaGambo As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtLunghezzaBullone As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLunghezzaFilettatura As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtModuloElasticita As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtClasseResistenza As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtLimiteRottura As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtLimiteSnervamento As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtStressAmmissibile As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDiametroEsterno As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAreaContattoSottoTesta As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtCoefficienteAttritoSottoTesta As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtCoefficienteAttritoFiletto As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtTighteningFactor As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCoppiaPrevalicazione As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtValoreForzaAssialeEsterna As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtPrecaricoPerMotiviFunzionali As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtValoreForzaTrasversaleApplicata As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtCoeffienteAttritoTraSuperfici As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtNumeroSuperficiContatto As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtValorePrecaricoEvitareSlittamento As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button

    'DecryptDate reads its pairs from this map. The licence key is not part of these sources:
    'the map is left empty, so it decodes nothing.
    Private ReadOnly decryptionMap As New Dictionary(Of String, String)()
End Class
