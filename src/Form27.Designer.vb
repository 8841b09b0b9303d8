<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form27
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ColumnGrade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRolled = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnCut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFillet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(16, 15)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(740, 30)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "ENDURANCE LIMIT Se - BOLTS WITH ROLLED THREADS, AXIAL LOADING"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnClass, Me.ColumnSize, Me.ColumnSe})
        Me.DataGridView1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.Location = New System.Drawing.Point(16, 48)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 26
        Me.DataGridView1.Size = New System.Drawing.Size(740, 250)
        Me.DataGridView1.TabIndex = 1
        '
        'ColumnClass
        '
        Me.ColumnClass.HeaderText = "Property class"
        Me.ColumnClass.Name = "ColumnClass"
        Me.ColumnClass.ReadOnly = True
        Me.ColumnClass.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnSize
        '
        Me.ColumnSize.HeaderText = "Size range"
        Me.ColumnSize.Name = "ColumnSize"
        Me.ColumnSize.ReadOnly = True
        Me.ColumnSize.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnSe
        '
        Me.ColumnSe.HeaderText = "Se (N/mm2)"
        Me.ColumnSe.Name = "ColumnSe"
        Me.ColumnSe.ReadOnly = True
        Me.ColumnSe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(16, 315)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(740, 30)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "FATIGUE STRESS-CONCENTRATION FACTOR Kf - THREADED ELEMENTS"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnGrade, Me.ColumnRolled, Me.ColumnCut, Me.ColumnFillet})
        Me.DataGridView2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView2.Location = New System.Drawing.Point(16, 348)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 26
        Me.DataGridView2.Size = New System.Drawing.Size(740, 100)
        Me.DataGridView2.TabIndex = 3
        '
        'ColumnGrade
        '
        Me.ColumnGrade.FillWeight = 220.0!
        Me.ColumnGrade.HeaderText = "SAE grade / metric property class"
        Me.ColumnGrade.Name = "ColumnGrade"
        Me.ColumnGrade.ReadOnly = True
        Me.ColumnGrade.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnRolled
        '
        Me.ColumnRolled.HeaderText = "Kf rolled threads"
        Me.ColumnRolled.Name = "ColumnRolled"
        Me.ColumnRolled.ReadOnly = True
        Me.ColumnRolled.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnCut
        '
        Me.ColumnCut.HeaderText = "Kf cut threads"
        Me.ColumnCut.Name = "ColumnCut"
        Me.ColumnCut.ReadOnly = True
        Me.ColumnCut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnFillet
        '
        Me.ColumnFillet.HeaderText = "Kf fillet"
        Me.ColumnFillet.Name = "ColumnFillet"
        Me.ColumnFillet.ReadOnly = True
        Me.ColumnFillet.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 458)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(740, 80)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Type Se in ""Endurance limit of the bolt Se"" (N/mm2) and Kf in ""Stress concentration factor Kf"" on the Fatigue analysis tab of the results. Se values are fully corrected endurance strengths for axial loading; SAE values are converted from kpsi. Source: Shigley's Mechanical Engineering Design, tables of fatigue stress-concentration factors (Kf) and of fully corrected endurance strengths for bolts and screws with rolled threads (Se)."
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Red
        Me.Button9.Location = New System.Drawing.Point(524, 548)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(232, 50)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "EXIT"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Form27
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 612)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form27"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fatigue analysis -Se and Kf values"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnGrade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRolled As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFillet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
End Class
