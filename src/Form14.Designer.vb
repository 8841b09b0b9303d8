<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form14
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtValoreForzaTrasversaleApplicata = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCoeffienteAttritoTraSuperfici = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNumeroSuperficiContatto = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Transverse force applied [N]"
        '
        'txtValoreForzaTrasversaleApplicata
        '
        Me.txtValoreForzaTrasversaleApplicata.Location = New System.Drawing.Point(300, 17)
        Me.txtValoreForzaTrasversaleApplicata.Name = "txtValoreForzaTrasversaleApplicata"
        Me.txtValoreForzaTrasversaleApplicata.Size = New System.Drawing.Size(108, 22)
        Me.txtValoreForzaTrasversaleApplicata.TabIndex = 1
        Me.txtValoreForzaTrasversaleApplicata.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Coefficient of friction between the surfaces"
        '
        'txtCoeffienteAttritoTraSuperfici
        '
        Me.txtCoeffienteAttritoTraSuperfici.Location = New System.Drawing.Point(300, 53)
        Me.txtCoeffienteAttritoTraSuperfici.Name = "txtCoeffienteAttritoTraSuperfici"
        Me.txtCoeffienteAttritoTraSuperfici.Size = New System.Drawing.Size(108, 22)
        Me.txtCoeffienteAttritoTraSuperfici.TabIndex = 3
        Me.txtCoeffienteAttritoTraSuperfici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Number of contact surfaces"
        '
        'txtNumeroSuperficiContatto
        '
        Me.txtNumeroSuperficiContatto.Location = New System.Drawing.Point(300, 89)
        Me.txtNumeroSuperficiContatto.Name = "txtNumeroSuperficiContatto"
        Me.txtNumeroSuperficiContatto.Size = New System.Drawing.Size(108, 22)
        Me.txtNumeroSuperficiContatto.TabIndex = 5
        Me.txtNumeroSuperficiContatto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(392, 36)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Calculate the clamp force required"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 184)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtValoreForzaTrasversaleApplicata)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCoeffienteAttritoTraSuperfici)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNumeroSuperficiContatto)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form14"
        Me.Text = "Clamp force required to prevent slippage"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtValoreForzaTrasversaleApplicata As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCoeffienteAttritoTraSuperfici As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNumeroSuperficiContatto As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
