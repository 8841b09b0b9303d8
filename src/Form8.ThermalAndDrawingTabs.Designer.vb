Partial Class Form8
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeThermalAndDrawingTabs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        '
        'LineShape19
        '
        Me.LineShape19.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape19.BorderWidth = 2
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.X1 = 105
        Me.LineShape19.X2 = 74
        Me.LineShape19.Y1 = 242
        Me.LineShape19.Y2 = 242
        '
        'LineShape18
        '
        Me.LineShape18.BorderColor = System.Drawing.Color.Red
        Me.LineShape18.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape18.BorderWidth = 2
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 201
        Me.LineShape18.X2 = 201
        Me.LineShape18.Y1 = 80
        Me.LineShape18.Y2 = 230
        '
        'LineShape16
        '
        Me.LineShape16.BorderColor = System.Drawing.Color.Red
        Me.LineShape16.BorderWidth = 2
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 400
        Me.LineShape16.X2 = 400
        Me.LineShape16.Y1 = 80
        Me.LineShape16.Y2 = 230
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackColor = System.Drawing.Color.Black
        Me.RectangleShape10.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape10.Location = New System.Drawing.Point(30, 96)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(75, 23)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.FillColor = System.Drawing.Color.Gray
        Me.RectangleShape9.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape9.Location = New System.Drawing.Point(30, 129)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(75, 23)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.Color.Black
        Me.RectangleShape8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape8.Location = New System.Drawing.Point(30, 194)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(75, 23)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.FillColor = System.Drawing.Color.Gray
        Me.RectangleShape7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape7.Location = New System.Drawing.Point(30, 162)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(75, 23)
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 30
        Me.LineShape15.X2 = 475
        Me.LineShape15.Y1 = 230
        Me.LineShape15.Y2 = 230
        '
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 30
        Me.LineShape14.X2 = 30
        Me.LineShape14.Y1 = 80
        Me.LineShape14.Y2 = 230
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox50)
        Me.GroupBox14.Controls.Add(Me.Label149)
        Me.GroupBox14.Controls.Add(Me.Label148)
        Me.GroupBox14.Controls.Add(Me.Label147)
        Me.GroupBox14.Controls.Add(Me.Label146)
        Me.GroupBox14.Controls.Add(Me.TextBox49)
        Me.GroupBox14.Controls.Add(Me.TextBox48)
        Me.GroupBox14.Controls.Add(Me.TextBox47)
        Me.GroupBox14.Location = New System.Drawing.Point(541, 404)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Size = New System.Drawing.Size(683, 279)
        Me.GroupBox14.TabIndex = 84
        Me.GroupBox14.TabStop = False
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox50.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.ForeColor = System.Drawing.Color.White
        Me.TextBox50.Location = New System.Drawing.Point(0, -1)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(682, 30)
        Me.TextBox50.TabIndex = 85
        Me.TextBox50.Text = "THERMAL EXPANSION ANALYSIS RESULTS"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(15, 105)
        Me.Label149.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(344, 23)
        Me.Label149.TabIndex = 19
        Me.Label149.Text = "Final expected value of preload in the bolt"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(637, 105)
        Me.Label148.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(23, 23)
        Me.Label148.TabIndex = 18
        Me.Label148.Text = "N"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(637, 65)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(23, 23)
        Me.Label147.TabIndex = 17
        Me.Label147.Text = "N"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(15, 65)
        Me.Label146.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(360, 23)
        Me.Label146.TabIndex = 16
        Me.Label146.Text = "Change of preload due to thermal expansion"
        '
        'TextBox49
        '
        Me.TextBox49.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(19, 158)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox49.Multiline = True
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(641, 95)
        Me.TextBox49.TabIndex = 15
        '
        'TextBox48
        '
        Me.TextBox48.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(496, 101)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(132, 30)
        Me.TextBox48.TabIndex = 1
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox47
        '
        Me.TextBox47.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(496, 62)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(132, 30)
        Me.TextBox47.TabIndex = 0
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Button16)
        Me.GroupBox13.Controls.Add(Me.Label145)
        Me.GroupBox13.Controls.Add(Me.Label144)
        Me.GroupBox13.Controls.Add(Me.Label143)
        Me.GroupBox13.Controls.Add(Me.Label142)
        Me.GroupBox13.Controls.Add(Me.Label141)
        Me.GroupBox13.Controls.Add(Me.Label140)
        Me.GroupBox13.Controls.Add(Me.Button14)
        Me.GroupBox13.Controls.Add(Me.Button13)
        Me.GroupBox13.Controls.Add(Me.Button12)
        Me.GroupBox13.Controls.Add(Me.Button11)
        Me.GroupBox13.Controls.Add(Me.Button10)
        Me.GroupBox13.Controls.Add(Me.Button8)
        Me.GroupBox13.Controls.Add(Me.GroupBox16)
        Me.GroupBox13.Controls.Add(Me.Button5)
        Me.GroupBox13.Controls.Add(Me.TextBox46)
        Me.GroupBox13.Controls.Add(Me.TextBox45)
        Me.GroupBox13.Controls.Add(Me.TextBox44)
        Me.GroupBox13.Controls.Add(Me.TextBox43)
        Me.GroupBox13.Controls.Add(Me.TextBox42)
        Me.GroupBox13.Controls.Add(Me.TextBox41)
        Me.GroupBox13.Controls.Add(Me.TextBox39)
        Me.GroupBox13.Controls.Add(Me.TextBox38)
        Me.GroupBox13.Controls.Add(Me.TextBox37)
        Me.GroupBox13.Controls.Add(Me.TextBox36)
        Me.GroupBox13.Controls.Add(Me.TextBox32)
        Me.GroupBox13.Controls.Add(Me.TextBox31)
        Me.GroupBox13.Controls.Add(Me.TextBox29)
        Me.GroupBox13.Controls.Add(Me.TextBox28)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox13.Controls.Add(Me.TextBox27)
        Me.GroupBox13.Controls.Add(Me.Label139)
        Me.GroupBox13.Controls.Add(Me.Label138)
        Me.GroupBox13.Controls.Add(Me.Label137)
        Me.GroupBox13.Controls.Add(Me.Label136)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox13.Location = New System.Drawing.Point(5, 17)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Size = New System.Drawing.Size(513, 666)
        Me.GroupBox13.TabIndex = 83
        Me.GroupBox13.TabStop = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button16.Location = New System.Drawing.Point(260, 222)
        Me.Button16.Margin = New System.Windows.Forms.Padding(4)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(29, 30)
        Me.Button16.TabIndex = 119
        Me.Button16.Text = "i"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(453, 320)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(34, 18)
        Me.Label145.TabIndex = 118
        Me.Label145.Text = "1/°C"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(453, 543)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(34, 18)
        Me.Label144.TabIndex = 117
        Me.Label144.Text = "1/°C"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(453, 511)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(34, 18)
        Me.Label143.TabIndex = 116
        Me.Label143.Text = "1/°C"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(453, 447)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(34, 18)
        Me.Label142.TabIndex = 115
        Me.Label142.Text = "1/°C"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(453, 479)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(34, 18)
        Me.Label141.TabIndex = 114
        Me.Label141.Text = "1/°C"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(453, 415)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(34, 18)
        Me.Label140.TabIndex = 113
        Me.Label140.Text = "1/°C"
        '
        'Button14
        '
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Calibri", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(280, 540)
        Me.Button14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(64, 26)
        Me.Button14.TabIndex = 112
        Me.Button14.Text = "+ Load"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Calibri", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(280, 508)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(64, 26)
        Me.Button13.TabIndex = 111
        Me.Button13.Text = "+ Load"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Calibri", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(280, 476)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(64, 26)
        Me.Button12.TabIndex = 110
        Me.Button12.Text = "+ Load"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Calibri", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(280, 444)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(64, 26)
        Me.Button11.TabIndex = 109
        Me.Button11.Text = "+ Load"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Calibri", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(280, 412)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(64, 26)
        Me.Button10.TabIndex = 108
        Me.Button10.Text = "+ Load"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Calibri", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(280, 318)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(64, 26)
        Me.Button8.TabIndex = 107
        Me.Button8.Text = "+ Load"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Button17)
        Me.GroupBox16.Controls.Add(Me.RadioButton3)
        Me.GroupBox16.Controls.Add(Me.RadioButton2)
        Me.GroupBox16.Controls.Add(Me.RadioButton1)
        Me.GroupBox16.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(9, 37)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox16.Size = New System.Drawing.Size(495, 125)
        Me.GroupBox16.TabIndex = 106
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "ASSEMBLY METHOD"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button17.Location = New System.Drawing.Point(449, 81)
        Me.Button17.Margin = New System.Windows.Forms.Padding(4)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(29, 30)
        Me.Button17.TabIndex = 120
        Me.Button17.Text = "i"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(15, 83)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(408, 25)
        Me.RadioButton3.TabIndex = 108
        Me.RadioButton3.Text = "Temp of the bolt lacks behind the Temp of the sections"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(15, 54)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(303, 25)
        Me.RadioButton2.TabIndex = 107
        Me.RadioButton2.Text = "Preload applied by heating the fastener"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(15, 25)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(393, 25)
        Me.RadioButton1.TabIndex = 106
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Preload applied by torquing/tensioning the fastener"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.ForestGreen
        Me.Button5.Location = New System.Drawing.Point(24, 587)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(461, 53)
        Me.Button5.TabIndex = 104
        Me.Button5.Text = "CALCULATE"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TextBox46
        '
        Me.TextBox46.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(349, 318)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(96, 26)
        Me.TextBox46.TabIndex = 96
        Me.TextBox46.Text = "0"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox45
        '
        Me.TextBox45.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(349, 540)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(96, 26)
        Me.TextBox45.TabIndex = 95
        Me.TextBox45.Text = "0"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(349, 508)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(96, 26)
        Me.TextBox44.TabIndex = 94
        Me.TextBox44.Text = "0"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox43
        '
        Me.TextBox43.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(349, 476)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(96, 26)
        Me.TextBox43.TabIndex = 93
        Me.TextBox43.Text = "0"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox42
        '
        Me.TextBox42.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(349, 444)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(96, 26)
        Me.TextBox42.TabIndex = 92
        Me.TextBox42.Text = "0"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox41
        '
        Me.TextBox41.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(349, 412)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(96, 26)
        Me.TextBox41.TabIndex = 91
        Me.TextBox41.Text = "0"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox39.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.ForeColor = System.Drawing.Color.Black
        Me.TextBox39.Location = New System.Drawing.Point(24, 272)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox39.Multiline = True
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(463, 27)
        Me.TextBox39.TabIndex = 90
        Me.TextBox39.Text = "BOLT THERMAL EXPANSION VALUES"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox38.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.ForeColor = System.Drawing.Color.Black
        Me.TextBox38.Location = New System.Drawing.Point(24, 367)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox38.Multiline = True
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(463, 27)
        Me.TextBox38.TabIndex = 89
        Me.TextBox38.Text = "JOINT THERMAL EXPANSION VALUES"
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(24, 318)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(249, 26)
        Me.TextBox37.TabIndex = 88
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(24, 540)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(249, 26)
        Me.TextBox36.TabIndex = 87
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(24, 508)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(249, 26)
        Me.TextBox32.TabIndex = 86
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(24, 476)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(249, 26)
        Me.TextBox31.TabIndex = 85
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(24, 444)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(249, 26)
        Me.TextBox29.TabIndex = 84
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(24, 412)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(249, 26)
        Me.TextBox28.TabIndex = 83
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown2.Location = New System.Drawing.Point(297, 186)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(155, 29)
        Me.NumericUpDown2.TabIndex = 8
        Me.NumericUpDown2.TabStop = False
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox27.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.ForeColor = System.Drawing.Color.White
        Me.TextBox27.Location = New System.Drawing.Point(0, 0)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(513, 30)
        Me.TextBox27.TabIndex = 82
        Me.TextBox27.Text = "THERMAL EXPANSION INPUT DATA"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(460, 224)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(27, 23)
        Me.Label139.TabIndex = 7
        Me.Label139.Text = "°C"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(460, 187)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(27, 23)
        Me.Label138.TabIndex = 6
        Me.Label138.Text = "°C"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(20, 187)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(193, 23)
        Me.Label137.TabIndex = 5
        Me.Label137.Text = "Assembly temperature"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(20, 224)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(195, 23)
        Me.Label136.TabIndex = 3
        Me.Label136.Text = "Operating temperature"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Calibri", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(297, 221)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(155, 29)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.TabStop = False
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.btnCaptureAndPrintPanel14)
        Me.TabPage9.Controls.Add(Me.Panel14)
        Me.TabPage9.Location = New System.Drawing.Point(4, 69)
        Me.TabPage9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage9.Size = New System.Drawing.Size(1232, 701)
        Me.TabPage9.TabIndex = 9
        Me.TabPage9.Text = "Joint drawing"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'btnCaptureAndPrintPanel14
        '
        Me.btnCaptureAndPrintPanel14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCaptureAndPrintPanel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCaptureAndPrintPanel14.Font = New System.Drawing.Font("Calibri", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCaptureAndPrintPanel14.Location = New System.Drawing.Point(925, 5)
        Me.btnCaptureAndPrintPanel14.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCaptureAndPrintPanel14.Name = "btnCaptureAndPrintPanel14"
        Me.btnCaptureAndPrintPanel14.Size = New System.Drawing.Size(221, 27)
        Me.btnCaptureAndPrintPanel14.TabIndex = 81
        Me.btnCaptureAndPrintPanel14.Text = "Save img"
        Me.btnCaptureAndPrintPanel14.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel14.Controls.Add(Me.Panel16)
        Me.Panel14.Controls.Add(Me.Panel15)
        Me.Panel14.Controls.Add(Me.ShapeContainer8)
        Me.Panel14.Location = New System.Drawing.Point(80, 37)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1067, 665)
        Me.Panel14.TabIndex = 0
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.PictureBox1)
        Me.Panel16.Location = New System.Drawing.Point(845, 4)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(217, 660)
        Me.Panel16.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(31, 510)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(157, 79)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.Location = New System.Drawing.Point(4, 4)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(217, 660)
        Me.Panel15.TabIndex = 1
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape23, Me.RectangleShape24, Me.RectangleShape22, Me.RectangleShape21, Me.RectangleShape20, Me.RectangleShape19, Me.RectangleShape18, Me.RectangleShape17, Me.RectangleShape16, Me.RectangleShape15, Me.RectangleShape14, Me.RectangleShape13, Me.RectangleShape12, Me.RectangleShape11})
        Me.ShapeContainer8.Size = New System.Drawing.Size(1067, 665)
        Me.ShapeContainer8.TabIndex = 0
        Me.ShapeContainer8.TabStop = False
        '
        'RectangleShape23
        '
        Me.RectangleShape23.BackColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape23.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape23.CornerRadius = 1
        Me.RectangleShape23.Location = New System.Drawing.Point(338, 315)
        Me.RectangleShape23.Name = "RectangleShape23"
        Me.RectangleShape23.Size = New System.Drawing.Size(123, 55)
        '
        'RectangleShape24
        '
        Me.RectangleShape24.BackColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape24.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.BackwardDiagonal
        Me.RectangleShape24.Location = New System.Drawing.Point(370, 276)
        Me.RectangleShape24.Name = "RectangleShape24"
        Me.RectangleShape24.Size = New System.Drawing.Size(60, 132)
        '
        'RectangleShape22
        '
        Me.RectangleShape22.BackColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape22.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape22.CornerRadius = 1
        Me.RectangleShape22.Location = New System.Drawing.Point(338, 35)
        Me.RectangleShape22.Name = "RectangleShape22"
        Me.RectangleShape22.Size = New System.Drawing.Size(123, 55)
        '
        'RectangleShape21
        '
        Me.RectangleShape21.FillColor = System.Drawing.SystemColors.Control
        Me.RectangleShape21.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.BackwardDiagonal
        Me.RectangleShape21.Location = New System.Drawing.Point(440, 280)
        Me.RectangleShape21.Name = "RectangleShape21"
        Me.RectangleShape21.Size = New System.Drawing.Size(0, 23)
        '
        'RectangleShape20
        '
        Me.RectangleShape20.FillColor = System.Drawing.SystemColors.Control
        Me.RectangleShape20.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.BackwardDiagonal
        Me.RectangleShape20.Location = New System.Drawing.Point(292, 272)
        Me.RectangleShape20.Name = "RectangleShape20"
        Me.RectangleShape20.Size = New System.Drawing.Size(0, 23)
        '
        'RectangleShape19
        '
        Me.RectangleShape19.FillColor = System.Drawing.SystemColors.Control
        Me.RectangleShape19.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.ForwardDiagonal
        Me.RectangleShape19.Location = New System.Drawing.Point(439, 236)
        Me.RectangleShape19.Name = "RectangleShape19"
        Me.RectangleShape19.Size = New System.Drawing.Size(0, 23)
        '
        'RectangleShape18
        '
        Me.RectangleShape18.FillColor = System.Drawing.SystemColors.Control
        Me.RectangleShape18.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.ForwardDiagonal
        Me.RectangleShape18.Location = New System.Drawing.Point(291, 232)
        Me.RectangleShape18.Name = "RectangleShape18"
        Me.RectangleShape18.Size = New System.Drawing.Size(0, 23)
        '
        'RectangleShape17
        '
        Me.RectangleShape17.FillColor = System.Drawing.SystemColors.Control
        Me.RectangleShape17.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.BackwardDiagonal
        Me.RectangleShape17.Location = New System.Drawing.Point(442, 191)
        Me.RectangleShape17.Name = "RectangleShape17"
        Me.RectangleShape17.Size = New System.Drawing.Size(0, 23)
        '
        'RectangleShape16
        '
        Me.RectangleShape16.FillColor = System.Drawing.SystemColors.Control
        Me.RectangleShape16.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.BackwardDiagonal
        Me.RectangleShape16.Location = New System.Drawing.Point(291, 187)
        Me.RectangleShape16.Name = "RectangleShape16"
        Me.RectangleShape16.Size = New System.Drawing.Size(0, 23)
        '
        'RectangleShape15
        '
        Me.RectangleShape15.FillColor = System.Drawing.SystemColors.Control
        Me.RectangleShape15.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.ForwardDiagonal
        Me.RectangleShape15.Location = New System.Drawing.Point(438, 145)
        Me.RectangleShape15.Name = "RectangleShape15"
        Me.RectangleShape15.Size = New System.Drawing.Size(0, 23)
        '
        'RectangleShape14
        '
        Me.RectangleShape14.FillColor = System.Drawing.SystemColors.Control
        Me.RectangleShape14.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.ForwardDiagonal
        Me.RectangleShape14.Location = New System.Drawing.Point(291, 141)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(0, 23)
        '
        'RectangleShape13
        '
        Me.RectangleShape13.FillColor = System.Drawing.SystemColors.Control
        Me.RectangleShape13.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.BackwardDiagonal
        Me.RectangleShape13.Location = New System.Drawing.Point(432, 99)
        Me.RectangleShape13.Name = "RectangleShape13"
        Me.RectangleShape13.Size = New System.Drawing.Size(0, 23)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape12.FillColor = System.Drawing.SystemColors.Control
        Me.RectangleShape12.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.BackwardDiagonal
        Me.RectangleShape12.Location = New System.Drawing.Point(293, 100)
        Me.RectangleShape12.Name = "RectangleShape12"
    End Sub

End Class
