Partial Class Form8
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTorqueFatigueThermalTabs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.TabControl1.Location = New System.Drawing.Point(16, 15)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(1240, 774)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TextBox10)
        Me.TabPage7.Controls.Add(Me.TextBox8)
        Me.TabPage7.Controls.Add(Me.GroupBox9)
        Me.TabPage7.Controls.Add(Me.GroupBox7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 69)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Size = New System.Drawing.Size(1232, 701)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "TORQUE AND TENSION VALUES"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.White
        Me.TextBox10.Location = New System.Drawing.Point(628, 18)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(593, 30)
        Me.TextBox10.TabIndex = 78
        Me.TextBox10.Text = "ASSEMBLY VALUES - STRATEGY 2"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(8, 18)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(593, 30)
        Me.TextBox8.TabIndex = 77
        Me.TextBox8.Text = "ASSEMBLY VALUES - STRATEGY 1"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label120)
        Me.GroupBox9.Controls.Add(Me.Label152)
        Me.GroupBox9.Controls.Add(Me.txtAngoloApplicareStrategia2)
        Me.GroupBox9.Controls.Add(Me.Button15)
        Me.GroupBox9.Controls.Add(Me.Label129)
        Me.GroupBox9.Controls.Add(Me.Label130)
        Me.GroupBox9.Controls.Add(Me.txtCoppiaSerraggioStrategia2)
        Me.GroupBox9.Controls.Add(Me.txtPrecaricoSuggeritoStragegia2)
        Me.GroupBox9.Controls.Add(Me.Label132)
        Me.GroupBox9.Controls.Add(Me.Label133)
        Me.GroupBox9.Controls.Add(Me.Label126)
        Me.GroupBox9.Controls.Add(Me.txtFattoreCompensazionePercento)
        Me.GroupBox9.Controls.Add(Me.Label127)
        Me.GroupBox9.Controls.Add(Me.Label124)
        Me.GroupBox9.Controls.Add(Me.Label125)
        Me.GroupBox9.Controls.Add(Me.txtRilassamentoBullone)
        Me.GroupBox9.Controls.Add(Me.Panel10)
        Me.GroupBox9.Location = New System.Drawing.Point(628, 38)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Size = New System.Drawing.Size(593, 401)
        Me.GroupBox9.TabIndex = 26
        Me.GroupBox9.TabStop = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button15.Location = New System.Drawing.Point(223, 231)
        Me.Button15.Margin = New System.Windows.Forms.Padding(4)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(29, 30)
        Me.Button15.TabIndex = 137
        Me.Button15.Text = "i"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(528, 274)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(23, 23)
        Me.Label129.TabIndex = 136
        Me.Label129.Text = "N"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(23, 314)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(209, 23)
        Me.Label130.TabIndex = 131
        Me.Label130.Text = "Torque value STRATEGY 2"
        '
        'txtCoppiaSerraggioStrategia2
        '
        Me.txtCoppiaSerraggioStrategia2.BackColor = System.Drawing.Color.Lime
        Me.txtCoppiaSerraggioStrategia2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoppiaSerraggioStrategia2.Location = New System.Drawing.Point(412, 310)
        Me.txtCoppiaSerraggioStrategia2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoppiaSerraggioStrategia2.Name = "txtCoppiaSerraggioStrategia2"
        Me.txtCoppiaSerraggioStrategia2.ReadOnly = True
        Me.txtCoppiaSerraggioStrategia2.Size = New System.Drawing.Size(107, 30)
        Me.txtCoppiaSerraggioStrategia2.TabIndex = 132
        Me.txtCoppiaSerraggioStrategia2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecaricoSuggeritoStragegia2
        '
        Me.txtPrecaricoSuggeritoStragegia2.BackColor = System.Drawing.Color.Lime
        Me.txtPrecaricoSuggeritoStragegia2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecaricoSuggeritoStragegia2.Location = New System.Drawing.Point(412, 271)
        Me.txtPrecaricoSuggeritoStragegia2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrecaricoSuggeritoStragegia2.Name = "txtPrecaricoSuggeritoStragegia2"
        Me.txtPrecaricoSuggeritoStragegia2.ReadOnly = True
        Me.txtPrecaricoSuggeritoStragegia2.Size = New System.Drawing.Size(107, 30)
        Me.txtPrecaricoSuggeritoStragegia2.TabIndex = 135
        Me.txtPrecaricoSuggeritoStragegia2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(23, 274)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(255, 23)
        Me.Label132.TabIndex = 134
        Me.Label132.Text = "Suggested preload STRATEGY 2"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(528, 314)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(43, 23)
        Me.Label133.TabIndex = 133
        Me.Label133.Text = "N.m"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(524, 235)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(24, 23)
        Me.Label126.TabIndex = 128
        Me.Label126.Text = "%"
        '
        'txtFattoreCompensazionePercento
        '
        Me.txtFattoreCompensazionePercento.BackColor = System.Drawing.SystemColors.Control
        Me.txtFattoreCompensazionePercento.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFattoreCompensazionePercento.Location = New System.Drawing.Point(412, 231)
        Me.txtFattoreCompensazionePercento.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFattoreCompensazionePercento.Name = "txtFattoreCompensazionePercento"
        Me.txtFattoreCompensazionePercento.ReadOnly = True
        Me.txtFattoreCompensazionePercento.Size = New System.Drawing.Size(107, 30)
        Me.txtFattoreCompensazionePercento.TabIndex = 127
        Me.txtFattoreCompensazionePercento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(23, 235)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(192, 23)
        Me.Label127.TabIndex = 126
        Me.Label127.Text = "Compensation factor %"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(528, 196)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(40, 23)
        Me.Label124.TabIndex = 123
        Me.Label124.Text = "mm"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(23, 196)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(127, 23)
        Me.Label125.TabIndex = 122
        Me.Label125.Text = "Bolt relaxation"
        '
        'txtRilassamentoBullone
        '
        Me.txtRilassamentoBullone.BackColor = System.Drawing.Color.Lime
        Me.txtRilassamentoBullone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRilassamentoBullone.Location = New System.Drawing.Point(412, 192)
        Me.txtRilassamentoBullone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRilassamentoBullone.Name = "txtRilassamentoBullone"
        Me.txtRilassamentoBullone.ReadOnly = True
        Me.txtRilassamentoBullone.Size = New System.Drawing.Size(107, 30)
        Me.txtRilassamentoBullone.TabIndex = 121
        Me.txtRilassamentoBullone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label122)
        Me.Panel10.Location = New System.Drawing.Point(21, 31)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(549, 144)
        Me.Panel10.TabIndex = 0
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(11, 7)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(425, 126)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = resources.GetString("Label122.Text")
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.TextBox12)
        Me.TabPage5.Controls.Add(Me.GroupBox12)
        Me.TabPage5.Controls.Add(Me.TextBox11)
        Me.TabPage5.Controls.Add(Me.TextBox9)
        Me.TabPage5.Controls.Add(Me.GroupBox11)
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Location = New System.Drawing.Point(4, 69)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Size = New System.Drawing.Size(1232, 701)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "Fatigue analysis"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(503, 450)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(721, 30)
        Me.TextBox12.TabIndex = 81
        Me.TextBox12.Text = "FATIGUE ANALYSIS RESULTS"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox24)
        Me.GroupBox12.Controls.Add(Me.Label128)
        Me.GroupBox12.Controls.Add(Me.Label108)
        Me.GroupBox12.Controls.Add(Me.TextBox23)
        Me.GroupBox12.Controls.Add(Me.TextBox22)
        Me.GroupBox12.Location = New System.Drawing.Point(503, 460)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Size = New System.Drawing.Size(721, 224)
        Me.GroupBox12.TabIndex = 80
        Me.GroupBox12.TabStop = False
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(41, 107)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(641, 88)
        Me.TextBox24.TabIndex = 14
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(313, 52)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(244, 23)
        Me.Label128.TabIndex = 13
        Me.Label128.Text = "Stress concentration factor Kf"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(37, 52)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(111, 23)
        Me.Label108.TabIndex = 12
        Me.Label108.Text = "Safety factor"
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(571, 49)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(112, 29)
        Me.TextBox23.TabIndex = 10
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(175, 49)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(112, 29)
        Me.TextBox22.TabIndex = 9
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.White
        Me.TextBox11.Location = New System.Drawing.Point(503, 17)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(721, 30)
        Me.TextBox11.TabIndex = 79
        Me.TextBox11.Text = "GOODMAN-HAIGH DIAGRAM"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.White
        Me.TextBox9.Location = New System.Drawing.Point(8, 17)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(478, 30)
        Me.TextBox9.TabIndex = 78
        Me.TextBox9.Text = "FATIGUE PROPERTIES OF FASTENER MATERIAL"
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox11.Controls.Add(Me.Panel8)
        Me.GroupBox11.Location = New System.Drawing.Point(503, 36)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Size = New System.Drawing.Size(721, 398)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Panel12)
        Me.Panel8.Controls.Add(Me.Label131)
        Me.Panel8.Controls.Add(Me.Label107)
        Me.Panel8.Controls.Add(Me.ShapeContainer3)
        Me.Panel8.Location = New System.Drawing.Point(5, 18)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(709, 366)
        Me.Panel8.TabIndex = 1
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label134)
        Me.Panel12.Controls.Add(Me.Label135)
        Me.Panel12.Controls.Add(Me.ShapeContainer2)
        Me.Panel12.Location = New System.Drawing.Point(157, 20)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(390, 60)
        Me.Panel12.TabIndex = 9
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(197, 17)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(152, 23)
        Me.Label134.TabIndex = 7
        Me.Label134.Text = "Alternating stress"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(37, 17)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(108, 23)
        Me.Label135.TabIndex = 8
        Me.Label135.Text = "Mean stress"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape12, Me.LineShape13})
        Me.ShapeContainer2.Size = New System.Drawing.Size(388, 58)
        Me.ShapeContainer2.TabIndex = 9
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape12
        '
        Me.LineShape12.BorderColor = System.Drawing.Color.Green
        Me.LineShape12.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape12.BorderWidth = 2
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 181
        Me.LineShape12.X2 = 233
        Me.LineShape12.Y1 = 33
        Me.LineShape12.Y2 = 33
        '
        'LineShape13
        '
        Me.LineShape13.BorderColor = System.Drawing.Color.Blue
        Me.LineShape13.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape13.BorderWidth = 2
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 41
        Me.LineShape13.X2 = 93
        Me.LineShape13.Y1 = 33
        Me.LineShape13.Y2 = 33
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(644, 337)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(36, 23)
        Me.Label131.TabIndex = 2
        Me.Label131.Text = "Sut"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(4, 110)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(29, 23)
        Me.Label107.TabIndex = 1
        Me.Label107.Text = "Se"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7})
        Me.ShapeContainer3.Size = New System.Drawing.Size(709, 366)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape11
        '
        Me.LineShape11.BorderColor = System.Drawing.Color.Blue
        Me.LineShape11.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape11.BorderWidth = 2
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 30
        Me.LineShape11.X2 = 30
        Me.LineShape11.Y1 = 220
        Me.LineShape11.Y2 = 220
        '
        'LineShape10
        '
        Me.LineShape10.BorderColor = System.Drawing.Color.Green
        Me.LineShape10.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape10.BorderWidth = 2
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 219
        Me.LineShape10.X2 = 219
        Me.LineShape10.Y1 = 270
        Me.LineShape10.Y2 = 270
        '
        'LineShape9
        '
        Me.LineShape9.BorderColor = System.Drawing.Color.Red
        Me.LineShape9.BorderWidth = 2
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 30
        Me.LineShape9.X2 = 500
        Me.LineShape9.Y1 = 100
        Me.LineShape9.Y2 = 270
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 30
        Me.LineShape8.X2 = 30
        Me.LineShape8.Y1 = 70
        Me.LineShape8.Y2 = 270
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 30
        Me.LineShape7.X2 = 510
        Me.LineShape7.Y1 = 270
        Me.LineShape7.Y2 = 270
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button6)
        Me.GroupBox10.Controls.Add(Me.TextBox26)
        Me.GroupBox10.Controls.Add(Me.Button4)
        Me.GroupBox10.Controls.Add(Me.Label97)
        Me.GroupBox10.Controls.Add(Me.TextBox18)
        Me.GroupBox10.Controls.Add(Me.Label100)
        Me.GroupBox10.Controls.Add(Me.Label96)
        Me.GroupBox10.Controls.Add(Me.Label95)
        Me.GroupBox10.Controls.Add(Me.Label94)
        Me.GroupBox10.Controls.Add(Me.Label93)
        Me.GroupBox10.Controls.Add(Me.Label92)
        Me.GroupBox10.Controls.Add(Me.TextBox19)
        Me.GroupBox10.Controls.Add(Me.TextBox20)
        Me.GroupBox10.Controls.Add(Me.TextBox21)
        Me.GroupBox10.Controls.Add(Me.Button3)
        Me.GroupBox10.Controls.Add(Me.Label91)
        Me.GroupBox10.Controls.Add(Me.Label88)
        Me.GroupBox10.Controls.Add(Me.TextBox16)
        Me.GroupBox10.Controls.Add(Me.TextBox15)
        Me.GroupBox10.Controls.Add(Me.Label30)
        Me.GroupBox10.Controls.Add(Me.Label29)
        Me.GroupBox10.Controls.Add(Me.Label24)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.TextBox14)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Controls.Add(Me.TextBox13)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 36)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Size = New System.Drawing.Size(477, 649)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(23, 202)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(428, 34)
        Me.Button6.TabIndex = 27
        Me.Button6.Text = "Fatigue analysis - Info"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(23, 38)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(3, 6, 3, 2)
        Me.TextBox26.Multiline = True
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(429, 112)
        Me.TextBox26.TabIndex = 26
        Me.TextBox26.Text = resources.GetString("TextBox26.Text")
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(23, 161)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(428, 34)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Fatigue analysis -Se and Kf values"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(380, 406)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(71, 23)
        Me.Label97.TabIndex = 24
        Me.Label97.Text = "N/mm2"
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(279, 402)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(95, 29)
        Me.TextBox18.TabIndex = 23
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(19, 406)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(123, 23)
        Me.Label100.TabIndex = 22
        Me.Label100.Text = "Preload stress"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(380, 512)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(23, 23)
        Me.Label96.TabIndex = 21
        Me.Label96.Text = "N"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(380, 478)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(23, 23)
        Me.Label95.TabIndex = 20
        Me.Label95.Text = "N"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(19, 512)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(101, 23)
        Me.Label94.TabIndex = 19
        Me.Label94.Text = "Mean force"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(19, 478)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(145, 23)
        Me.Label93.TabIndex = 18
        Me.Label93.Text = "Alternating force"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(19, 441)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(121, 23)
        Me.Label92.TabIndex = 17
        Me.Label92.Text = "Joint constant"
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(251, 510)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(123, 29)
        Me.TextBox19.TabIndex = 15
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(251, 474)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(123, 29)
        Me.TextBox20.TabIndex = 14
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(279, 438)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(95, 29)
        Me.TextBox21.TabIndex = 13
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.ForestGreen
        Me.Button3.Location = New System.Drawing.Point(23, 566)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(428, 53)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "CALCULATE"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(380, 370)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(71, 23)
        Me.Label91.TabIndex = 11
        Me.Label91.Text = "N/mm2"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(380, 335)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(71, 23)
        Me.Label88.TabIndex = 10
        Me.Label88.Text = "N/mm2"
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(279, 368)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(95, 29)
        Me.TextBox16.TabIndex = 9
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(279, 334)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(95, 29)
        Me.TextBox15.TabIndex = 8
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(19, 370)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(108, 23)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "Mean stress"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(19, 335)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(152, 23)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Alternating stress"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(380, 263)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 23)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "N/mm2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 299)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(244, 23)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Stress concentration factor Kf"
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(279, 295)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(95, 29)
        Me.TextBox14.TabIndex = 3
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 263)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(244, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Endurance limit of the bolt Se"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(279, 260)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(95, 29)
        Me.TextBox13.TabIndex = 1
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.TextBox51)
        Me.TabPage8.Controls.Add(Me.GroupBox15)
        Me.TabPage8.Controls.Add(Me.GroupBox14)
        Me.TabPage8.Controls.Add(Me.GroupBox13)
        Me.TabPage8.Location = New System.Drawing.Point(4, 69)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage8.Size = New System.Drawing.Size(1232, 701)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = "Thermal expansion analysis"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.ForeColor = System.Drawing.Color.White
        Me.TextBox51.Location = New System.Drawing.Point(541, 17)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(682, 30)
        Me.TextBox51.TabIndex = 86
        Me.TextBox51.Text = "THERMAL EXPANSION DIAGRAM"
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox15.Controls.Add(Me.Label150)
        Me.GroupBox15.Controls.Add(Me.Label151)
        Me.GroupBox15.Controls.Add(Me.Label158)
        Me.GroupBox15.Controls.Add(Me.Label157)
        Me.GroupBox15.Controls.Add(Me.Label155)
        Me.GroupBox15.Controls.Add(Me.Label153)
        Me.GroupBox15.Controls.Add(Me.Panel13)
        Me.GroupBox15.Controls.Add(Me.ShapeContainer7)
        Me.GroupBox15.Location = New System.Drawing.Point(541, 34)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox15.Size = New System.Drawing.Size(683, 346)
        Me.GroupBox15.TabIndex = 85
        Me.GroupBox15.TabStop = False
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(160, 315)
        Me.Label150.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(141, 18)
        Me.Label150.TabIndex = 7
        Me.Label150.Text = "Min required preload"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(539, 315)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(95, 18)
        Me.Label151.TabIndex = 3
        Me.Label151.Text = "Yielding point"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(47, 231)
        Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(54, 18)
        Me.Label158.TabIndex = 6
        Me.Label158.Text = "PotMin"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(47, 191)
        Me.Label157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(56, 18)
        Me.Label157.TabIndex = 5
        Me.Label157.Text = "PotMax"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(47, 271)
        Me.Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(53, 18)
        Me.Label155.TabIndex = 4
        Me.Label155.Text = "PatMin"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(47, 150)
        Me.Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(55, 18)
        Me.Label153.TabIndex = 3
        Me.Label153.Text = "PatMax"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label160)
        Me.Panel13.Controls.Add(Me.Label159)
        Me.Panel13.Controls.Add(Me.Label156)
        Me.Panel13.Controls.Add(Me.Label154)
        Me.Panel13.Location = New System.Drawing.Point(43, 26)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(594, 73)
        Me.Panel13.TabIndex = 2
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(304, 42)
        Me.Label160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(254, 18)
        Me.Label160.TabIndex = 8
        Me.Label160.Text = "PotMin: Min Preload at Operating Temp"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(304, 15)
        Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(258, 18)
        Me.Label159.TabIndex = 7
        Me.Label159.Text = "PotMax: Max Preload at Operating Temp"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(13, 42)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(251, 18)
        Me.Label156.TabIndex = 6
        Me.Label156.Text = "PatMin: Min Preload at Assembly Temp"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(13, 15)
        Me.Label154.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(255, 18)
        Me.Label154.TabIndex = 5
        Me.Label154.Text = "PatMax: Max Preload at Assembly Temp"
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(3, 25)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape19, Me.LineShape18, Me.LineShape16, Me.RectangleShape10, Me.RectangleShape9, Me.RectangleShape8, Me.RectangleShape7, Me.LineShape15, Me.LineShape14})
        Me.ShapeContainer7.Size = New System.Drawing.Size(677, 319)
        Me.ShapeContainer7.TabIndex = 0
        Me.ShapeContainer7.TabStop = False
        '
        'LineShape19
        '
        Me.LineShape19.BorderColor = System.Drawing.Color.Red
    End Sub

End Class
