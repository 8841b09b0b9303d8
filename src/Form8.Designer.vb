<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
    'The procedure is split: the six procedures called at its end, each named by what it lays out, set the properties.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCaptureAndPrintPanel14 = New System.Windows.Forms.Button()
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtAngoloApplicareStrategia1 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.txtAngoloApplicareStrategia2 = New System.Windows.Forms.TextBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.txtValorePrecaricoAntiSlittamento = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtValoreForzaAssialeEsterna = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtPrecaricoSuggeritoStragegia1 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtPrecaricoMinAmmissibile = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtTighteningFactor = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPrecaricoSnervamento = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPrecaricoMaxAmmissibile = New System.Windows.Forms.TextBox()
        Me.txtCoppiaSerraggioStrategia1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCoefficienteAttritoFiletto = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtCoefficienteAttritoSottoTesta = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtDiametroNocciolo = New System.Windows.Forms.TextBox()
        Me.txtDiametroPrimitivo = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtModuloElasticita = New System.Windows.Forms.TextBox()
        Me.txtClasseResistenza = New System.Windows.Forms.TextBox()
        Me.txtStressAmmissibile = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtLimiteRottura = New System.Windows.Forms.TextBox()
        Me.txtLimiteSnervamento = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtDiametroBullone = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtAreaResistente = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPassoFiletto = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.txtRigidezzaSez4 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.txtAllungamentoTotaleBullone = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.txtDeltaLBullone = New System.Windows.Forms.TextBox()
        Me.txtFattoreCompensazione = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.txtCaricoApplicatoCoppiaC1 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.txtCoppiaSerraggioC1 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtDeltaLSezioni = New System.Windows.Forms.TextBox()
        Me.txtRigidezzaSez1 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtRigidezzaSez2 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtSpessoreTotaleGiunto = New System.Windows.Forms.TextBox()
        Me.txtRigidezzaBullone = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtRigidezzaSezioni = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtRigidezzaSez5 = New System.Windows.Forms.TextBox()
        Me.txtRigidezzaSez3 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtRigidezzaSez6 = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.txtPrecaricoMinNelBullone = New System.Windows.Forms.TextBox()
        Me.txtPrecaricoMaxNelBullone = New System.Windows.Forms.TextBox()
        Me.txtPrecaricoRichiestoApplicazione = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.txtPrecaricoMinBullone = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtPrecaricoMaxBullone = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.txtFattoreSicurezza = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtPrecaricoMinApplicazione = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtPrecaricoMaxApplicazione = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtValoreForzaTaglioEsterna = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtPrecaricoPerMotiviFunzionali = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.txtCoppiaSerraggioStrategia2 = New System.Windows.Forms.TextBox()
        Me.txtPrecaricoSuggeritoStragegia2 = New System.Windows.Forms.TextBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.txtFattoreCompensazionePercento = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.txtRilassamentoBullone = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape23 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape24 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape22 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape21 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape20 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape19 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape18 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape17 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.txtLunghezzaBullone = New System.Windows.Forms.TextBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.btnSaveTextReport = New System.Windows.Forms.Button()
        Me.btnSaveDxf = New System.Windows.Forms.Button()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        InitializeStiffnessTabAndSaveButtons()
        InitializeForcesAndBearingTabs()
        InitializeBoltAnalysisTab()
        InitializeTorqueFatigueThermalTabs()
        InitializeThermalAndDrawingTabs()
        InitializeWindow()
        Me.PerformLayout()

    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeStiffnessTabAndSaveButtons()
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me.GroupBox8)
        Me.TabPage6.Controls.Add(Me.GroupBox5)
        Me.TabPage6.Location = New System.Drawing.Point(4, 69)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Size = New System.Drawing.Size(1232, 701)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Stiffness and elongation results"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label163)
        Me.GroupBox8.Controls.Add(Me.Label162)
        Me.GroupBox8.Controls.Add(Me.Panel7)
        Me.GroupBox8.Controls.Add(Me.ShapeContainer4)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 243)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Size = New System.Drawing.Size(1213, 445)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "FORCE - ELONGATION DIAGRAM AND TIGHTENING TORQUE C1"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(64, 34)
        Me.Label162.Name = "Label162"
        Me.Label162.TabIndex = 0
        Me.Label162.Text = "Force"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(477, 375)
        Me.Label163.Name = "Label163"
        Me.Label163.TabIndex = 1
        Me.Label163.Text = "Elongation"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Button32)
        Me.Panel7.Controls.Add(Me.Label115)
        Me.Panel7.Controls.Add(Me.txtCoppiaSerraggioC1)
        Me.Panel7.Controls.Add(Me.Label114)
        Me.Panel7.Controls.Add(Me.Label116)
        Me.Panel7.Controls.Add(Me.Label118)
        Me.Panel7.Controls.Add(Me.txtCaricoApplicatoCoppiaC1)
        Me.Panel7.Controls.Add(Me.Label117)
        Me.Panel7.Controls.Add(Me.Label119)
        Me.Panel7.Controls.Add(Me.txtFattoreCompensazione)
        Me.Panel7.Controls.Add(Me.txtDeltaLBullone)
        Me.Panel7.Controls.Add(Me.Label112)
        Me.Panel7.Controls.Add(Me.Label113)
        Me.Panel7.Controls.Add(Me.TextBox61)
        Me.Panel7.Controls.Add(Me.Label110)
        Me.Panel7.Controls.Add(Me.Label111)
        Me.Panel7.Controls.Add(Me.ShapeContainer5)
        Me.Panel7.Location = New System.Drawing.Point(540, 40)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(655, 262)
        Me.Panel7.TabIndex = 2
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(17, 23)
        Me.Label111.Name = "Label111"
        Me.Label111.TabIndex = 0
        Me.Label111.Text = "Suggested preload STRATEGY 1"
        '
        'TextBox61
        '
        Me.TextBox61.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(420, 20)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(107, 30)
        Me.TextBox61.TabIndex = 1
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(535, 23)
        Me.Label110.Name = "Label110"
        Me.Label110.TabIndex = 2
        Me.Label110.Text = "N"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(17, 63)
        Me.Label113.Name = "Label113"
        Me.Label113.TabIndex = 3
        Me.Label113.Text = "Bolt elongation"
        '
        'txtDeltaLBullone
        '
        Me.txtDeltaLBullone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeltaLBullone.Location = New System.Drawing.Point(420, 60)
        Me.txtDeltaLBullone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDeltaLBullone.Name = "txtDeltaLBullone"
        Me.txtDeltaLBullone.ReadOnly = True
        Me.txtDeltaLBullone.Size = New System.Drawing.Size(107, 30)
        Me.txtDeltaLBullone.TabIndex = 4
        Me.txtDeltaLBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(535, 63)
        Me.Label112.Name = "Label112"
        Me.Label112.TabIndex = 5
        Me.Label112.Text = "mm"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(17, 103)
        Me.Label119.Name = "Label119"
        Me.Label119.TabIndex = 6
        Me.Label119.Text = "Compensation factor (joint compression)"
        '
        'txtFattoreCompensazione
        '
        Me.txtFattoreCompensazione.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFattoreCompensazione.Location = New System.Drawing.Point(420, 100)
        Me.txtFattoreCompensazione.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFattoreCompensazione.Name = "txtFattoreCompensazione"
        Me.txtFattoreCompensazione.ReadOnly = True
        Me.txtFattoreCompensazione.Size = New System.Drawing.Size(107, 30)
        Me.txtFattoreCompensazione.TabIndex = 7
        Me.txtFattoreCompensazione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(535, 103)
        Me.Label117.Name = "Label117"
        Me.Label117.TabIndex = 8
        Me.Label117.Text = "%"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(17, 143)
        Me.Label118.Name = "Label118"
        Me.Label118.TabIndex = 9
        Me.Label118.Text = "Preload obtained with torque C1"
        '
        'txtCaricoApplicatoCoppiaC1
        '
        Me.txtCaricoApplicatoCoppiaC1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaricoApplicatoCoppiaC1.Location = New System.Drawing.Point(420, 140)
        Me.txtCaricoApplicatoCoppiaC1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCaricoApplicatoCoppiaC1.Name = "txtCaricoApplicatoCoppiaC1"
        Me.txtCaricoApplicatoCoppiaC1.ReadOnly = True
        Me.txtCaricoApplicatoCoppiaC1.Size = New System.Drawing.Size(107, 30)
        Me.txtCaricoApplicatoCoppiaC1.TabIndex = 10
        Me.txtCaricoApplicatoCoppiaC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(535, 143)
        Me.Label116.Name = "Label116"
        Me.Label116.TabIndex = 11
        Me.Label116.Text = "N"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(17, 213)
        Me.Label114.Name = "Label114"
        Me.Label114.TabIndex = 12
        Me.Label114.Text = "Tightening torque C1"
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.SystemColors.Control
        Me.Button32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button32.Location = New System.Drawing.Point(250, 210)
        Me.Button32.Margin = New System.Windows.Forms.Padding(4)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(29, 30)
        Me.Button32.TabIndex = 13
        Me.Button32.Text = "i"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'txtCoppiaSerraggioC1
        '
        Me.txtCoppiaSerraggioC1.BackColor = System.Drawing.Color.Lime
        Me.txtCoppiaSerraggioC1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoppiaSerraggioC1.Location = New System.Drawing.Point(420, 210)
        Me.txtCoppiaSerraggioC1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoppiaSerraggioC1.Name = "txtCoppiaSerraggioC1"
        Me.txtCoppiaSerraggioC1.ReadOnly = True
        Me.txtCoppiaSerraggioC1.Size = New System.Drawing.Size(107, 30)
        Me.txtCoppiaSerraggioC1.TabIndex = 14
        Me.txtCoppiaSerraggioC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(535, 213)
        Me.Label115.Name = "Label115"
        Me.Label115.TabIndex = 15
        Me.Label115.Text = "N.m"
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape27})
        Me.ShapeContainer5.Size = New System.Drawing.Size(653, 260)
        Me.ShapeContainer5.TabIndex = 16
        Me.ShapeContainer5.TabStop = False
        '
        'LineShape27
        '
        Me.LineShape27.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape27.Name = "LineShape27"
        Me.LineShape27.X1 = 15
        Me.LineShape27.X2 = 635
        Me.LineShape27.Y1 = 178
        Me.LineShape27.Y2 = 178
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(4, 27)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape30, Me.LineShape29, Me.LineShape28, Me.LineShape26, Me.LineShape25, Me.LineShape24, Me.LineShape23, Me.LineShape22, Me.LineShape21})
        Me.ShapeContainer4.Size = New System.Drawing.Size(1205, 414)
        Me.ShapeContainer4.TabIndex = 3
        Me.ShapeContainer4.TabStop = False
        '
        'LineShape21 (force axis)
        '
        Me.LineShape21.BorderWidth = 2
        Me.LineShape21.Name = "LineShape21"
        Me.LineShape21.X1 = 50
        Me.LineShape21.X2 = 50
        Me.LineShape21.Y1 = 300
        Me.LineShape21.Y2 = 8
        '
        'LineShape25 (force axis arrow)
        '
        Me.LineShape25.BorderWidth = 2
        Me.LineShape25.Name = "LineShape25"
        Me.LineShape25.X1 = 50
        Me.LineShape25.X2 = 43
        Me.LineShape25.Y1 = 8
        Me.LineShape25.Y2 = 20
        '
        'LineShape26 (force axis arrow)
        '
        Me.LineShape26.BorderWidth = 2
        Me.LineShape26.Name = "LineShape26"
        Me.LineShape26.X1 = 50
        Me.LineShape26.X2 = 57
        Me.LineShape26.Y1 = 8
        Me.LineShape26.Y2 = 20
        '
        'LineShape24 (elongation axis)
        '
        Me.LineShape24.BorderWidth = 2
        Me.LineShape24.Name = "LineShape24"
        Me.LineShape24.X1 = 50
        Me.LineShape24.X2 = 500
        Me.LineShape24.Y1 = 300
        Me.LineShape24.Y2 = 300
        '
        'LineShape22 (bolt elongation, moved by Form8_Load)
        '
        Me.LineShape22.BorderColor = System.Drawing.Color.Blue
        Me.LineShape22.BorderWidth = 4
        Me.LineShape22.Name = "LineShape22"
        Me.LineShape22.X1 = 50
        Me.LineShape22.X2 = 410
        Me.LineShape22.Y1 = 300
        Me.LineShape22.Y2 = 300
        '
        'LineShape23 (joint compression, moved by Form8_Load)
        '
        Me.LineShape23.BorderColor = System.Drawing.Color.Red
        Me.LineShape23.BorderWidth = 4
        Me.LineShape23.Name = "LineShape23"
        Me.LineShape23.X1 = 410
        Me.LineShape23.X2 = 450
        Me.LineShape23.Y1 = 300
        Me.LineShape23.Y2 = 300
        '
        'LineShape28 (joint line, moved by Form8_Load)
        '
        Me.LineShape28.BorderColor = System.Drawing.Color.Red
        Me.LineShape28.BorderWidth = 2
        Me.LineShape28.Name = "LineShape28"
        Me.LineShape28.X1 = 450
        Me.LineShape28.X2 = 410
        Me.LineShape28.Y1 = 300
        Me.LineShape28.Y2 = 48
        '
        'LineShape29 (preload, moved by Form8_Load)
        '
        Me.LineShape29.BorderColor = System.Drawing.Color.Green
        Me.LineShape29.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape29.BorderWidth = 2
        Me.LineShape29.Name = "LineShape29"
        Me.LineShape29.X1 = 410
        Me.LineShape29.X2 = 410
        Me.LineShape29.Y1 = 300
        Me.LineShape29.Y2 = 48
        '
        'LineShape30 (preload level, moved by Form8_Load)
        '
        Me.LineShape30.BorderColor = System.Drawing.Color.Green
        Me.LineShape30.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape30.Name = "LineShape30"
        Me.LineShape30.X1 = 50
        Me.LineShape30.X2 = 450
        Me.LineShape30.Y1 = 48
        Me.LineShape30.Y2 = 48
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label161)
        Me.GroupBox5.Controls.Add(Me.txtLunghezzaBullone)
        Me.GroupBox5.Controls.Add(Me.Label109)
        Me.GroupBox5.Controls.Add(Me.Label90)
        Me.GroupBox5.Controls.Add(Me.Label83)
        Me.GroupBox5.Controls.Add(Me.Label89)
        Me.GroupBox5.Controls.Add(Me.Label106)
        Me.GroupBox5.Controls.Add(Me.Label105)
        Me.GroupBox5.Controls.Add(Me.Label104)
        Me.GroupBox5.Controls.Add(Me.Label103)
        Me.GroupBox5.Controls.Add(Me.Label102)
        Me.GroupBox5.Controls.Add(Me.Label101)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.txtRigidezzaSez4)
        Me.GroupBox5.Controls.Add(Me.Label80)
        Me.GroupBox5.Controls.Add(Me.txtDeltaLSezioni)
        Me.GroupBox5.Controls.Add(Me.txtRigidezzaSez1)
        Me.GroupBox5.Controls.Add(Me.Label79)
        Me.GroupBox5.Controls.Add(Me.txtRigidezzaSez2)
        Me.GroupBox5.Controls.Add(Me.Label86)
        Me.GroupBox5.Controls.Add(Me.Label78)
        Me.GroupBox5.Controls.Add(Me.txtSpessoreTotaleGiunto)
        Me.GroupBox5.Controls.Add(Me.txtRigidezzaBullone)
        Me.GroupBox5.Controls.Add(Me.Label87)
        Me.GroupBox5.Controls.Add(Me.Label75)
        Me.GroupBox5.Controls.Add(Me.txtRigidezzaSezioni)
        Me.GroupBox5.Controls.Add(Me.Label70)
        Me.GroupBox5.Controls.Add(Me.Label76)
        Me.GroupBox5.Controls.Add(Me.Label69)
        Me.GroupBox5.Controls.Add(Me.txtRigidezzaSez5)
        Me.GroupBox5.Controls.Add(Me.txtRigidezzaSez3)
        Me.GroupBox5.Controls.Add(Me.Label77)
        Me.GroupBox5.Controls.Add(Me.txtRigidezzaSez6)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(1213, 210)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "STIFFNESS AND ELONGATION/COMPRESSION ANALYSIS"
        '
        'txtRigidezzaSez4
        '
        Me.txtRigidezzaSez4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRigidezzaSez4.Location = New System.Drawing.Point(153, 158)
        Me.txtRigidezzaSez4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRigidezzaSez4.Name = "txtRigidezzaSez4"
        Me.txtRigidezzaSez4.ReadOnly = True
        Me.txtRigidezzaSez4.Size = New System.Drawing.Size(108, 30)
        Me.txtRigidezzaSez4.TabIndex = 15
        Me.txtRigidezzaSez4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(379, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Stiffness item 6"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(269, 44)
        Me.Label101.Name = "Label101"
        Me.Label101.TabIndex = 29
        Me.Label101.Text = "N/mm"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(269, 84)
        Me.Label102.Name = "Label102"
        Me.Label102.TabIndex = 30
        Me.Label102.Text = "N/mm"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(269, 123)
        Me.Label103.Name = "Label103"
        Me.Label103.TabIndex = 32
        Me.Label103.Text = "N/mm"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(269, 162)
        Me.Label104.Name = "Label104"
        Me.Label104.TabIndex = 33
        Me.Label104.Text = "N/mm"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(700, 44)
        Me.Label105.Name = "Label105"
        Me.Label105.TabIndex = 34
        Me.Label105.Text = "N/mm"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(700, 84)
        Me.Label106.Name = "Label106"
        Me.Label106.TabIndex = 35
        Me.Label106.Text = "N/mm"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(700, 123)
        Me.Label89.Name = "Label89"
        Me.Label89.TabIndex = 36
        Me.Label89.Text = "N/mm"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(804, 42)
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(1124, 42)
        Me.Label83.Name = "Label83"
        Me.Label83.TabIndex = 37
        Me.Label83.Text = "mm"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(1124, 82)
        Me.Label90.Name = "Label90"
        Me.Label90.TabIndex = 38
        Me.Label90.Text = "N/mm"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(804, 123)
        Me.Label109.Name = "Label109"
        Me.Label109.TabIndex = 39
        Me.Label109.Text = "Bolt length"
        '
        'txtLunghezzaBullone
        '
        Me.txtLunghezzaBullone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLunghezzaBullone.Location = New System.Drawing.Point(1008, 119)
        Me.txtLunghezzaBullone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLunghezzaBullone.Name = "txtLunghezzaBullone"
        Me.txtLunghezzaBullone.ReadOnly = True
        Me.txtLunghezzaBullone.Size = New System.Drawing.Size(108, 30)
        Me.txtLunghezzaBullone.TabIndex = 40
        Me.txtLunghezzaBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(1124, 123)
        Me.Label161.Name = "Label161"
        Me.Label161.TabIndex = 41
        Me.Label161.Text = "mm"
        '
        'btnSaveTextReport
        '
        Me.btnSaveTextReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveTextReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveTextReport.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveTextReport.Location = New System.Drawing.Point(16, 797)
        Me.btnSaveTextReport.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSaveTextReport.Name = "btnSaveTextReport"
        Me.btnSaveTextReport.Size = New System.Drawing.Size(183, 58)
        Me.btnSaveTextReport.TabIndex = 82
        Me.btnSaveTextReport.Text = "SAVE TEXT REPORT"
        Me.btnSaveTextReport.UseVisualStyleBackColor = True
        '
        'btnSaveDxf
        '
        Me.btnSaveDxf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveDxf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveDxf.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveDxf.Location = New System.Drawing.Point(207, 797)
        Me.btnSaveDxf.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSaveDxf.Name = "btnSaveDxf"
        Me.btnSaveDxf.Size = New System.Drawing.Size(184, 58)
        Me.btnSaveDxf.TabIndex = 83
        Me.btnSaveDxf.Text = "SAVE DXF DRAWING"
        Me.btnSaveDxf.UseVisualStyleBackColor = True
        Me.Controls.Add(Me.btnSaveTextReport)
        Me.Controls.Add(Me.btnSaveDxf)
    End Sub

    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txtDeltaLSezioni As System.Windows.Forms.TextBox
    Friend WithEvents txtRigidezzaSez1 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents txtRigidezzaSez2 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtSpessoreTotaleGiunto As System.Windows.Forms.TextBox
    Friend WithEvents txtRigidezzaBullone As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtRigidezzaSezioni As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtRigidezzaSez5 As System.Windows.Forms.TextBox
    Friend WithEvents txtRigidezzaSez3 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtRigidezzaSez6 As System.Windows.Forms.TextBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecaricoMinNelBullone As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecaricoMaxNelBullone As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecaricoRichiestoApplicazione As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecaricoMinBullone As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtPrecaricoMaxBullone As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents txtFattoreSicurezza As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtPrecaricoMinApplicazione As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtPrecaricoMaxApplicazione As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtValoreForzaTaglioEsterna As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtPrecaricoPerMotiviFunzionali As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents txtCoppiaSerraggioStrategia2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecaricoSuggeritoStragegia2 As System.Windows.Forms.TextBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents txtFattoreCompensazionePercento As System.Windows.Forms.TextBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents txtRilassamentoBullone As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer7 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer8 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape23 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape24 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape22 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape21 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape20 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape19 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape18 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape17 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape16 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer6 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents LineShape30 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents txtLunghezzaBullone As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents btnSaveTextReport As System.Windows.Forms.Button
    Friend WithEvents btnSaveDxf As System.Windows.Forms.Button
End Class
