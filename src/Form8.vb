' Partial form class that declares the designer controls, three print documents and a preview
' dialog, plus fields kept between handlers. Those fields are the image of Panel14, page counters,
' a public project list and numeric values. Two click handlers open Form28 and Form29 beside this
' form.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnCaptureAndPrintPanel14 As System.Windows.Forms.Button
    Friend WithEvents PrintDialog2 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
    Public WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtAngoloApplicareStrategia1 As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents txtAngoloApplicareStrategia2 As System.Windows.Forms.TextBox
    Friend WithEvents Button18 As System.Windows.Forms.Button

    ''' <summary>
    ''' Declared WithEvents so Handles clauses can bind to its events; it is separate from
    ''' PrintDocument1 and PrintDocPanel14, so each keeps its own settings and page events.
    ''' </summary>
    Private WithEvents PrintDoc As New Printing.PrintDocument 'per stampante
    Private PrintPreview As New PrintPreviewDialog ' per anteprima
    ''' <summary>
    ''' Starts at 1, so page numbering is one-based.
    ''' </summary>
    Private paginaCorrente As Integer = 1
    Private WithEvents PrintDocPanel14 As New Printing.PrintDocument()
    ''' <summary>
    ''' ArrayList stores items as Object, so readers must cast each element back; being Public,
    ''' other forms can read or fill it.
    ''' </summary>
    Public ArrayProject As New ArrayList

    ''' <summary>
    ''' Until InitializeComponent runs, the controls declared above are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Form8_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
 
    End Sub
    ' Results of Form8_Load that the fatigue and thermal checks read again later.
    Private Crigidezza As Double
    Private Fa As Double
    Private Fmean As Double
    Private Sigmaa As Double
    Private Sigmamean As Double
    Private SigmaFi As Double
    Private SigmaRottura As Double
    Private Slope As Double
    Private Kt As Double
    Private Pyeldx As Double
    ' Image of Panel14 taken by btnCaptureAndPrintPanel14, printed by PrintDocPanel14.
    Private controlImagePanel14 As Bitmap
    Private totalPages As Integer

    Private Sub btnSaveTextReport_Click(sender As Object, e As EventArgs) Handles btnSaveTextReport.Click
        ' Form28 is the Visual Basic default instance, so repeated clicks show the same form, and
        ' Show returns at once without waiting for it to close.
        Form28.Show()
    End Sub

    Private Sub btnSaveDxf_Click(sender As Object, e As EventArgs) Handles btnSaveDxf.Click
        ' Same default-instance behaviour as Form28: one shared Form29, shown without blocking.
        Form29.Show()
    End Sub
End Class
