<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtValoreMinimoSottoTesta = New System.Windows.Forms.TextBox()
        Me.txtValoreMedioSottoTesta = New System.Windows.Forms.TextBox()
        Me.txtValoreMassimoSottoTesta = New System.Windows.Forms.TextBox()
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
        Me.txtValoreMinimoFiletto = New System.Windows.Forms.TextBox()
        Me.txtValoreMedioFiletto = New System.Windows.Forms.TextBox()
        Me.txtValoreMassimoFiletto = New System.Windows.Forms.TextBox()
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
        Me.GroupBox4.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(1132, 583)
        Me.GroupBox4.TabIndex = 4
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
        Me.TextBox8.Size = New System.Drawing.Size(1131, 30)
        Me.TextBox8.TabIndex = 78
        Me.TextBox8.Text = "COEEFICIENT OF FRICTION IN THE BOLT"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(925, 522)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(181, 44)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtValoreMinimoSottoTesta)
        Me.GroupBox1.Controls.Add(Me.txtValoreMedioSottoTesta)
        Me.GroupBox1.Controls.Add(Me.txtValoreMassimoSottoTesta)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(21, 39)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1085, 178)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Coefficient of friction under the head"
        '
        'txtValoreMinimoSottoTesta
        '
        Me.txtValoreMinimoSottoTesta.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreMinimoSottoTesta.Location = New System.Drawing.Point(981, 118)
        Me.txtValoreMinimoSottoTesta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtValoreMinimoSottoTesta.Name = "txtValoreMinimoSottoTesta"
        Me.txtValoreMinimoSottoTesta.ReadOnly = True
        Me.txtValoreMinimoSottoTesta.Size = New System.Drawing.Size(73, 30)
        Me.txtValoreMinimoSottoTesta.TabIndex = 6
        Me.txtValoreMinimoSottoTesta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValoreMedioSottoTesta
        '
        Me.txtValoreMedioSottoTesta.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreMedioSottoTesta.Location = New System.Drawing.Point(981, 79)
        Me.txtValoreMedioSottoTesta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtValoreMedioSottoTesta.Name = "txtValoreMedioSottoTesta"
        Me.txtValoreMedioSottoTesta.ReadOnly = True
        Me.txtValoreMedioSottoTesta.Size = New System.Drawing.Size(73, 30)
        Me.txtValoreMedioSottoTesta.TabIndex = 5
        Me.txtValoreMedioSottoTesta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValoreMassimoSottoTesta
        '
        Me.txtValoreMassimoSottoTesta.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreMassimoSottoTesta.Location = New System.Drawing.Point(981, 39)
        Me.txtValoreMassimoSottoTesta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtValoreMassimoSottoTesta.Name = "txtValoreMassimoSottoTesta"
        Me.txtValoreMassimoSottoTesta.ReadOnly = True
        Me.txtValoreMassimoSottoTesta.Size = New System.Drawing.Size(73, 30)
        Me.txtValoreMassimoSottoTesta.TabIndex = 4
        Me.txtValoreMassimoSottoTesta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(808, 119)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(110, 27)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.Text = "Min value"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(808, 80)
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
        Me.RadioButton1.Location = New System.Drawing.Point(808, 41)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(113, 27)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "Max value"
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
        Me.ListBox1.Size = New System.Drawing.Size(737, 119)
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
        Me.GroupBox3.Size = New System.Drawing.Size(1085, 101)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Summary"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(594, 43)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(297, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Coeeficient of friction in the threads"
        '
        'txtCoefficienteAttritoFiletto
        '
        Me.txtCoefficienteAttritoFiletto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttritoFiletto.Location = New System.Drawing.Point(903, 39)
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
        Me.Label1.Location = New System.Drawing.Point(73, 43)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(302, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Coefficient of friction under the head"
        '
        'txtCoefficienteAttritoSottoTesta
        '
        Me.txtCoefficienteAttritoSottoTesta.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoefficienteAttritoSottoTesta.Location = New System.Drawing.Point(387, 39)
        Me.txtCoefficienteAttritoSottoTesta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCoefficienteAttritoSottoTesta.Name = "txtCoefficienteAttritoSottoTesta"
        Me.txtCoefficienteAttritoSottoTesta.ReadOnly = True
        Me.txtCoefficienteAttritoSottoTesta.Size = New System.Drawing.Size(89, 30)
        Me.txtCoefficienteAttritoSottoTesta.TabIndex = 0
        Me.txtCoefficienteAttritoSottoTesta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtValoreMinimoFiletto)
        Me.GroupBox2.Controls.Add(Me.txtValoreMedioFiletto)
        Me.GroupBox2.Controls.Add(Me.txtValoreMassimoFiletto)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.ListBox2)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(21, 225)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(1085, 181)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Coeeficient of friction in the threads"
        '
        'txtValoreMinimoFiletto
        '
        Me.txtValoreMinimoFiletto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreMinimoFiletto.Location = New System.Drawing.Point(981, 119)
        Me.txtValoreMinimoFiletto.Margin = New System.Windows.Forms.Padding(4)
        Me.txtValoreMinimoFiletto.Name = "txtValoreMinimoFiletto"
        Me.txtValoreMinimoFiletto.ReadOnly = True
        Me.txtValoreMinimoFiletto.Size = New System.Drawing.Size(73, 30)
        Me.txtValoreMinimoFiletto.TabIndex = 6
        Me.txtValoreMinimoFiletto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValoreMedioFiletto
        '
        Me.txtValoreMedioFiletto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreMedioFiletto.Location = New System.Drawing.Point(981, 76)
        Me.txtValoreMedioFiletto.Margin = New System.Windows.Forms.Padding(4)
        Me.txtValoreMedioFiletto.Name = "txtValoreMedioFiletto"
        Me.txtValoreMedioFiletto.ReadOnly = True
        Me.txtValoreMedioFiletto.Size = New System.Drawing.Size(73, 30)
        Me.txtValoreMedioFiletto.TabIndex = 5
        Me.txtValoreMedioFiletto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValoreMassimoFiletto
        '
        Me.txtValoreMassimoFiletto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreMassimoFiletto.Location = New System.Drawing.Point(981, 41)
        Me.txtValoreMassimoFiletto.Margin = New System.Windows.Forms.Padding(4)
        Me.txtValoreMassimoFiletto.Name = "txtValoreMassimoFiletto"
        Me.txtValoreMassimoFiletto.ReadOnly = True
        Me.txtValoreMassimoFiletto.Size = New System.Drawing.Size(73, 30)
        Me.txtValoreMassimoFiletto.TabIndex = 4
        Me.txtValoreMassimoFiletto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(808, 121)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(110, 27)
        Me.RadioButton6.TabIndex = 3
        Me.RadioButton6.Text = "Min value"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(808, 81)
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
        Me.RadioButton4.Location = New System.Drawing.Point(808, 42)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(113, 27)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.Text = "Max value"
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
        Me.ListBox2.Size = New System.Drawing.Size(737, 119)
        Me.ListBox2.TabIndex = 0
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1163, 612)
        Me.Controls.Add(Me.GroupBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form7"
        Me.Text = "Coefficient of friction - Bolt"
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
    Friend WithEvents txtValoreMinimoSottoTesta As System.Windows.Forms.TextBox
    Friend WithEvents txtValoreMedioSottoTesta As System.Windows.Forms.TextBox
    Friend WithEvents txtValoreMassimoSottoTesta As System.Windows.Forms.TextBox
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
    Friend WithEvents txtValoreMinimoFiletto As System.Windows.Forms.TextBox
    Friend WithEvents txtValoreMedioFiletto As System.Windows.Forms.TextBox
    Friend WithEvents txtValoreMassimoFiletto As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
End Class
