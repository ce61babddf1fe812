Partial Class Stools
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stools))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelGerCopy = New System.Windows.Forms.Panel()
        Me.cod = New System.Windows.Forms.Label()
        Me.NuGer = New System.Windows.Forms.NumericUpDown()
        Me.G3 = New System.Windows.Forms.CheckBox()
        Me.G1 = New System.Windows.Forms.CheckBox()
        Me.G2 = New System.Windows.Forms.CheckBox()
        Me.Timer2s = New System.Windows.Forms.Timer(Me.components)
        Me.TimerNET = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1s = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.TimeFileCopy = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Fontgdtarefa = New System.Windows.Forms.FontDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.NotPause = New System.Windows.Forms.Timer(Me.components)
        Me.TimeScan = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ScanPersonalizada = New System.IO.FileSystemWatcher()
        Me.quickscan = New System.ComponentModel.BackgroundWorker()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Progbar = New System.ComponentModel.BackgroundWorker()
        Me.TabTools = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabVarredura = New System.Windows.Forms.TabControl()
        Me.TabStatus = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TextBoxArquivoAtual = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Cronometrolabeltext = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.LabelVaContagem = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Labelc = New System.Windows.Forms.Label()
        Me.Labeld = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Labele = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LabelTipoVarredura = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TabAgenda = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PanelAgendaConcluido = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Selecioneotipo = New System.Windows.Forms.ComboBox()
        Me.AgendaAno = New System.Windows.Forms.TextBox()
        Me.AgendaMes = New System.Windows.Forms.TextBox()
        Me.AgendaDia = New System.Windows.Forms.TextBox()
        Me.ButtonAgendaCorrigir = New System.Windows.Forms.Button()
        Me.ButtonAgendaSalvar = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPcArquivo = New System.Windows.Forms.TabControl()
        Me.TabLimpezaPc = New System.Windows.Forms.TabPage()
        Me.Label4fc = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Limped = New System.Windows.Forms.ListBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Tar = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.totale = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ProgressLimpeza = New System.Windows.Forms.ProgressBar()
        Me.CE = New System.Windows.Forms.Button()
        Me.PE = New System.Windows.Forms.Button()
        Me.TabProtecaoArquivo = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabAC = New System.Windows.Forms.TabControl()
        Me.GDT = New System.Windows.Forms.TabPage()
        Me.ListViewGerenciadorTarefa = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.StatusGeretaref = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelGerenciadorTarefa = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AtualizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FonteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FecharAplicativoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LimparTudoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SU = New System.Windows.Forms.TabPage()
        Me.PanelGen = New System.Windows.Forms.Panel()
        Me.LabelGenStatus = New System.Windows.Forms.Label()
        Me.DownTotal = New System.Windows.Forms.Label()
        Me.DownBaixado = New System.Windows.Forms.Label()
        Me.LabelId = New System.Windows.Forms.Label()
        Me.LabelGenTextInfo = New System.Windows.Forms.Label()
        Me.ProgressCopyGen = New System.Windows.Forms.ProgressBar()
        Me.Label7fc = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.OpenGen1 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Gentext2 = New System.Windows.Forms.TextBox()
        Me.GenText1 = New System.Windows.Forms.TextBox()
        Me.DownGen1 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Crotime = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.PanelGerCopy.SuspendLayout()
        CType(Me.NuGer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScanPersonalizada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabTools.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabVarredura.SuspendLayout()
        Me.TabStatus.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAgenda.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.PanelAgendaConcluido.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPcArquivo.SuspendLayout()
        Me.TabLimpezaPc.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabProtecaoArquivo.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabAC.SuspendLayout()
        Me.GDT.SuspendLayout()
        Me.StatusGeretaref.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SU.SuspendLayout()
        Me.PanelGen.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.PanelGerCopy)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(544, 42)
        Me.Panel1.TabIndex = 2
        '
        'PanelGerCopy
        '
        Me.PanelGerCopy.BackColor = System.Drawing.Color.White
        Me.PanelGerCopy.Controls.Add(Me.cod)
        Me.PanelGerCopy.Controls.Add(Me.NuGer)
        Me.PanelGerCopy.Controls.Add(Me.G3)
        Me.PanelGerCopy.Controls.Add(Me.G1)
        Me.PanelGerCopy.Controls.Add(Me.G2)
        Me.PanelGerCopy.Location = New System.Drawing.Point(439, 12)
        Me.PanelGerCopy.Name = "PanelGerCopy"
        Me.PanelGerCopy.Size = New System.Drawing.Size(133, 84)
        Me.PanelGerCopy.TabIndex = 56
        Me.PanelGerCopy.Visible = False
        '
        'cod
        '
        Me.cod.AutoSize = True
        Me.cod.Location = New System.Drawing.Point(23, 50)
        Me.cod.Name = "cod"
        Me.cod.Size = New System.Drawing.Size(154, 13)
        Me.cod.TabIndex = 53
        Me.cod.Text = "CYNEVEL MY DOWNLOAD"
        Me.cod.Visible = False
        '
        'NuGer
        '
        Me.NuGer.Location = New System.Drawing.Point(48, 28)
        Me.NuGer.Name = "NuGer"
        Me.NuGer.Size = New System.Drawing.Size(26, 20)
        Me.NuGer.TabIndex = 51
        Me.NuGer.Value = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NuGer.Visible = False
        '
        'G3
        '
        Me.G3.AutoSize = True
        Me.G3.Checked = True
        Me.G3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.G3.Location = New System.Drawing.Point(3, 25)
        Me.G3.Name = "G3"
        Me.G3.Size = New System.Drawing.Size(15, 14)
        Me.G3.TabIndex = 50
        Me.G3.UseVisualStyleBackColor = True
        Me.G3.Visible = False
        '
        'G1
        '
        Me.G1.AutoSize = True
        Me.G1.Checked = True
        Me.G1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.G1.Location = New System.Drawing.Point(59, 8)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(15, 14)
        Me.G1.TabIndex = 49
        Me.G1.UseVisualStyleBackColor = True
        Me.G1.Visible = False
        '
        'G2
        '
        Me.G2.AutoSize = True
        Me.G2.Checked = True
        Me.G2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.G2.Location = New System.Drawing.Point(27, 14)
        Me.G2.Name = "G2"
        Me.G2.Size = New System.Drawing.Size(15, 14)
        Me.G2.TabIndex = 48
        Me.G2.UseVisualStyleBackColor = True
        Me.G2.Visible = False
        '
        'TimerNET
        '
        Me.TimerNET.Enabled = True
        Me.TimerNET.Interval = 1
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 1
        '
        'TimeFileCopy
        '
        Me.TimeFileCopy.Interval = 2
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog1"
        '
        'NotPause
        '
        Me.NotPause.Enabled = True
        Me.NotPause.Interval = 2
        '
        'Timer2
        '
        Me.Timer2.Interval = 2
        '
        'ScanPersonalizada
        '
        Me.ScanPersonalizada.EnableRaisingEvents = True
        Me.ScanPersonalizada.Path = "C:\"
        Me.ScanPersonalizada.SynchronizingObject = Me
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 2
        '
        'TabTools
        '
        Me.TabTools.Controls.Add(Me.TabPage1)
        Me.TabTools.Controls.Add(Me.TabPage2)
        Me.TabTools.Controls.Add(Me.TabPage3)
        Me.TabTools.Controls.Add(Me.TabPage4)
        Me.TabTools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabTools.Location = New System.Drawing.Point(0, 42)
        Me.TabTools.Name = "TabTools"
        Me.TabTools.SelectedIndex = 0
        Me.TabTools.Size = New System.Drawing.Size(544, 717)
        Me.TabTools.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TabVarredura)
        Me.TabPage1.Location = New System.Drawing.Point(4, 33)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(536, 680)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Varredura"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabVarredura
        '
        Me.TabVarredura.Controls.Add(Me.TabStatus)
        Me.TabVarredura.Controls.Add(Me.TabAgenda)
        Me.TabVarredura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabVarredura.Location = New System.Drawing.Point(3, 3)
        Me.TabVarredura.Name = "TabVarredura"
        Me.TabVarredura.SelectedIndex = 0
        Me.TabVarredura.Size = New System.Drawing.Size(530, 674)
        Me.TabVarredura.TabIndex = 0
        '
        'TabStatus
        '
        Me.TabStatus.Controls.Add(Me.Panel3)
        Me.TabStatus.Controls.Add(Me.GroupBox1)
        Me.TabStatus.Controls.Add(Me.ProgressBar1)
        Me.TabStatus.Location = New System.Drawing.Point(4, 33)
        Me.TabStatus.Name = "TabStatus"
        Me.TabStatus.Padding = New System.Windows.Forms.Padding(3)
        Me.TabStatus.Size = New System.Drawing.Size(522, 637)
        Me.TabStatus.TabIndex = 0
        Me.TabStatus.Text = "Status"
        Me.TabStatus.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(516, 631)
        Me.Panel3.TabIndex = 39
        Me.Panel3.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PictureBox4)
        Me.GroupBox5.Controls.Add(Me.TextBoxArquivoAtual)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(516, 631)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Varredura"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(3, 27)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 37)
        Me.PictureBox4.TabIndex = 38
        Me.PictureBox4.TabStop = False
        '
        'TextBoxArquivoAtual
        '
        Me.TextBoxArquivoAtual.BackColor = System.Drawing.Color.White
        Me.TextBoxArquivoAtual.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxArquivoAtual.Location = New System.Drawing.Point(14, 261)
        Me.TextBoxArquivoAtual.Multiline = True
        Me.TextBoxArquivoAtual.Name = "TextBoxArquivoAtual"
        Me.TextBoxArquivoAtual.ReadOnly = True
        Me.TextBoxArquivoAtual.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxArquivoAtual.Size = New System.Drawing.Size(490, 61)
        Me.TextBoxArquivoAtual.TabIndex = 33
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 238)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(211, 20)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Status Local Verificando:"
        '
        'GroupBox7
        '
        Me.GroupBox7.AccessibleDescription = ""
        Me.GroupBox7.AccessibleName = ""
        Me.GroupBox7.Controls.Add(Me.ListBox1)
        Me.GroupBox7.Controls.Add(Me.Button13)
        Me.GroupBox7.Controls.Add(Me.TextBox4)
        Me.GroupBox7.Controls.Add(Me.Button12)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(14, 328)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(493, 274)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Quarentena - Lista de Ameaças"
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 24
        Me.ListBox1.Location = New System.Drawing.Point(3, 25)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(487, 196)
        Me.ListBox1.TabIndex = 4
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(247, 227)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(136, 34)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "Remover"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(389, 227)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox4.Size = New System.Drawing.Size(42, 24)
        Me.TextBox4.TabIndex = 32
        Me.TextBox4.Visible = False
        '
        'Button12
        '
        Me.Button12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(86, 227)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(145, 34)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "Cancelar"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Cronometrolabeltext)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.LabelVaContagem)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Labelc)
        Me.GroupBox6.Controls.Add(Me.Labeld)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Labele)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.LabelTipoVarredura)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(17, 66)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(474, 169)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Iniciando..."
        '
        'Cronometrolabeltext
        '
        Me.Cronometrolabeltext.AutoSize = True
        Me.Cronometrolabeltext.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cronometrolabeltext.Location = New System.Drawing.Point(199, 110)
        Me.Cronometrolabeltext.Name = "Cronometrolabeltext"
        Me.Cronometrolabeltext.Size = New System.Drawing.Size(71, 20)
        Me.Cronometrolabeltext.TabIndex = 32
        Me.Cronometrolabeltext.Text = "00:00:00"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 110)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(197, 20)
        Me.Label30.TabIndex = 31
        Me.Label30.Text = "Contagem de Cronômetro:"
        '
        'LabelVaContagem
        '
        Me.LabelVaContagem.AutoSize = True
        Me.LabelVaContagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVaContagem.Location = New System.Drawing.Point(199, 90)
        Me.LabelVaContagem.Name = "LabelVaContagem"
        Me.LabelVaContagem.Size = New System.Drawing.Size(49, 20)
        Me.LabelVaContagem.TabIndex = 30
        Me.LabelVaContagem.Text = "00:00"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(27, 87)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(162, 20)
        Me.Label28.TabIndex = 29
        Me.Label28.Text = "Contagem de Tempo:"
        '
        'Labelc
        '
        Me.Labelc.AutoSize = True
        Me.Labelc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelc.Location = New System.Drawing.Point(199, 25)
        Me.Labelc.Name = "Labelc"
        Me.Labelc.Size = New System.Drawing.Size(18, 20)
        Me.Labelc.TabIndex = 28
        Me.Labelc.Text = "0"
        '
        'Labeld
        '
        Me.Labeld.AutoSize = True
        Me.Labeld.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeld.Location = New System.Drawing.Point(199, 70)
        Me.Labeld.Name = "Labeld"
        Me.Labeld.Size = New System.Drawing.Size(18, 20)
        Me.Labeld.TabIndex = 26
        Me.Labeld.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(199, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(18, 20)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "0"
        Me.Label15.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(199, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 20)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "0"
        Me.Label7.Visible = False
        '
        'Labele
        '
        Me.Labele.AutoSize = True
        Me.Labele.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labele.ForeColor = System.Drawing.Color.Black
        Me.Labele.Location = New System.Drawing.Point(199, 50)
        Me.Labele.Name = "Labele"
        Me.Labele.Size = New System.Drawing.Size(18, 20)
        Me.Labele.TabIndex = 17
        Me.Labele.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(61, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(132, 20)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Objeto Infectado:"
        Me.Label16.Visible = False
        '
        'LabelTipoVarredura
        '
        Me.LabelTipoVarredura.AutoSize = True
        Me.LabelTipoVarredura.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTipoVarredura.Location = New System.Drawing.Point(195, 139)
        Me.LabelTipoVarredura.Name = "LabelTipoVarredura"
        Me.LabelTipoVarredura.Size = New System.Drawing.Size(49, 20)
        Me.LabelTipoVarredura.TabIndex = 9
        Me.LabelTipoVarredura.Text = "Quick"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(146, 139)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 20)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Type:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(62, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(127, 20)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Total de Arquivo:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(61, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(132, 20)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Objeto Infectado:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(58, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Objeto Verificado:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(52, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(412, 546)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Varredura"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox3)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(3, 350)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(406, 168)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Escaneamento Personalizada"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(18, 42)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(110, 102)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(134, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(257, 60)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "O Escaneamento Personalizado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "verifica do seu arquivos escolhido e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecionados para fazer varredura."
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(160, 123)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(211, 39)
        Me.Button11.TabIndex = 1
        Me.Button11.Text = "FAZER VARREDURA"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Controls.Add(Me.Button10)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 192)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(406, 158)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Escaneamento Rápida"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(137, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(237, 60)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "O Escaneamento Rápido" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "é usado somente quando" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "você não tem tempo de " & _
            "esperar."
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(18, 35)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(110, 102)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(160, 108)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(211, 39)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "FAZER VARREDURA"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(406, 158)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Escaneamento Completa"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(134, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 60)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "O Escaneamento Completa " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "é a varredura que v" & _
            "erifica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "todos os arquivos."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(18, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 102)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(160, 106)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(211, 39)
        Me.Button9.TabIndex = 0
        Me.Button9.Text = "FAZER VARREDURA"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(389, -124)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(25, 33)
        Me.ProgressBar1.TabIndex = 37
        Me.ProgressBar1.Visible = False
        '
        'TabAgenda
        '
        Me.TabAgenda.Controls.Add(Me.GroupBox8)
        Me.TabAgenda.Location = New System.Drawing.Point(4, 33)
        Me.TabAgenda.Name = "TabAgenda"
        Me.TabAgenda.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAgenda.Size = New System.Drawing.Size(522, 637)
        Me.TabAgenda.TabIndex = 1
        Me.TabAgenda.Text = "Agenda"
        Me.TabAgenda.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PanelAgendaConcluido)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.Selecioneotipo)
        Me.GroupBox8.Controls.Add(Me.AgendaAno)
        Me.GroupBox8.Controls.Add(Me.AgendaMes)
        Me.GroupBox8.Controls.Add(Me.AgendaDia)
        Me.GroupBox8.Controls.Add(Me.ButtonAgendaCorrigir)
        Me.GroupBox8.Controls.Add(Me.ButtonAgendaSalvar)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(494, 580)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Agenda"
        '
        'PanelAgendaConcluido
        '
        Me.PanelAgendaConcluido.Controls.Add(Me.Label14)
        Me.PanelAgendaConcluido.Controls.Add(Me.PictureBox5)
        Me.PanelAgendaConcluido.Controls.Add(Me.Label17)
        Me.PanelAgendaConcluido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAgendaConcluido.Location = New System.Drawing.Point(3, 25)
        Me.PanelAgendaConcluido.Name = "PanelAgendaConcluido"
        Me.PanelAgendaConcluido.Size = New System.Drawing.Size(488, 552)
        Me.PanelAgendaConcluido.TabIndex = 10
        Me.PanelAgendaConcluido.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(156, 113)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(308, 16)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "A agenda de varredura já está terminado e pronto."
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(32, 53)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(102, 100)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(152, 64)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(195, 42)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Concluído."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(47, 335)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(214, 31)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Selecione o tipo:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(44, 251)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 31)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Ano"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(44, 164)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 31)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Mês"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(44, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 31)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Dia"
        '
        'Selecioneotipo
        '
        Me.Selecioneotipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Selecioneotipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Selecioneotipo.FormattingEnabled = True
        Me.Selecioneotipo.Items.AddRange(New Object() {"Completa", "Personalizada", "Rápida", "Nenhuma Alternativa"})
        Me.Selecioneotipo.Location = New System.Drawing.Point(48, 369)
        Me.Selecioneotipo.Name = "Selecioneotipo"
        Me.Selecioneotipo.Size = New System.Drawing.Size(386, 39)
        Me.Selecioneotipo.TabIndex = 5
        '
        'AgendaAno
        '
        Me.AgendaAno.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgendaAno.Location = New System.Drawing.Point(48, 285)
        Me.AgendaAno.Name = "AgendaAno"
        Me.AgendaAno.Size = New System.Drawing.Size(386, 38)
        Me.AgendaAno.TabIndex = 4
        Me.AgendaAno.Text = "00000"
        '
        'AgendaMes
        '
        Me.AgendaMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgendaMes.Location = New System.Drawing.Point(48, 198)
        Me.AgendaMes.Name = "AgendaMes"
        Me.AgendaMes.Size = New System.Drawing.Size(386, 38)
        Me.AgendaMes.TabIndex = 3
        Me.AgendaMes.Text = "00"
        '
        'AgendaDia
        '
        Me.AgendaDia.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgendaDia.Location = New System.Drawing.Point(48, 112)
        Me.AgendaDia.Name = "AgendaDia"
        Me.AgendaDia.Size = New System.Drawing.Size(386, 38)
        Me.AgendaDia.TabIndex = 2
        Me.AgendaDia.Text = "00"
        '
        'ButtonAgendaCorrigir
        '
        Me.ButtonAgendaCorrigir.Location = New System.Drawing.Point(240, 438)
        Me.ButtonAgendaCorrigir.Name = "ButtonAgendaCorrigir"
        Me.ButtonAgendaCorrigir.Size = New System.Drawing.Size(161, 44)
        Me.ButtonAgendaCorrigir.TabIndex = 1
        Me.ButtonAgendaCorrigir.Text = "Corrigir"
        Me.ButtonAgendaCorrigir.UseVisualStyleBackColor = True
        '
        'ButtonAgendaSalvar
        '
        Me.ButtonAgendaSalvar.Location = New System.Drawing.Point(73, 438)
        Me.ButtonAgendaSalvar.Name = "ButtonAgendaSalvar"
        Me.ButtonAgendaSalvar.Size = New System.Drawing.Size(161, 44)
        Me.ButtonAgendaSalvar.TabIndex = 0
        Me.ButtonAgendaSalvar.Text = "Salvar Agora"
        Me.ButtonAgendaSalvar.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TabPcArquivo)
        Me.TabPage2.Location = New System.Drawing.Point(4, 33)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(536, 680)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Pc Arquivo"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPcArquivo
        '
        Me.TabPcArquivo.Controls.Add(Me.TabLimpezaPc)
        Me.TabPcArquivo.Controls.Add(Me.TabProtecaoArquivo)
        Me.TabPcArquivo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPcArquivo.Location = New System.Drawing.Point(3, 3)
        Me.TabPcArquivo.Name = "TabPcArquivo"
        Me.TabPcArquivo.SelectedIndex = 0
        Me.TabPcArquivo.Size = New System.Drawing.Size(530, 674)
        Me.TabPcArquivo.TabIndex = 1
        '
        'TabLimpezaPc
        '
        Me.TabLimpezaPc.Controls.Add(Me.Label4fc)
        Me.TabLimpezaPc.Controls.Add(Me.GroupBox11)
        Me.TabLimpezaPc.Controls.Add(Me.GroupBox12)
        Me.TabLimpezaPc.Controls.Add(Me.ProgressLimpeza)
        Me.TabLimpezaPc.Controls.Add(Me.CE)
        Me.TabLimpezaPc.Controls.Add(Me.PE)
        Me.TabLimpezaPc.Location = New System.Drawing.Point(4, 33)
        Me.TabLimpezaPc.Name = "TabLimpezaPc"
        Me.TabLimpezaPc.Padding = New System.Windows.Forms.Padding(3)
        Me.TabLimpezaPc.Size = New System.Drawing.Size(522, 637)
        Me.TabLimpezaPc.TabIndex = 0
        Me.TabLimpezaPc.Text = "Limpeza Pc"
        Me.TabLimpezaPc.UseVisualStyleBackColor = True
        '
        'Label4fc
        '
        Me.Label4fc.AutoSize = True
        Me.Label4fc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4fc.ForeColor = System.Drawing.Color.Black
        Me.Label4fc.Location = New System.Drawing.Point(247, 12)
        Me.Label4fc.Name = "Label4fc"
        Me.Label4fc.Size = New System.Drawing.Size(19, 20)
        Me.Label4fc.TabIndex = 11
        Me.Label4fc.Text = "0"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Limped)
        Me.GroupBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox11.Location = New System.Drawing.Point(4, 48)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(494, 339)
        Me.GroupBox11.TabIndex = 16
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Lista de Erros"
        '
        'Limped
        '
        Me.Limped.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Limped.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limped.FormattingEnabled = True
        Me.Limped.HorizontalScrollbar = True
        Me.Limped.ItemHeight = 24
        Me.Limped.Location = New System.Drawing.Point(3, 25)
        Me.Limped.Name = "Limped"
        Me.Limped.ScrollAlwaysVisible = True
        Me.Limped.Size = New System.Drawing.Size(488, 311)
        Me.Limped.TabIndex = 0
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Tar)
        Me.GroupBox12.Controls.Add(Me.Label18)
        Me.GroupBox12.Controls.Add(Me.totale)
        Me.GroupBox12.Controls.Add(Me.Label19)
        Me.GroupBox12.Enabled = False
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox12.Location = New System.Drawing.Point(7, 412)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(491, 82)
        Me.GroupBox12.TabIndex = 15
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Informações"
        '
        'Tar
        '
        Me.Tar.AutoSize = True
        Me.Tar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tar.ForeColor = System.Drawing.Color.Black
        Me.Tar.Location = New System.Drawing.Point(166, 58)
        Me.Tar.Name = "Tar"
        Me.Tar.Size = New System.Drawing.Size(19, 20)
        Me.Tar.TabIndex = 4
        Me.Tar.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(16, 58)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 20)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Total de Arquivo:"
        '
        'totale
        '
        Me.totale.AutoSize = True
        Me.totale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totale.ForeColor = System.Drawing.Color.Black
        Me.totale.Location = New System.Drawing.Point(166, 27)
        Me.totale.Name = "totale"
        Me.totale.Size = New System.Drawing.Size(19, 20)
        Me.totale.TabIndex = 1
        Me.totale.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(33, 27)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(127, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Total de Erros:"
        '
        'ProgressLimpeza
        '
        Me.ProgressLimpeza.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProgressLimpeza.Location = New System.Drawing.Point(3, 3)
        Me.ProgressLimpeza.Name = "ProgressLimpeza"
        Me.ProgressLimpeza.Size = New System.Drawing.Size(516, 39)
        Me.ProgressLimpeza.TabIndex = 14
        '
        'CE
        '
        Me.CE.Enabled = False
        Me.CE.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CE.Location = New System.Drawing.Point(279, 500)
        Me.CE.Name = "CE"
        Me.CE.Size = New System.Drawing.Size(199, 63)
        Me.CE.TabIndex = 13
        Me.CE.Text = "Corrigir os Erro(s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selecionado(s)"
        Me.CE.UseVisualStyleBackColor = True
        '
        'PE
        '
        Me.PE.Location = New System.Drawing.Point(44, 510)
        Me.PE.Name = "PE"
        Me.PE.Size = New System.Drawing.Size(184, 39)
        Me.PE.TabIndex = 12
        Me.PE.Text = "Procurar Erros"
        Me.PE.UseVisualStyleBackColor = True
        '
        'TabProtecaoArquivo
        '
        Me.TabProtecaoArquivo.Controls.Add(Me.GroupBox10)
        Me.TabProtecaoArquivo.Controls.Add(Me.GroupBox9)
        Me.TabProtecaoArquivo.Location = New System.Drawing.Point(4, 33)
        Me.TabProtecaoArquivo.Name = "TabProtecaoArquivo"
        Me.TabProtecaoArquivo.Padding = New System.Windows.Forms.Padding(3)
        Me.TabProtecaoArquivo.Size = New System.Drawing.Size(522, 637)
        Me.TabProtecaoArquivo.TabIndex = 1
        Me.TabProtecaoArquivo.Text = "Proteção Arquivo"
        Me.TabProtecaoArquivo.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button1)
        Me.GroupBox10.Controls.Add(Me.Button2)
        Me.GroupBox10.Controls.Add(Me.ListBox2)
        Me.GroupBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox10.Location = New System.Drawing.Point(3, 94)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(516, 540)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Arquivos já verificados"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(259, 473)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 35)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Fechar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(97, 473)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(156, 35)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Limpar Tudo"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.ItemHeight = 24
        Me.ListBox2.Location = New System.Drawing.Point(3, 25)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.ScrollAlwaysVisible = True
        Me.ListBox2.Size = New System.Drawing.Size(510, 436)
        Me.ListBox2.TabIndex = 0
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox1)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox9.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(516, 91)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Proteção Real"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(3, 25)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(510, 63)
        Me.TextBox1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TabAC)
        Me.TabPage3.Location = New System.Drawing.Point(4, 33)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(536, 680)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Arquivo Cópia"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabAC
        '
        Me.TabAC.Controls.Add(Me.GDT)
        Me.TabAC.Controls.Add(Me.SU)
        Me.TabAC.Location = New System.Drawing.Point(8, 6)
        Me.TabAC.Name = "TabAC"
        Me.TabAC.SelectedIndex = 0
        Me.TabAC.Size = New System.Drawing.Size(519, 658)
        Me.TabAC.TabIndex = 0
        '
        'GDT
        '
        Me.GDT.Controls.Add(Me.ListViewGerenciadorTarefa)
        Me.GDT.Controls.Add(Me.StatusGeretaref)
        Me.GDT.Controls.Add(Me.MenuStrip1)
        Me.GDT.Location = New System.Drawing.Point(4, 33)
        Me.GDT.Name = "GDT"
        Me.GDT.Padding = New System.Windows.Forms.Padding(3)
        Me.GDT.Size = New System.Drawing.Size(511, 621)
        Me.GDT.TabIndex = 0
        Me.GDT.Text = "Gerenciador de Tarefas"
        Me.GDT.UseVisualStyleBackColor = True
        '
        'ListViewGerenciadorTarefa
        '
        Me.ListViewGerenciadorTarefa.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListViewGerenciadorTarefa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewGerenciadorTarefa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewGerenciadorTarefa.GridLines = True
        Me.ListViewGerenciadorTarefa.Location = New System.Drawing.Point(3, 30)
        Me.ListViewGerenciadorTarefa.MultiSelect = False
        Me.ListViewGerenciadorTarefa.Name = "ListViewGerenciadorTarefa"
        Me.ListViewGerenciadorTarefa.Size = New System.Drawing.Size(505, 566)
        Me.ListViewGerenciadorTarefa.TabIndex = 999999999
        Me.ListViewGerenciadorTarefa.UseCompatibleStateImageBehavior = False
        Me.ListViewGerenciadorTarefa.View = System.Windows.Forms.View.Details
        Me.ListViewGerenciadorTarefa.VirtualListSize = 999999999
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Nome:"
        Me.ColumnHeader1.Width = 99
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Memória:"
        Me.ColumnHeader2.Width = 0
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Trabalhar:"
        Me.ColumnHeader3.Width = 90
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Inicializado e Data:"
        Me.ColumnHeader4.Width = 176
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ID:"
        Me.ColumnHeader5.Width = 106
        '
        'StatusGeretaref
        '
        Me.StatusGeretaref.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabelGerenciadorTarefa})
        Me.StatusGeretaref.Location = New System.Drawing.Point(3, 596)
        Me.StatusGeretaref.Name = "StatusGeretaref"
        Me.StatusGeretaref.Size = New System.Drawing.Size(505, 22)
        Me.StatusGeretaref.TabIndex = 6
        Me.StatusGeretaref.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(97, 17)
        Me.ToolStripStatusLabel1.Text = "Total de Arquivo:"
        '
        'ToolStripStatusLabelGerenciadorTarefa
        '
        Me.ToolStripStatusLabelGerenciadorTarefa.Name = "ToolStripStatusLabelGerenciadorTarefa"
        Me.ToolStripStatusLabelGerenciadorTarefa.Size = New System.Drawing.Size(19, 17)
        Me.ToolStripStatusLabelGerenciadorTarefa.Text = "00"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AtualizarToolStripMenuItem, Me.FonteToolStripMenuItem, Me.FecharAplicativoToolStripMenuItem, Me.LimparTudoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(505, 27)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AtualizarToolStripMenuItem
        '
        Me.AtualizarToolStripMenuItem.Image = CType(resources.GetObject("AtualizarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AtualizarToolStripMenuItem.Name = "AtualizarToolStripMenuItem"
        Me.AtualizarToolStripMenuItem.Size = New System.Drawing.Size(97, 23)
        Me.AtualizarToolStripMenuItem.Text = "Atualizar"
        '
        'FonteToolStripMenuItem
        '
        Me.FonteToolStripMenuItem.Image = CType(resources.GetObject("FonteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FonteToolStripMenuItem.Name = "FonteToolStripMenuItem"
        Me.FonteToolStripMenuItem.Size = New System.Drawing.Size(75, 23)
        Me.FonteToolStripMenuItem.Text = "Fonte"
        '
        'FecharAplicativoToolStripMenuItem
        '
        Me.FecharAplicativoToolStripMenuItem.Image = CType(resources.GetObject("FecharAplicativoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FecharAplicativoToolStripMenuItem.Name = "FecharAplicativoToolStripMenuItem"
        Me.FecharAplicativoToolStripMenuItem.Size = New System.Drawing.Size(153, 23)
        Me.FecharAplicativoToolStripMenuItem.Text = "Fechar Aplicativo"
        '
        'LimparTudoToolStripMenuItem
        '
        Me.LimparTudoToolStripMenuItem.Image = CType(resources.GetObject("LimparTudoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LimparTudoToolStripMenuItem.Name = "LimparTudoToolStripMenuItem"
        Me.LimparTudoToolStripMenuItem.Size = New System.Drawing.Size(122, 23)
        Me.LimparTudoToolStripMenuItem.Text = "Limpar Tudo"
        '
        'SU
        '
        Me.SU.Controls.Add(Me.PanelGen)
        Me.SU.Controls.Add(Me.Label20)
        Me.SU.Controls.Add(Me.OpenGen1)
        Me.SU.Controls.Add(Me.Label21)
        Me.SU.Controls.Add(Me.Label22)
        Me.SU.Controls.Add(Me.Gentext2)
        Me.SU.Controls.Add(Me.GenText1)
        Me.SU.Controls.Add(Me.DownGen1)
        Me.SU.Location = New System.Drawing.Point(4, 33)
        Me.SU.Name = "SU"
        Me.SU.Padding = New System.Windows.Forms.Padding(3)
        Me.SU.Size = New System.Drawing.Size(511, 621)
        Me.SU.TabIndex = 1
        Me.SU.Text = "Sistema Url"
        Me.SU.UseVisualStyleBackColor = True
        '
        'PanelGen
        '
        Me.PanelGen.Controls.Add(Me.LabelGenStatus)
        Me.PanelGen.Controls.Add(Me.DownTotal)
        Me.PanelGen.Controls.Add(Me.DownBaixado)
        Me.PanelGen.Controls.Add(Me.LabelId)
        Me.PanelGen.Controls.Add(Me.LabelGenTextInfo)
        Me.PanelGen.Controls.Add(Me.ProgressCopyGen)
        Me.PanelGen.Controls.Add(Me.Label7fc)
        Me.PanelGen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelGen.Location = New System.Drawing.Point(3, 3)
        Me.PanelGen.Name = "PanelGen"
        Me.PanelGen.Size = New System.Drawing.Size(505, 615)
        Me.PanelGen.TabIndex = 59
        Me.PanelGen.Visible = False
        '
        'LabelGenStatus
        '
        Me.LabelGenStatus.AutoSize = True
        Me.LabelGenStatus.Location = New System.Drawing.Point(233, 118)
        Me.LabelGenStatus.Name = "LabelGenStatus"
        Me.LabelGenStatus.Size = New System.Drawing.Size(35, 24)
        Me.LabelGenStatus.TabIndex = 53
        Me.LabelGenStatus.Text = "0%"
        '
        'DownTotal
        '
        Me.DownTotal.AutoSize = True
        Me.DownTotal.Location = New System.Drawing.Point(67, 323)
        Me.DownTotal.Name = "DownTotal"
        Me.DownTotal.Size = New System.Drawing.Size(100, 24)
        Me.DownTotal.TabIndex = 52
        Me.DownTotal.Text = "Total: 0 KB"
        '
        'DownBaixado
        '
        Me.DownBaixado.AutoSize = True
        Me.DownBaixado.Location = New System.Drawing.Point(40, 299)
        Me.DownBaixado.Name = "DownBaixado"
        Me.DownBaixado.Size = New System.Drawing.Size(127, 24)
        Me.DownBaixado.TabIndex = 51
        Me.DownBaixado.Text = "Baixado: 0 KB"
        '
        'LabelId
        '
        Me.LabelId.AutoSize = True
        Me.LabelId.Location = New System.Drawing.Point(40, 247)
        Me.LabelId.Name = "LabelId"
        Me.LabelId.Size = New System.Drawing.Size(190, 24)
        Me.LabelId.TabIndex = 50
        Me.LabelId.Text = "Por Favor, Aguarde..."
        '
        'LabelGenTextInfo
        '
        Me.LabelGenTextInfo.AutoSize = True
        Me.LabelGenTextInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGenTextInfo.Location = New System.Drawing.Point(74, 59)
        Me.LabelGenTextInfo.Name = "LabelGenTextInfo"
        Me.LabelGenTextInfo.Size = New System.Drawing.Size(194, 39)
        Me.LabelGenTextInfo.TabIndex = 49
        Me.LabelGenTextInfo.Text = "Copiando..."
        '
        'ProgressCopyGen
        '
        Me.ProgressCopyGen.Location = New System.Drawing.Point(71, 108)
        Me.ProgressCopyGen.Name = "ProgressCopyGen"
        Me.ProgressCopyGen.Size = New System.Drawing.Size(391, 52)
        Me.ProgressCopyGen.TabIndex = 0
        '
        'Label7fc
        '
        Me.Label7fc.AutoSize = True
        Me.Label7fc.Location = New System.Drawing.Point(52, 464)
        Me.Label7fc.Name = "Label7fc"
        Me.Label7fc.Size = New System.Drawing.Size(199, 24)
        Me.Label7fc.TabIndex = 6
        Me.Label7fc.Text = "C:\mysoftware\123.exe"
        Me.Label7fc.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(39, 66)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(321, 24)
        Me.Label20.TabIndex = 57
        Me.Label20.Text = "Faça o seu arquivo ter mais cópias !!!"
        '
        'OpenGen1
        '
        Me.OpenGen1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenGen1.Location = New System.Drawing.Point(365, 195)
        Me.OpenGen1.Name = "OpenGen1"
        Me.OpenGen1.Size = New System.Drawing.Size(83, 28)
        Me.OpenGen1.TabIndex = 56
        Me.OpenGen1.Text = "Abrir"
        Me.OpenGen1.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(56, 170)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(214, 24)
        Me.Label21.TabIndex = 55
        Me.Label21.Text = "SALVAR NO ARQUIVO:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(55, 106)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(376, 24)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "URL Direto:   (que deve existir e verdadeiro)"
        '
        'Gentext2
        '
        Me.Gentext2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gentext2.Location = New System.Drawing.Point(60, 195)
        Me.Gentext2.Name = "Gentext2"
        Me.Gentext2.ReadOnly = True
        Me.Gentext2.Size = New System.Drawing.Size(299, 29)
        Me.Gentext2.TabIndex = 53
        Me.Gentext2.Text = "C:\"
        '
        'GenText1
        '
        Me.GenText1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenText1.Location = New System.Drawing.Point(60, 138)
        Me.GenText1.Name = "GenText1"
        Me.GenText1.Size = New System.Drawing.Size(388, 29)
        Me.GenText1.TabIndex = 52
        Me.GenText1.Text = "http://"
        '
        'DownGen1
        '
        Me.DownGen1.Location = New System.Drawing.Point(190, 250)
        Me.DownGen1.Name = "DownGen1"
        Me.DownGen1.Size = New System.Drawing.Size(258, 39)
        Me.DownGen1.TabIndex = 51
        Me.DownGen1.Text = "Copiar e Download"
        Me.DownGen1.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.PictureBox6)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Location = New System.Drawing.Point(4, 33)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(536, 680)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Direito Autoral"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(15, 417)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(477, 20)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "© 2011-2019  -  Belbelia Software. Todos os direitos reservados."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(15, 272)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(306, 72)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "+ INFORMAÇÕES E TIRA-DÚVIDA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entre no contato do desenvolvedor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(152, 192)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(292, 16)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Desenvolvedor de criação software e sistemas."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(144, 148)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(357, 34)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "BELBELIA SOFTWARE"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(19, 123)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(125, 127)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 7
        Me.PictureBox6.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(16, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(434, 64)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "CYNEVEL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este antivirus foi criado pelos desen" & _
            "volvedores do Belbelia Software." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Todos os programas e antivirus já " & _
            "foram testado e aprovado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Crotime
        '
        Me.Crotime.Interval = 1000
        '
        'Stools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(544, 759)
        Me.Controls.Add(Me.TabTools)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(550, 788)
        Me.MinimumSize = New System.Drawing.Size(550, 726)
        Me.Name = "Stools"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYNEVEL Aromedown Ferramentas"
        Me.Panel1.ResumeLayout(False)
        Me.PanelGerCopy.ResumeLayout(False)
        Me.PanelGerCopy.PerformLayout()
        CType(Me.NuGer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScanPersonalizada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabTools.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabVarredura.ResumeLayout(False)
        Me.TabStatus.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAgenda.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.PanelAgendaConcluido.ResumeLayout(False)
        Me.PanelAgendaConcluido.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPcArquivo.ResumeLayout(False)
        Me.TabLimpezaPc.ResumeLayout(False)
        Me.TabLimpezaPc.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabProtecaoArquivo.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabAC.ResumeLayout(False)
        Me.GDT.ResumeLayout(False)
        Me.GDT.PerformLayout()
        Me.StatusGeretaref.ResumeLayout(False)
        Me.StatusGeretaref.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SU.ResumeLayout(False)
        Me.SU.PerformLayout()
        Me.PanelGen.ResumeLayout(False)
        Me.PanelGen.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
