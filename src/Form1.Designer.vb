Partial Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirUnFichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirUnDosierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirUnePlaylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RMCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChérieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NostalgieFranceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NRJFranceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RireChansonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FranceInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FunRadioFranceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuïFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioPersonaliserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParamètreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirLecteurMédiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfficherLaListeDeMusiqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MédiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolumeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Volume0A10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Volume11A20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A30ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A40ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A50ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A60ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A70ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem70 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem71 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem72 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A801ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem74 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem76 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem77 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem78 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem79 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem80 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem81 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem82 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A90ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem83 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem84 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem85 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem86 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem87 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem88 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem89 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem90 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem91 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem92 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem93 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem94 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem95 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem96 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem97 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem98 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem99 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem101 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem102 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GunaMetroTrackBar1 = New Guna.UI.WinForms.GunaMetroTrackBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GunaMetroTrackBar2 = New Guna.UI.WinForms.GunaMetroTrackBar()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestToolStripMenuItem, Me.OptionToolStripMenuItem, Me.MédiaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(1, 20)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(212, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.TestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OuvrirUnFichierToolStripMenuItem, Me.OuvrirUnDosierToolStripMenuItem, Me.OuvrirUnePlaylistToolStripMenuItem})
        Me.TestToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.TestToolStripMenuItem.Image = CType(resources.GetObject("TestToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.TestToolStripMenuItem.Text = "ouvrir"
        '
        'OuvrirUnFichierToolStripMenuItem
        '
        Me.OuvrirUnFichierToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.OuvrirUnFichierToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OuvrirUnFichierToolStripMenuItem.Image = CType(resources.GetObject("OuvrirUnFichierToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirUnFichierToolStripMenuItem.Name = "OuvrirUnFichierToolStripMenuItem"
        Me.OuvrirUnFichierToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.OuvrirUnFichierToolStripMenuItem.Text = "ouvrir un fichier"
        '
        'OuvrirUnDosierToolStripMenuItem
        '
        Me.OuvrirUnDosierToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.OuvrirUnDosierToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OuvrirUnDosierToolStripMenuItem.Image = CType(resources.GetObject("OuvrirUnDosierToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirUnDosierToolStripMenuItem.Name = "OuvrirUnDosierToolStripMenuItem"
        Me.OuvrirUnDosierToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.OuvrirUnDosierToolStripMenuItem.Text = "ouvrir un dosier"
        '
        'OuvrirUnePlaylistToolStripMenuItem
        '
        Me.OuvrirUnePlaylistToolStripMenuItem.Image = CType(resources.GetObject("OuvrirUnePlaylistToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirUnePlaylistToolStripMenuItem.Name = "OuvrirUnePlaylistToolStripMenuItem"
        Me.OuvrirUnePlaylistToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.OuvrirUnePlaylistToolStripMenuItem.Text = "ouvrir une playlist"
        '
        'OptionToolStripMenuItem
        '
        Me.OptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RadioToolStripMenuItem, Me.ParamètreToolStripMenuItem, Me.OuvrirLecteurMédiaToolStripMenuItem, Me.AfficherLaListeDeMusiqueToolStripMenuItem, Me.QuitterToolStripMenuItem})
        Me.OptionToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OptionToolStripMenuItem.Image = CType(resources.GetObject("OptionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OptionToolStripMenuItem.Name = "OptionToolStripMenuItem"
        Me.OptionToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.OptionToolStripMenuItem.Text = "option"
        '
        'RadioToolStripMenuItem
        '
        Me.RadioToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.RadioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RFMToolStripMenuItem, Me.RMCToolStripMenuItem, Me.ChérieToolStripMenuItem, Me.NostalgieFranceToolStripMenuItem, Me.NRJFranceToolStripMenuItem, Me.RireChansonsToolStripMenuItem, Me.FranceInfoToolStripMenuItem, Me.FunRadioFranceToolStripMenuItem, Me.RTLToolStripMenuItem, Me.OuïFMToolStripMenuItem, Me.RadioPersonaliserToolStripMenuItem})
        Me.RadioToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.RadioToolStripMenuItem.Image = CType(resources.GetObject("RadioToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RadioToolStripMenuItem.Name = "RadioToolStripMenuItem"
        Me.RadioToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.RadioToolStripMenuItem.Text = "radio"
        '
        'RFMToolStripMenuItem
        '
        Me.RFMToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.RFMToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.RFMToolStripMenuItem.Image = CType(resources.GetObject("RFMToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RFMToolStripMenuItem.Name = "RFMToolStripMenuItem"
        Me.RFMToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RFMToolStripMenuItem.Text = "RFM"
        '
        'RMCToolStripMenuItem
        '
        Me.RMCToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.RMCToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.RMCToolStripMenuItem.Image = CType(resources.GetObject("RMCToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RMCToolStripMenuItem.Name = "RMCToolStripMenuItem"
        Me.RMCToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RMCToolStripMenuItem.Text = "RMC"
        '
        'ChérieToolStripMenuItem
        '
        Me.ChérieToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.ChérieToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ChérieToolStripMenuItem.Image = CType(resources.GetObject("ChérieToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChérieToolStripMenuItem.Name = "ChérieToolStripMenuItem"
        Me.ChérieToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ChérieToolStripMenuItem.Text = "Chérie"
        '
        'NostalgieFranceToolStripMenuItem
        '
        Me.NostalgieFranceToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.NostalgieFranceToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.NostalgieFranceToolStripMenuItem.Image = CType(resources.GetObject("NostalgieFranceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NostalgieFranceToolStripMenuItem.Name = "NostalgieFranceToolStripMenuItem"
        Me.NostalgieFranceToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NostalgieFranceToolStripMenuItem.Text = "Nostalgie France"
        '
        'NRJFranceToolStripMenuItem
        '
        Me.NRJFranceToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.NRJFranceToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.NRJFranceToolStripMenuItem.Image = CType(resources.GetObject("NRJFranceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NRJFranceToolStripMenuItem.Name = "NRJFranceToolStripMenuItem"
        Me.NRJFranceToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NRJFranceToolStripMenuItem.Text = "NRJ France"
        '
        'RireChansonsToolStripMenuItem
        '
        Me.RireChansonsToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.RireChansonsToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.RireChansonsToolStripMenuItem.Image = CType(resources.GetObject("RireChansonsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RireChansonsToolStripMenuItem.Name = "RireChansonsToolStripMenuItem"
        Me.RireChansonsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RireChansonsToolStripMenuItem.Text = "Rire et Chansons"
        '
        'FranceInfoToolStripMenuItem
        '
        Me.FranceInfoToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.FranceInfoToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FranceInfoToolStripMenuItem.Image = CType(resources.GetObject("FranceInfoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FranceInfoToolStripMenuItem.Name = "FranceInfoToolStripMenuItem"
        Me.FranceInfoToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FranceInfoToolStripMenuItem.Text = "France Info"
        '
        'FunRadioFranceToolStripMenuItem
        '
        Me.FunRadioFranceToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.FunRadioFranceToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FunRadioFranceToolStripMenuItem.Image = CType(resources.GetObject("FunRadioFranceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FunRadioFranceToolStripMenuItem.Name = "FunRadioFranceToolStripMenuItem"
        Me.FunRadioFranceToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FunRadioFranceToolStripMenuItem.Text = "Fun Radio France"
        '
        'RTLToolStripMenuItem
        '
        Me.RTLToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.RTLToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.RTLToolStripMenuItem.Image = CType(resources.GetObject("RTLToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTLToolStripMenuItem.Name = "RTLToolStripMenuItem"
        Me.RTLToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RTLToolStripMenuItem.Text = "RTL"
        '
        'OuïFMToolStripMenuItem
        '
        Me.OuïFMToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.OuïFMToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OuïFMToolStripMenuItem.Image = CType(resources.GetObject("OuïFMToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuïFMToolStripMenuItem.Name = "OuïFMToolStripMenuItem"
        Me.OuïFMToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OuïFMToolStripMenuItem.Text = "Ouï FM"
        '
        'RadioPersonaliserToolStripMenuItem
        '
        Me.RadioPersonaliserToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.RadioPersonaliserToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.RadioPersonaliserToolStripMenuItem.Image = CType(resources.GetObject("RadioPersonaliserToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RadioPersonaliserToolStripMenuItem.Name = "RadioPersonaliserToolStripMenuItem"
        Me.RadioPersonaliserToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RadioPersonaliserToolStripMenuItem.Text = "radio personaliser"
        '
        'ParamètreToolStripMenuItem
        '
        Me.ParamètreToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.ParamètreToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ParamètreToolStripMenuItem.Image = CType(resources.GetObject("ParamètreToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ParamètreToolStripMenuItem.Name = "ParamètreToolStripMenuItem"
        Me.ParamètreToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.ParamètreToolStripMenuItem.Text = "paramètre"
        '
        'OuvrirLecteurMédiaToolStripMenuItem
        '
        Me.OuvrirLecteurMédiaToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.OuvrirLecteurMédiaToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OuvrirLecteurMédiaToolStripMenuItem.Image = CType(resources.GetObject("OuvrirLecteurMédiaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirLecteurMédiaToolStripMenuItem.Name = "OuvrirLecteurMédiaToolStripMenuItem"
        Me.OuvrirLecteurMédiaToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.OuvrirLecteurMédiaToolStripMenuItem.Text = "ouvrir le lecteur média"
        '
        'AfficherLaListeDeMusiqueToolStripMenuItem
        '
        Me.AfficherLaListeDeMusiqueToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.AfficherLaListeDeMusiqueToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AfficherLaListeDeMusiqueToolStripMenuItem.Image = CType(resources.GetObject("AfficherLaListeDeMusiqueToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AfficherLaListeDeMusiqueToolStripMenuItem.Name = "AfficherLaListeDeMusiqueToolStripMenuItem"
        Me.AfficherLaListeDeMusiqueToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.AfficherLaListeDeMusiqueToolStripMenuItem.Text = "afficher la liste de musique"
        Me.AfficherLaListeDeMusiqueToolStripMenuItem.Visible = False
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.QuitterToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.QuitterToolStripMenuItem.Image = CType(resources.GetObject("QuitterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.QuitterToolStripMenuItem.Text = "quitter le widgets"
        '
        'MédiaToolStripMenuItem
        '
        Me.MédiaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VolumeToolStripMenuItem, Me.PlayToolStripMenuItem, Me.StopToolStripMenuItem})
        Me.MédiaToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.MédiaToolStripMenuItem.Image = CType(resources.GetObject("MédiaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MédiaToolStripMenuItem.Name = "MédiaToolStripMenuItem"
        Me.MédiaToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.MédiaToolStripMenuItem.Text = "média"
        '
        'VolumeToolStripMenuItem
        '
        Me.VolumeToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.VolumeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Volume0A10ToolStripMenuItem, Me.Volume11A20ToolStripMenuItem, Me.A30ToolStripMenuItem, Me.A40ToolStripMenuItem, Me.A50ToolStripMenuItem, Me.A60ToolStripMenuItem, Me.A70ToolStripMenuItem, Me.A801ToolStripMenuItem, Me.A90ToolStripMenuItem, Me.A100ToolStripMenuItem})
        Me.VolumeToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.VolumeToolStripMenuItem.Image = CType(resources.GetObject("VolumeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VolumeToolStripMenuItem.Name = "VolumeToolStripMenuItem"
        Me.VolumeToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.VolumeToolStripMenuItem.Text = "volume"
        '
        'Volume0A10ToolStripMenuItem
        '
        Me.Volume0A10ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.Volume0A10ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12})
        Me.Volume0A10ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.Volume0A10ToolStripMenuItem.Image = My.Resources.Resources.sound_157173_1280
        Me.Volume0A10ToolStripMenuItem.Name = "Volume0A10ToolStripMenuItem"
        Me.Volume0A10ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.Volume0A10ToolStripMenuItem.Text = "0 a 10%"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem2.Text = "0%"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem3.Text = "1%"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem4.Text = "2%"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem5.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem5.Text = "3%"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem6.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem6.Text = "4%"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem7.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem7.Text = "5%"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem8.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem8.Text = "6%"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem9.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem9.Text = "7%"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem10.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem10.Text = "8%"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem11.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem11.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem11.Text = "9%"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem12.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem12.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem12.Text = "10%"
        '
        'Volume11A20ToolStripMenuItem
        '
        Me.Volume11A20ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.Volume11A20ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22})
        Me.Volume11A20ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.Volume11A20ToolStripMenuItem.Image = My.Resources.Resources.sound_157173_1280
        Me.Volume11A20ToolStripMenuItem.Name = "Volume11A20ToolStripMenuItem"
        Me.Volume11A20ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.Volume11A20ToolStripMenuItem.Text = "11 a 20%"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem13.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem13.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem13.Text = "11%"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem14.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem14.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem14.Text = "12%"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem15.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem15.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem15.Text = "13%"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem16.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem16.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem16.Text = "14%"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem17.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem17.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem17.Text = "15%"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem18.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem18.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem18.Text = "16%"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem19.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem19.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem19.Text = "17%"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem20.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem20.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem20.Text = "18%"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem21.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem21.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem21.Text = "19%"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem22.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem22.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem22.Text = "20%"
        '
        'A30ToolStripMenuItem
        '
        Me.A30ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.A30ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32})
        Me.A30ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.A30ToolStripMenuItem.Image = My.Resources.Resources.sound_157173_1280
        Me.A30ToolStripMenuItem.Name = "A30ToolStripMenuItem"
        Me.A30ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.A30ToolStripMenuItem.Text = "21 a 30%"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem23.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem23.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem23.Text = "21%"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem24.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem24.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem24.Text = "22%"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem25.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem25.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem25.Text = "23%"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem26.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem26.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem26.Text = "24%"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem27.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem27.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem27.Text = "25%"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem28.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem28.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem28.Text = "26%"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem29.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem29.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem29.Text = "27%"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem30.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem30.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem30.Text = "28%"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem31.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem31.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem31.Text = "29%"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem32.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem32.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem32.Text = "30%"
        '
        'A40ToolStripMenuItem
        '
        Me.A40ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.A40ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripMenuItem39, Me.ToolStripMenuItem40, Me.ToolStripMenuItem41, Me.ToolStripMenuItem42})
        Me.A40ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.A40ToolStripMenuItem.Image = My.Resources.Resources.sound_157173_1280
        Me.A40ToolStripMenuItem.Name = "A40ToolStripMenuItem"
        Me.A40ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.A40ToolStripMenuItem.Text = "31 a 40%"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem33.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem33.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem33.Text = "31%"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem34.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem34.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem34.Text = "32%"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem35.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem35.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem35.Text = "33%"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem36.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem36.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem36.Text = "34%"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem37.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem37.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem37.Text = "35%"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem38.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem38.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem38.Text = "36%"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem39.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem39.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem39.Text = "37%"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem40.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem40.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem40.Text = "38%"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem41.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem41.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem41.Text = "39%"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem42.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem42.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem42.Text = "40%"
        '
        'A50ToolStripMenuItem
        '
        Me.A50ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.A50ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.ToolStripMenuItem45, Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.ToolStripMenuItem48, Me.ToolStripMenuItem49, Me.ToolStripMenuItem50, Me.ToolStripMenuItem51, Me.ToolStripMenuItem52})
        Me.A50ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.A50ToolStripMenuItem.Image = My.Resources.Resources.sound_157173_1280
        Me.A50ToolStripMenuItem.Name = "A50ToolStripMenuItem"
        Me.A50ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.A50ToolStripMenuItem.Text = "41 a 50%"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem43.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem43.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem43.Text = "41%"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem44.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem44.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem44.Text = "42%"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem45.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem45.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem45.Text = "43%"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem46.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem46.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem46.Text = "44%"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem47.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem47.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem47.Text = "45%"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem48.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem48.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem48.Text = "46%"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem49.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem49.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem49.Text = "47%"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem50.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem50.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem50.Text = "48%"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem51.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem51.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem51.Text = "49%"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem52.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem52.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem52.Text = "50%"
        '
        'A60ToolStripMenuItem
        '
        Me.A60ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.A60ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem53, Me.ToolStripMenuItem54, Me.ToolStripMenuItem55, Me.ToolStripMenuItem56, Me.ToolStripMenuItem57, Me.ToolStripMenuItem58, Me.ToolStripMenuItem59, Me.ToolStripMenuItem60, Me.ToolStripMenuItem61, Me.ToolStripMenuItem62})
        Me.A60ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.A60ToolStripMenuItem.Image = My.Resources.Resources.sound_157173_1280
        Me.A60ToolStripMenuItem.Name = "A60ToolStripMenuItem"
        Me.A60ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.A60ToolStripMenuItem.Text = "51 a 60%"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem53.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem53.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem53.Text = "51%"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem54.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem54.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem54.Text = "52%"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem55.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem55.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem55.Text = "53%"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem56.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem56.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem56.Text = "54%"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem57.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem57.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem57.Text = "55%"
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem58.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem58.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem58.Text = "56%"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem59.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem59.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem59.Text = "57%"
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem60.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem60.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem60.Text = "58%"
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem61.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem61.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem61.Text = "59%"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem62.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem62.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem62.Text = "60%"
        '
        'A70ToolStripMenuItem
        '
        Me.A70ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.A70ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem63, Me.ToolStripMenuItem64, Me.ToolStripMenuItem65, Me.ToolStripMenuItem66, Me.ToolStripMenuItem67, Me.ToolStripMenuItem68, Me.ToolStripMenuItem69, Me.ToolStripMenuItem70, Me.ToolStripMenuItem71, Me.ToolStripMenuItem72})
        Me.A70ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.A70ToolStripMenuItem.Image = My.Resources.Resources.sound_157173_1280
        Me.A70ToolStripMenuItem.Name = "A70ToolStripMenuItem"
        Me.A70ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.A70ToolStripMenuItem.Text = "61 a 70%"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem63.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem63.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem63.Text = "61%"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem64.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem64.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem64.Text = "62%"
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem65.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem65.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem65.Text = "63%"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem66.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem66.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem66.Text = "64%"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem67.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem67.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem67.Text = "65%"
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem68.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem68.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem68.Text = "66%"
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem69.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem69.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem69.Text = "67%"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem70.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem70.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem70.Text = "68%"
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem71.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem71.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem71.Text = "69%"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem72.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem72.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem72.Text = "70%"
        '
        'A801ToolStripMenuItem
        '
        Me.A801ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.A801ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem73, Me.ToolStripMenuItem74, Me.ToolStripMenuItem75, Me.ToolStripMenuItem76, Me.ToolStripMenuItem77, Me.ToolStripMenuItem78, Me.ToolStripMenuItem79, Me.ToolStripMenuItem80, Me.ToolStripMenuItem81, Me.ToolStripMenuItem82})
        Me.A801ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.A801ToolStripMenuItem.Image = My.Resources.Resources.sound_157173_1280
        Me.A801ToolStripMenuItem.Name = "A801ToolStripMenuItem"
        Me.A801ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.A801ToolStripMenuItem.Text = "71 a 80%"
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem73.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem73.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem73.Text = "71%"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem74.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem74.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem74.Text = "72%"
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem75.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem75.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem75.Text = "73%"
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem76.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem76.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem76.Text = "74%"
        '
        'ToolStripMenuItem77
        '
        Me.ToolStripMenuItem77.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem77.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem77.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem77.Name = "ToolStripMenuItem77"
        Me.ToolStripMenuItem77.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem77.Text = "75%"
        '
        'ToolStripMenuItem78
        '
        Me.ToolStripMenuItem78.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem78.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem78.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem78.Text = "76%"
        '
        'ToolStripMenuItem79
        '
        Me.ToolStripMenuItem79.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem79.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem79.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem79.Text = "77%"
        '
        'ToolStripMenuItem80
        '
        Me.ToolStripMenuItem80.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem80.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem80.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem80.Text = "78%"
        '
        'ToolStripMenuItem81
        '
        Me.ToolStripMenuItem81.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem81.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem81.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem81.Text = "79%"
        '
        'ToolStripMenuItem82
        '
        Me.ToolStripMenuItem82.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem82.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem82.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem82.Text = "80%"
        '
        'A90ToolStripMenuItem
        '
        Me.A90ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.A90ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem83, Me.ToolStripMenuItem84, Me.ToolStripMenuItem85, Me.ToolStripMenuItem86, Me.ToolStripMenuItem87, Me.ToolStripMenuItem88, Me.ToolStripMenuItem89, Me.ToolStripMenuItem90, Me.ToolStripMenuItem91, Me.ToolStripMenuItem92})
        Me.A90ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.A90ToolStripMenuItem.Image = My.Resources.Resources.sound_157173_1280
        Me.A90ToolStripMenuItem.Name = "A90ToolStripMenuItem"
        Me.A90ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.A90ToolStripMenuItem.Text = "81 a 90%"
        '
        'ToolStripMenuItem83
        '
        Me.ToolStripMenuItem83.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem83.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem83.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem83.Text = "81%"
        '
        'ToolStripMenuItem84
        '
        Me.ToolStripMenuItem84.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem84.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem84.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem84.Text = "82%"
        '
        'ToolStripMenuItem85
        '
        Me.ToolStripMenuItem85.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem85.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem85.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem85.Text = "83%"
        '
        'ToolStripMenuItem86
        '
        Me.ToolStripMenuItem86.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem86.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem86.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem86.Text = "84%"
        '
        'ToolStripMenuItem87
        '
        Me.ToolStripMenuItem87.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem87.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem87.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem87.Text = "85%"
        '
        'ToolStripMenuItem88
        '
        Me.ToolStripMenuItem88.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem88.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem88.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem88.Text = "86%"
        '
        'ToolStripMenuItem89
        '
        Me.ToolStripMenuItem89.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem89.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem89.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem89.Text = "87%"
        '
        'ToolStripMenuItem90
        '
        Me.ToolStripMenuItem90.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem90.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem90.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem90.Text = "88%"
        '
        'ToolStripMenuItem91
        '
        Me.ToolStripMenuItem91.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem91.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem91.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem91.Text = "89%"
        '
        'ToolStripMenuItem92
        '
        Me.ToolStripMenuItem92.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem92.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem92.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem92.Text = "90%"
        '
        'A100ToolStripMenuItem
        '
        Me.A100ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.A100ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem93, Me.ToolStripMenuItem94, Me.ToolStripMenuItem95, Me.ToolStripMenuItem96, Me.ToolStripMenuItem97, Me.ToolStripMenuItem98, Me.ToolStripMenuItem99, Me.ToolStripMenuItem100, Me.ToolStripMenuItem101, Me.ToolStripMenuItem102})
        Me.A100ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.A100ToolStripMenuItem.Image = My.Resources.Resources.sound_157173_1280
        Me.A100ToolStripMenuItem.Name = "A100ToolStripMenuItem"
        Me.A100ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.A100ToolStripMenuItem.Text = "91 a 100%"
        '
        'ToolStripMenuItem93
        '
        Me.ToolStripMenuItem93.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem93.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem93.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem93.Name = "ToolStripMenuItem93"
        Me.ToolStripMenuItem93.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem93.Text = "91%"
        '
        'ToolStripMenuItem94
        '
        Me.ToolStripMenuItem94.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem94.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem94.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem94.Name = "ToolStripMenuItem94"
        Me.ToolStripMenuItem94.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem94.Text = "92%"
        '
        'ToolStripMenuItem95
        '
        Me.ToolStripMenuItem95.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem95.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem95.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem95.Name = "ToolStripMenuItem95"
        Me.ToolStripMenuItem95.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem95.Text = "93%"
        '
        'ToolStripMenuItem96
        '
        Me.ToolStripMenuItem96.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem96.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem96.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem96.Name = "ToolStripMenuItem96"
        Me.ToolStripMenuItem96.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem96.Text = "94%"
        '
        'ToolStripMenuItem97
        '
        Me.ToolStripMenuItem97.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem97.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem97.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem97.Name = "ToolStripMenuItem97"
        Me.ToolStripMenuItem97.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem97.Text = "95%"
        '
        'ToolStripMenuItem98
        '
        Me.ToolStripMenuItem98.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem98.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem98.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem98.Name = "ToolStripMenuItem98"
        Me.ToolStripMenuItem98.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem98.Text = "96%"
        '
        'ToolStripMenuItem99
        '
        Me.ToolStripMenuItem99.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem99.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem99.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem99.Name = "ToolStripMenuItem99"
        Me.ToolStripMenuItem99.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem99.Text = "97%"
        '
        'ToolStripMenuItem100
        '
        Me.ToolStripMenuItem100.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem100.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem100.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem100.Name = "ToolStripMenuItem100"
        Me.ToolStripMenuItem100.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem100.Text = "98%"
        '
        'ToolStripMenuItem101
        '
        Me.ToolStripMenuItem101.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem101.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem101.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem101.Text = "99%"
        '
        'ToolStripMenuItem102
        '
        Me.ToolStripMenuItem102.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem102.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem102.Image = My.Resources.Resources.sound_157173_1280
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem102.Text = "100%"
        '
        'PlayToolStripMenuItem
        '
        Me.PlayToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.PlayToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.PlayToolStripMenuItem.Image = CType(resources.GetObject("PlayToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PlayToolStripMenuItem.Name = "PlayToolStripMenuItem"
        Me.PlayToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.PlayToolStripMenuItem.Text = "play"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.StopToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.StopToolStripMenuItem.Image = CType(resources.GetObject("StopToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.StopToolStripMenuItem.Text = "stop"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "musique|*.mp3"
        '
        'GunaMetroTrackBar1
        '
        Me.GunaMetroTrackBar1.BackColor = System.Drawing.Color.Transparent
        Me.GunaMetroTrackBar1.Location = New System.Drawing.Point(137, 85)
        Me.GunaMetroTrackBar1.Name = "GunaMetroTrackBar1"
        Me.GunaMetroTrackBar1.Size = New System.Drawing.Size(124, 19)
        Me.GunaMetroTrackBar1.TabIndex = 7
        Me.GunaMetroTrackBar1.TrackColor = System.Drawing.Color.RoyalBlue
        Me.GunaMetroTrackBar1.TrackHoverColor = System.Drawing.Color.RoyalBlue
        Me.GunaMetroTrackBar1.TrackIdleColor = System.Drawing.Color.Black
        Me.GunaMetroTrackBar1.TrackPressedColor = System.Drawing.Color.RoyalBlue
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(92, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "00:00"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(267, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "00:00"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Lecteur média"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(246, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "0%"
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'GunaMetroTrackBar2
        '
        Me.GunaMetroTrackBar2.BackColor = System.Drawing.Color.Transparent
        Me.GunaMetroTrackBar2.Location = New System.Drawing.Point(230, 45)
        Me.GunaMetroTrackBar2.Name = "GunaMetroTrackBar2"
        Me.GunaMetroTrackBar2.Size = New System.Drawing.Size(71, 19)
        Me.GunaMetroTrackBar2.TabIndex = 11
        Me.GunaMetroTrackBar2.TrackColor = System.Drawing.Color.RoyalBlue
        Me.GunaMetroTrackBar2.TrackHoverColor = System.Drawing.Color.RoyalBlue
        Me.GunaMetroTrackBar2.TrackIdleColor = System.Drawing.Color.Black
        Me.GunaMetroTrackBar2.TrackPressedColor = System.Drawing.Color.RoyalBlue
        Me.GunaMetroTrackBar2.Value = 0
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(227, 66)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(66, 20)
        Me.TextBox1.TabIndex = 14
        Me.TextBox1.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(136, 46)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(47, 33)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 12
        Me.PictureBox6.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(272, 20)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(34, 22)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 10
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(2, 44)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(85, 58)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(137, 46)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(47, 33)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 13
        Me.PictureBox5.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(186, 58)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(11, 17)
        Me.ListBox1.TabIndex = 16
        Me.ListBox1.Visible = False
        '
        'Timer4
        '
        Me.Timer4.Interval = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(89, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(47, 33)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(183, 46)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(47, 33)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.Enabled = True
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(203, 66)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(13, 20)
        Me.AxWindowsMediaPlayer2.TabIndex = 15
        Me.AxWindowsMediaPlayer2.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(220, 46)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(25, 18)
        Me.AxWindowsMediaPlayer1.TabIndex = 0
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 180000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(308, 111)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.GunaMetroTrackBar2)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GunaMetroTrackBar1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox5)
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(308, 111)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(308, 111)
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "widget"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
