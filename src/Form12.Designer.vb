<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form12
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Pùò essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form12))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtCoefficienteAttritoTestaMin = New System.Windows.Forms.TextBox()
        Me.txtCoefficienteAttritoTestaMedio = New System.Windows.Forms.TextBox()
        Me.txtCoefficienteAttritoTestaMax = New System.Windows.Forms.TextBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCoefficienteAttritoFiletto = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCoefficienteAttritoSottoTesta = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtCoefficienteAttritoFilettoMin = New System.Windows.Forms.TextBox()
        Me.txtCoefficienteAttritoFilettoMedio = New System.Windows.Forms.TextBox()
        Me.txtCoefficienteAttitoFilettoMax = New System.Windows.Forms.TextBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox8)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.GroupBox3)
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(16, 7)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(1088, 580)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(0, 0)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(1087, 30)
        Me.TextBox8.TabIndex = 78
        Me.TextBox8.Text = "COEFFICIENT OF FRICTION IN THE BOLT"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(887, 522)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(181, 44)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtCoefficienteAttritoTestaMin)
        Me.GroupBox1.Controls.Add(Me.txtCoefficienteAttritoTestaMedio)
        Me.GroupBox1.Controls.Add(Me.txtCoefficienteAttritoTestaMax)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(21, 39)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1047, 178)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Coefficient of friction under the head"
        '
        'txtCoefficienteAttritoTestaMin
        '
        Me.txtCoefficienteAttritoTestaMin.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttritoTestaMin.Location = New System.Drawing.Point(937, 121)
        Me.txtCoefficienteAttritoTestaMin.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoefficienteAttritoTestaMin.Name = "txtCoefficienteAttritoTestaMin"
        Me.txtCoefficienteAttritoTestaMin.ReadOnly = True
        Me.txtCoefficienteAttritoTestaMin.Size = New System.Drawing.Size(73, 30)
        Me.txtCoefficienteAttritoTestaMin.TabIndex = 6
        Me.txtCoefficienteAttritoTestaMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoefficienteAttritoTestaMedio
        '
        Me.txtCoefficienteAttritoTestaMedio.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttritoTestaMedio.Location = New System.Drawing.Point(937, 81)
        Me.txtCoefficienteAttritoTestaMedio.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoefficienteAttritoTestaMedio.Name = "txtCoefficienteAttritoTestaMedio"
        Me.txtCoefficienteAttritoTestaMedio.ReadOnly = True
        Me.txtCoefficienteAttritoTestaMedio.Size = New System.Drawing.Size(73, 30)
        Me.txtCoefficienteAttritoTestaMedio.TabIndex = 5
        Me.txtCoefficienteAttritoTestaMedio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoefficienteAttritoTestaMax
        '
        Me.txtCoefficienteAttritoTestaMax.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttritoTestaMax.Location = New System.Drawing.Point(937, 42)
        Me.txtCoefficienteAttritoTestaMax.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoefficienteAttritoTestaMax.Name = "txtCoefficienteAttritoTestaMax"
        Me.txtCoefficienteAttritoTestaMax.ReadOnly = True
        Me.txtCoefficienteAttritoTestaMax.Size = New System.Drawing.Size(73, 30)
        Me.txtCoefficienteAttritoTestaMax.TabIndex = 4
        Me.txtCoefficienteAttritoTestaMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(764, 122)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(155, 27)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.Text = "Minimum value"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(764, 82)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(124, 27)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Mean value"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(764, 43)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(158, 27)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "Maximum value"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 23
        Me.ListBox1.Location = New System.Drawing.Point(24, 31)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(693, 119)
        Me.ListBox1.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtCoefficienteAttritoFiletto)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.txtCoefficienteAttritoSottoTesta)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(21, 414)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(1047, 101)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(526, 46)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(297, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Coeeficient of friction in the threads"
        '
        'txtCoefficienteAttritoFiletto
        '
        Me.txtCoefficienteAttritoFiletto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttritoFiletto.Location = New System.Drawing.Point(835, 43)
        Me.txtCoefficienteAttritoFiletto.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoefficienteAttritoFiletto.Name = "txtCoefficienteAttritoFiletto"
        Me.txtCoefficienteAttritoFiletto.ReadOnly = True
        Me.txtCoefficienteAttritoFiletto.Size = New System.Drawing.Size(89, 30)
        Me.txtCoefficienteAttritoFiletto.TabIndex = 2
        Me.txtCoefficienteAttritoFiletto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(55, 46)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(302, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Coefficient of friction under the head"
        '
        'txtCoefficienteAttritoSottoTesta
        '
        Me.txtCoefficienteAttritoSottoTesta.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttritoSottoTesta.Location = New System.Drawing.Point(369, 43)
        Me.txtCoefficienteAttritoSottoTesta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoefficienteAttritoSottoTesta.Name = "txtCoefficienteAttritoSottoTesta"
        Me.txtCoefficienteAttritoSottoTesta.ReadOnly = True
        Me.txtCoefficienteAttritoSottoTesta.Size = New System.Drawing.Size(89, 30)
        Me.txtCoefficienteAttritoSottoTesta.TabIndex = 0
        Me.txtCoefficienteAttritoSottoTesta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtCoefficienteAttritoFilettoMin)
        Me.GroupBox2.Controls.Add(Me.txtCoefficienteAttritoFilettoMedio)
        Me.GroupBox2.Controls.Add(Me.txtCoefficienteAttitoFilettoMax)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.ListBox2)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(21, 225)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(1047, 181)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Coeeficient of friction in the threads"
        '
        'txtCoefficienteAttritoFilettoMin
        '
        Me.txtCoefficienteAttritoFilettoMin.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttritoFilettoMin.Location = New System.Drawing.Point(937, 121)
        Me.txtCoefficienteAttritoFilettoMin.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoefficienteAttritoFilettoMin.Name = "txtCoefficienteAttritoFilettoMin"
        Me.txtCoefficienteAttritoFilettoMin.ReadOnly = True
        Me.txtCoefficienteAttritoFilettoMin.Size = New System.Drawing.Size(73, 30)
        Me.txtCoefficienteAttritoFilettoMin.TabIndex = 6
        Me.txtCoefficienteAttritoFilettoMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoefficienteAttritoFilettoMedio
        '
        Me.txtCoefficienteAttritoFilettoMedio.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttritoFilettoMedio.Location = New System.Drawing.Point(937, 81)
        Me.txtCoefficienteAttritoFilettoMedio.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoefficienteAttritoFilettoMedio.Name = "txtCoefficienteAttritoFilettoMedio"
        Me.txtCoefficienteAttritoFilettoMedio.ReadOnly = True
        Me.txtCoefficienteAttritoFilettoMedio.Size = New System.Drawing.Size(73, 30)
        Me.txtCoefficienteAttritoFilettoMedio.TabIndex = 5
        Me.txtCoefficienteAttritoFilettoMedio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoefficienteAttitoFilettoMax
        '
        Me.txtCoefficienteAttitoFilettoMax.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttitoFilettoMax.Location = New System.Drawing.Point(937, 42)
        Me.txtCoefficienteAttitoFilettoMax.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoefficienteAttitoFilettoMax.Name = "txtCoefficienteAttitoFilettoMax"
        Me.txtCoefficienteAttitoFilettoMax.ReadOnly = True
        Me.txtCoefficienteAttitoFilettoMax.Size = New System.Drawing.Size(73, 30)
        Me.txtCoefficienteAttitoFilettoMax.TabIndex = 4
        Me.txtCoefficienteAttitoFilettoMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(764, 122)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(155, 27)
        Me.RadioButton6.TabIndex = 3
        Me.RadioButton6.Text = "Minimum value"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(764, 82)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(124, 27)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Mean value"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(764, 43)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(158, 27)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.Text = "Maximum value"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 23
        Me.ListBox2.Location = New System.Drawing.Point(24, 31)
        Me.ListBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(693, 119)
        Me.ListBox2.TabIndex = 0
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1124, 602)
        Me.Controls.Add(Me.GroupBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Coefficient of friction database"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCoefficienteAttritoTestaMin As System.Windows.Forms.TextBox
    Friend WithEvents txtCoefficienteAttritoTestaMedio As System.Windows.Forms.TextBox
    Friend WithEvents txtCoefficienteAttritoTestaMax As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCoefficienteAttritoFiletto As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCoefficienteAttritoSottoTesta As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCoefficienteAttritoFilettoMin As System.Windows.Forms.TextBox
    Friend WithEvents txtCoefficienteAttritoFilettoMedio As System.Windows.Forms.TextBox
    Friend WithEvents txtCoefficienteAttitoFilettoMax As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
End Class
