Partial Class Form8
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeForcesAndBearingTabs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(153, 23)
        Me.Label80.TabIndex = 31
        Me.Label80.Text = "Joint compression"
        Me.txtDeltaLSezioni.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeltaLSezioni.Location = New System.Drawing.Point(1008, 39)
        Me.txtDeltaLSezioni.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDeltaLSezioni.Name = "txtDeltaLSezioni"
        Me.txtDeltaLSezioni.ReadOnly = True
        Me.txtDeltaLSezioni.Size = New System.Drawing.Size(108, 30)
        Me.txtDeltaLSezioni.TabIndex = 25
        Me.txtDeltaLSezioni.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRigidezzaSez1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRigidezzaSez1.Location = New System.Drawing.Point(153, 41)
        Me.txtRigidezzaSez1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRigidezzaSez1.Name = "txtRigidezzaSez1"
        Me.txtRigidezzaSez1.ReadOnly = True
        Me.txtRigidezzaSez1.Size = New System.Drawing.Size(108, 30)
        Me.txtRigidezzaSez1.TabIndex = 8
        Me.txtRigidezzaSez1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(804, 82)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(113, 23)
        Me.Label79.TabIndex = 23
        Me.Label79.Text = "Bolt stiffness"
        Me.txtRigidezzaSez2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRigidezzaSez2.Location = New System.Drawing.Point(153, 80)
        Me.txtRigidezzaSez2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRigidezzaSez2.Name = "txtRigidezzaSez2"
        Me.txtRigidezzaSez2.ReadOnly = True
        Me.txtRigidezzaSez2.Size = New System.Drawing.Size(108, 30)
        Me.txtRigidezzaSez2.TabIndex = 9
        Me.txtRigidezzaSez2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(704, 162)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(40, 23)
        Me.Label86.TabIndex = 27
        Me.Label86.Text = "mm"
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(379, 123)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(194, 23)
        Me.Label78.TabIndex = 22
        Me.Label78.Text = "Clamped parts stiffness"
        Me.txtSpessoreTotaleGiunto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpessoreTotaleGiunto.Location = New System.Drawing.Point(584, 159)
        Me.txtSpessoreTotaleGiunto.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSpessoreTotaleGiunto.Name = "txtSpessoreTotaleGiunto"
        Me.txtSpessoreTotaleGiunto.ReadOnly = True
        Me.txtSpessoreTotaleGiunto.Size = New System.Drawing.Size(108, 30)
        Me.txtSpessoreTotaleGiunto.TabIndex = 26
        Me.txtSpessoreTotaleGiunto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRigidezzaBullone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRigidezzaBullone.Location = New System.Drawing.Point(1008, 79)
        Me.txtRigidezzaBullone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRigidezzaBullone.Name = "txtRigidezzaBullone"
        Me.txtRigidezzaBullone.ReadOnly = True
        Me.txtRigidezzaBullone.Size = New System.Drawing.Size(108, 30)
        Me.txtRigidezzaBullone.TabIndex = 21
        Me.txtRigidezzaBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(380, 162)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(179, 23)
        Me.Label87.TabIndex = 25
        Me.Label87.Text = "Clamped parts lenght"
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(8, 44)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(132, 23)
        Me.Label75.TabIndex = 7
        Me.Label75.Text = "Stiffness item 1"
        Me.txtRigidezzaSezioni.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRigidezzaSezioni.Location = New System.Drawing.Point(584, 119)
        Me.txtRigidezzaSezioni.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRigidezzaSezioni.Name = "txtRigidezzaSezioni"
        Me.txtRigidezzaSezioni.ReadOnly = True
        Me.txtRigidezzaSezioni.Size = New System.Drawing.Size(108, 30)
        Me.txtRigidezzaSezioni.TabIndex = 20
        Me.txtRigidezzaSezioni.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(8, 84)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(132, 23)
        Me.Label70.TabIndex = 6
        Me.Label70.Text = "Stiffness item 2"
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(379, 44)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(132, 23)
        Me.Label76.TabIndex = 16
        Me.Label76.Text = "Stiffness item 5"
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(8, 123)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(132, 23)
        Me.Label69.TabIndex = 13
        Me.Label69.Text = "Stiffness item 3"
        Me.txtRigidezzaSez5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRigidezzaSez5.Location = New System.Drawing.Point(584, 41)
        Me.txtRigidezzaSez5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRigidezzaSez5.Name = "txtRigidezzaSez5"
        Me.txtRigidezzaSez5.ReadOnly = True
        Me.txtRigidezzaSez5.Size = New System.Drawing.Size(108, 30)
        Me.txtRigidezzaSez5.TabIndex = 18
        Me.txtRigidezzaSez5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRigidezzaSez3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRigidezzaSez3.Location = New System.Drawing.Point(153, 119)
        Me.txtRigidezzaSez3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRigidezzaSez3.Name = "txtRigidezzaSez3"
        Me.txtRigidezzaSez3.ReadOnly = True
        Me.txtRigidezzaSez3.Size = New System.Drawing.Size(108, 30)
        Me.txtRigidezzaSez3.TabIndex = 14
        Me.txtRigidezzaSez3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(8, 162)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(132, 23)
        Me.Label77.TabIndex = 17
        Me.Label77.Text = "Stiffness item 4"
        Me.txtRigidezzaSez6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRigidezzaSez6.Location = New System.Drawing.Point(584, 80)
        Me.txtRigidezzaSez6.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRigidezzaSez6.Name = "txtRigidezzaSez6"
        Me.txtRigidezzaSez6.ReadOnly = True
        Me.txtRigidezzaSez6.Size = New System.Drawing.Size(108, 30)
        Me.txtRigidezzaSez6.TabIndex = 19
        Me.txtRigidezzaSez6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox7.Controls.Add(Me.Button18)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.Label67)
        Me.GroupBox7.Controls.Add(Me.txtAngoloApplicareStrategia1)
        Me.GroupBox7.Controls.Add(Me.Panel11)
        Me.GroupBox7.Controls.Add(Me.Label99)
        Me.GroupBox7.Controls.Add(Me.Label98)
        Me.GroupBox7.Controls.Add(Me.txtAllungamentoTotaleBullone)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.txtCoppiaSerraggioStrategia1)
        Me.GroupBox7.Controls.Add(Me.txtPrecaricoSuggeritoStragegia1)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 38)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(593, 401)
        Me.GroupBox7.TabIndex = 25
        Me.GroupBox7.TabStop = False
        Me.Panel11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label123)
        Me.Panel11.Location = New System.Drawing.Point(21, 31)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(549, 144)
        Me.Panel11.TabIndex = 122
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(11, 7)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(443, 126)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = resources.GetString("Label123.Text")
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(523, 274)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(40, 23)
        Me.Label99.TabIndex = 120
        Me.Label99.Text = "mm"
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(17, 274)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(172, 23)
        Me.Label98.TabIndex = 119
        Me.Label98.Text = "Total bolt elongation"
        Me.txtAllungamentoTotaleBullone.BackColor = System.Drawing.Color.Lime
        Me.txtAllungamentoTotaleBullone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllungamentoTotaleBullone.Location = New System.Drawing.Point(407, 271)
        Me.txtAllungamentoTotaleBullone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAllungamentoTotaleBullone.Name = "txtAllungamentoTotaleBullone"
        Me.txtAllungamentoTotaleBullone.ReadOnly = True
        Me.txtAllungamentoTotaleBullone.Size = New System.Drawing.Size(107, 30)
        Me.txtAllungamentoTotaleBullone.TabIndex = 118
        Me.txtAllungamentoTotaleBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(523, 196)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 23)
        Me.Label32.TabIndex = 117
        Me.Label32.Text = "N"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 235)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(209, 23)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Torque value STRATEGY 1"
        Me.txtCoppiaSerraggioStrategia1.BackColor = System.Drawing.Color.Lime
        Me.txtCoppiaSerraggioStrategia1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoppiaSerraggioStrategia1.Location = New System.Drawing.Point(407, 231)
        Me.txtCoppiaSerraggioStrategia1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoppiaSerraggioStrategia1.Name = "txtCoppiaSerraggioStrategia1"
        Me.txtCoppiaSerraggioStrategia1.ReadOnly = True
        Me.txtCoppiaSerraggioStrategia1.Size = New System.Drawing.Size(107, 30)
        Me.txtCoppiaSerraggioStrategia1.TabIndex = 80
        Me.txtCoppiaSerraggioStrategia1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecaricoSuggeritoStragegia1.BackColor = System.Drawing.Color.Lime
        Me.txtPrecaricoSuggeritoStragegia1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecaricoSuggeritoStragegia1.Location = New System.Drawing.Point(407, 192)
        Me.txtPrecaricoSuggeritoStragegia1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoSuggeritoStragegia1.Name = "txtPrecaricoSuggeritoStragegia1"
        Me.txtPrecaricoSuggeritoStragegia1.ReadOnly = True
        Me.txtPrecaricoSuggeritoStragegia1.Size = New System.Drawing.Size(107, 30)
        Me.txtPrecaricoSuggeritoStragegia1.TabIndex = 116
        Me.txtPrecaricoSuggeritoStragegia1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(17, 196)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(255, 23)
        Me.Label33.TabIndex = 115
        Me.Label33.Text = "Suggested preload STRATEGY 1"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(523, 235)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 23)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "N.m"
        Me.LineShape17.BorderColor = System.Drawing.SystemColors.Control
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 502
        Me.LineShape17.X2 = 591
        Me.LineShape17.Y1 = 664
        Me.LineShape17.Y2 = 676
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 69)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Size = New System.Drawing.Size(1232, 701)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Bearing stress analysis"
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.TextBox53)
        Me.GroupBox6.Controls.Add(Me.TextBox5)
        Me.GroupBox6.Controls.Add(Me.DataGridView1)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(1213, 674)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(17, 297)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(140, 23)
        Me.Label44.TabIndex = 116
        Me.Label44.Text = "Analysis results:"
        Me.TextBox53.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(19, 324)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox53.Multiline = True
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(1171, 90)
        Me.TextBox53.TabIndex = 9
        Me.TextBox5.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(0, 0)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(1213, 30)
        Me.TextBox5.TabIndex = 77
        Me.TextBox5.Text = "SURFACE PRESSURE ANALYSIS "
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.Location = New System.Drawing.Point(21, 46)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 4
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.Size = New System.Drawing.Size(1172, 212)
        Me.DataGridView1.TabIndex = 0
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.TextBox40)
        Me.TabPage3.Controls.Add(Me.TextBox35)
        Me.TabPage3.Controls.Add(Me.TextBox34)
        Me.TabPage3.Controls.Add(Me.TextBox33)
        Me.TabPage3.Controls.Add(Me.TextBox30)
        Me.TabPage3.Controls.Add(Me.txtPrecaricoMinNelBullone)
        Me.TabPage3.Controls.Add(Me.txtPrecaricoMaxNelBullone)
        Me.TabPage3.Controls.Add(Me.txtPrecaricoRichiestoApplicazione)
        Me.TabPage3.Controls.Add(Me.Label71)
        Me.TabPage3.Controls.Add(Me.Label72)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.Label74)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.ShapeContainer1)
        Me.TabPage3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 69)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Size = New System.Drawing.Size(1232, 701)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Preload requirement chart"
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Location = New System.Drawing.Point(8, 501)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(133, 20)
        Me.TextBox40.TabIndex = 126
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.Location = New System.Drawing.Point(8, 279)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(133, 20)
        Me.TextBox35.TabIndex = 124
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Location = New System.Drawing.Point(8, 389)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(133, 20)
        Me.TextBox34.TabIndex = 123
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox33.Location = New System.Drawing.Point(8, 609)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(133, 20)
        Me.TextBox33.TabIndex = 122
        Me.TextBox33.Text = "0"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Location = New System.Drawing.Point(8, 169)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(133, 20)
        Me.TextBox30.TabIndex = 121
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecaricoMinNelBullone.BackColor = System.Drawing.Color.White
        Me.txtPrecaricoMinNelBullone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecaricoMinNelBullone.Location = New System.Drawing.Point(977, 69)
        Me.txtPrecaricoMinNelBullone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoMinNelBullone.Name = "txtPrecaricoMinNelBullone"
        Me.txtPrecaricoMinNelBullone.ReadOnly = True
        Me.txtPrecaricoMinNelBullone.Size = New System.Drawing.Size(135, 30)
        Me.txtPrecaricoMinNelBullone.TabIndex = 120
        Me.txtPrecaricoMinNelBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecaricoMaxNelBullone.BackColor = System.Drawing.Color.White
        Me.txtPrecaricoMaxNelBullone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecaricoMaxNelBullone.Location = New System.Drawing.Point(977, 30)
        Me.txtPrecaricoMaxNelBullone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoMaxNelBullone.Name = "txtPrecaricoMaxNelBullone"
        Me.txtPrecaricoMaxNelBullone.ReadOnly = True
        Me.txtPrecaricoMaxNelBullone.Size = New System.Drawing.Size(135, 30)
        Me.txtPrecaricoMaxNelBullone.TabIndex = 117
        Me.txtPrecaricoMaxNelBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecaricoRichiestoApplicazione.BackColor = System.Drawing.Color.White
        Me.txtPrecaricoRichiestoApplicazione.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecaricoRichiestoApplicazione.Location = New System.Drawing.Point(483, 30)
        Me.txtPrecaricoRichiestoApplicazione.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoRichiestoApplicazione.Name = "txtPrecaricoRichiestoApplicazione"
        Me.txtPrecaricoRichiestoApplicazione.ReadOnly = True
        Me.txtPrecaricoRichiestoApplicazione.Size = New System.Drawing.Size(135, 30)
        Me.txtPrecaricoRichiestoApplicazione.TabIndex = 30
        Me.txtPrecaricoRichiestoApplicazione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(751, 71)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(203, 23)
        Me.Label71.TabIndex = 118
        Me.Label71.Text = "Minimum fastener force"
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(1119, 71)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(23, 23)
        Me.Label72.TabIndex = 119
        Me.Label72.Text = "N"
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(751, 33)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(206, 23)
        Me.Label73.TabIndex = 115
        Me.Label73.Text = "Maximum fastener force"
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(1119, 33)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(23, 23)
        Me.Label74.TabIndex = 116
        Me.Label74.Text = "N"
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(87, 33)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(370, 23)
        Me.Label62.TabIndex = 29
        Me.Label62.Text = "Minimum preload required by the application"
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(625, 33)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(23, 23)
        Me.Label64.TabIndex = 31
        Me.Label64.Text = "N"
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label65)
        Me.Panel5.Location = New System.Drawing.Point(635, 622)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(161, 70)
        Me.Panel5.TabIndex = 11
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(12, 12)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(117, 34)
        Me.Label65.TabIndex = 9
        Me.Label65.Text = "Preload required to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "prevent slippage"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label63)
        Me.Panel3.Location = New System.Drawing.Point(796, 622)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(161, 70)
        Me.Panel3.TabIndex = 10
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(25, 12)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(102, 51)
        Me.Label63.TabIndex = 7
        Me.Label63.Text = "Preload required" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for functional" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "reasons"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Label66)
        Me.Panel2.Location = New System.Drawing.Point(473, 622)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(161, 70)
        Me.Panel2.TabIndex = 4
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Location = New System.Drawing.Point(161, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(160, 55)
        Me.Panel4.TabIndex = 11
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(25, 12)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(98, 34)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "Precarico totale" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "richiesto"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(29, 12)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(88, 34)
        Me.Label66.TabIndex = 10
        Me.Label66.Text = "Axially applied" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "force"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Location = New System.Drawing.Point(312, 622)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(161, 70)
        Me.Panel1.TabIndex = 3
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(32, 12)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(87, 34)
        Me.Label61.TabIndex = 5
        Me.Label61.Text = "Total required" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "preload"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ShapeContainer1.Location = New System.Drawing.Point(4, 4)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.RectangleShape1, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1224, 693)
        Me.ShapeContainer1.TabIndex = 127
        Me.ShapeContainer1.TabStop = False
        Me.RectangleShape6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RectangleShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape6.Location = New System.Drawing.Point(594, 477)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(120, 23)
        Me.RectangleShape5.BackColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.Location = New System.Drawing.Point(715, 460)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(120, 40)
        Me.RectangleShape4.BackColor = System.Drawing.Color.LightGray
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.Location = New System.Drawing.Point(473, 440)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(120, 60)
        Me.RectangleShape3.BackColor = System.Drawing.Color.Silver
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.Location = New System.Drawing.Point(352, 420)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(120, 80)
        Me.RectangleShape2.BackColor = System.Drawing.Color.DarkGray
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.Location = New System.Drawing.Point(231, 341)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(120, 159)
        Me.LineShape6.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 110
        Me.LineShape6.X2 = 830
        Me.LineShape6.Y1 = 141
        Me.LineShape6.Y2 = 141
        Me.LineShape5.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 110
        Me.LineShape5.X2 = 830
        Me.LineShape5.Y1 = 411
        Me.LineShape5.Y2 = 411
        Me.LineShape4.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 110
        Me.LineShape4.X2 = 830
        Me.LineShape4.Y1 = 231
        Me.LineShape4.Y2 = 231
        Me.LineShape3.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 110
        Me.LineShape3.X2 = 830
        Me.LineShape3.Y1 = 321
        Me.LineShape3.Y2 = 321
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 109
        Me.LineShape2.X2 = 109
        Me.LineShape2.Y1 = 130
        Me.LineShape2.Y2 = 500
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Location = New System.Drawing.Point(110, 142)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(120, 86)
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 109
        Me.LineShape1.X2 = 836
        Me.LineShape1.Y1 = 501
        Me.LineShape1.Y2 = 501
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 69)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(1232, 701)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "External forces analysis"
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Controls.Add(Me.TextBox54)
        Me.GroupBox4.Controls.Add(Me.TextBox52)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.TextBox3)
        Me.GroupBox4.Controls.Add(Me.txtPrecaricoMinBullone)
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.txtPrecaricoMaxBullone)
        Me.GroupBox4.Controls.Add(Me.Label59)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.TextBox25)
        Me.GroupBox4.Controls.Add(Me.txtFattoreSicurezza)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.txtPrecaricoMinApplicazione)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.txtPrecaricoMaxApplicazione)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 245)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(1217, 448)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button7.Location = New System.Drawing.Point(28, 185)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(29, 30)
        Me.Button7.TabIndex = 118
        Me.Button7.Text = "i"
        Me.Button7.UseVisualStyleBackColor = False
        Me.TextBox54.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(28, 363)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox54.Multiline = True
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(1157, 64)
        Me.TextBox54.TabIndex = 117
        Me.TextBox52.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(28, 290)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox52.Multiline = True
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(1157, 64)
        Me.TextBox52.TabIndex = 116
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(63, 190)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(140, 23)
        Me.Label43.TabIndex = 115
        Me.Label43.Text = "Analysis results:"
        Me.TextBox3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(0, 0)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(1217, 30)
        Me.TextBox3.TabIndex = 77
        Me.TextBox3.Text = "FASTENER OVERLOADING ANALYSIS "
        Me.txtPrecaricoMinBullone.BackColor = System.Drawing.Color.Lime
        Me.txtPrecaricoMinBullone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecaricoMinBullone.Location = New System.Drawing.Point(1007, 96)
        Me.txtPrecaricoMinBullone.Margin = New System.Windows.Forms.Padding(4)
        End Sub

End Class
