' Declares a Windows Forms form's state and its controls: instance fields shared by the form's own
' code, a constructor that runs InitializeComponent first, and a Dispose override that releases
' the component container before the base form. Each control is held in a Friend WithEvents field.
' Any code in the assembly can reach it, and handler methods can bind to its events through
' Handles clauses.
Imports System.IO
Imports System.Net


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Visual Basic array bounds are inclusive, so path(8) holds nine strings at indices 0 through
    ''' 8, each starting as Nothing.
    ''' </summary>
    Public path(8) As String
    ''' <summary>
    ''' Both dialogs are created once with the form and reused on every showing, so properties set
    ''' on them persist from one use to the next within the same form instance.
    ''' </summary>
    Dim f As New OpenFileDialog
    Dim save As New SaveFileDialog
    ''' <summary>
    ''' All four start at zero. Integer is 32-bit, so with Visual Basic's default overflow checking,
    ''' arithmetic past 2,147,483,647 raises an OverflowException rather than wrapping.
    ''' </summary>
    Dim a, b, intred, intstep As Integer
    Dim strname As String
    Dim intLength As Integer
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, unlike strname and drname, which stay Nothing
    ''' until assigned.
    ''' </summary>
    Dim strinputstring As String = ""
    ''' <summary>
    ''' Starts at 1, not the Integer default of 0.
    ''' </summary>
    Dim intnamelength As Integer = 1
    Dim drname As String
    ''' <summary>
    ''' Three Integers, each starting at zero.
    ''' </summary>
    Dim hh, mm, ss As Integer

    ''' <summary>
    ''' InitializeComponent must run before any control field is read, because until then every
    ''' WithEvents field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if disposing the
        ' container throws.
        Try
            ' disposing is False on the finalizer path, where other managed objects must not be
            ' touched. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to this control's events with Handles. Assigning a new object
    ''' to the field moves those bindings to the new object.
    ''' </summary>
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Selecioneotipo As System.Windows.Forms.ComboBox
    Friend WithEvents AgendaAno As System.Windows.Forms.TextBox
    Friend WithEvents AgendaMes As System.Windows.Forms.TextBox
    Friend WithEvents AgendaDia As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAgendaCorrigir As System.Windows.Forms.Button
    Friend WithEvents ButtonAgendaSalvar As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPcArquivo As System.Windows.Forms.TabControl
    Friend WithEvents TabLimpezaPc As System.Windows.Forms.TabPage
    Friend WithEvents Label4fc As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Limped As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Tar As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents totale As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ProgressLimpeza As System.Windows.Forms.ProgressBar
    Friend WithEvents CE As System.Windows.Forms.Button
    Friend WithEvents PE As System.Windows.Forms.Button
    Friend WithEvents TabProtecaoArquivo As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabAC As System.Windows.Forms.TabControl
    Friend WithEvents GDT As System.Windows.Forms.TabPage
    Friend WithEvents ListViewGerenciadorTarefa As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents StatusGeretaref As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelGerenciadorTarefa As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AtualizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FonteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FecharAplicativoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LimparTudoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SU As System.Windows.Forms.TabPage
    Friend WithEvents PanelGen As System.Windows.Forms.Panel
    Friend WithEvents LabelGenStatus As System.Windows.Forms.Label
    Friend WithEvents DownTotal As System.Windows.Forms.Label
    Friend WithEvents DownBaixado As System.Windows.Forms.Label
    Friend WithEvents LabelId As System.Windows.Forms.Label
    Friend WithEvents LabelGenTextInfo As System.Windows.Forms.Label
    Friend WithEvents ProgressCopyGen As System.Windows.Forms.ProgressBar
    Friend WithEvents Label7fc As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents OpenGen1 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Gentext2 As System.Windows.Forms.TextBox
    Friend WithEvents GenText1 As System.Windows.Forms.TextBox
    Friend WithEvents DownGen1 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Cronometrolabeltext As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents so a Tick handler can be attached through a Handles clause. A Windows
    ''' Forms timer raises Tick only while it is enabled.
    ''' </summary>
    Friend WithEvents Crotime As System.Windows.Forms.Timer
    ''' <summary>
    ''' Declared WithEvents, so handlers for the WebClient's progress and completion events can bind
    ''' to this field with Handles clauses.
    ''' </summary>
    Friend WithEvents httpclient As System.Net.WebClient
End Class
