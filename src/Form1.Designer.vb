Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ImmortalTechniueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.The3rdWorldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevolutionaryVolume1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevolutionaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BinLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiabolicalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiarAndAThiefToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VinniePazToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeasonOfTheAssasinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.JediMindTricksToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHistoryOfViolenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServantsInHeavenKingsInHellToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisionsOfGandhiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DaCircleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.The360DealToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HazeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnceUponATimeInLondonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MohammedYahyaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LuvolutionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConflictToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TalibKweliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EardrumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuttaRainbowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AkirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LegacyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReflectionEternalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevolutionsPerMinuteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AyumiHamasakiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoveSongsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrossroadsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RockNRollCircusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextLevelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ACompleteAllSinglesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecretToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MissunderstoodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyStoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RainbowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IAmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoveppearsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ASongForXXToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NothingFromNothingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KodaKumiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DejavuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UniverseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdBestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NamieAmuroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuturePastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoAsInfinityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZweiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoyubiNoParadoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DistanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZetaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrettyQueenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CapsuleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PLAYERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SugarlessGirlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GacktToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrescentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link2ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MikaNakashimaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrueToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLinkToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YUIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HolidaysInTheSunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ILovedYesterdayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CantBuyMyLoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FromMeToYouToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KalfinaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeventhHeavenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedMoonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PremiumLink1ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomLinkToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Green
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button2.Font = New System.Drawing.Font("SF Distant Galaxy Alternate", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Lime
        Me.Button2.Location = New System.Drawing.Point(414, 394)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "UPDATE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.BackColor = System.Drawing.Color.Black
        Me.ProgressBar2.Location = New System.Drawing.Point(14, 340)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(170, 12)
        Me.ProgressBar2.Step = 5
        Me.ProgressBar2.TabIndex = 11
        Me.ProgressBar2.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.Gray
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Font = New System.Drawing.Font("SF Distant Galaxy Outline", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton2, Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripButton7, Me.ToolStripButton2, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton8, Me.ToolStripButton10, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(190, 31)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(304, 32)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.AutoSize = False
        Me.ToolStripDropDownButton1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripDropDownButton1.BackgroundImage = CType(resources.GetObject("ToolStripDropDownButton1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImmortalTechniueToolStripMenuItem, Me.DiabolicalToolStripMenuItem, Me.VinniePazToolStripMenuItem1, Me.JediMindTricksToolStripMenuItem1, Me.DaCircleToolStripMenuItem, Me.HazeToolStripMenuItem, Me.MohammedYahyaToolStripMenuItem, Me.TalibKweliToolStripMenuItem, Me.AkirToolStripMenuItem, Me.ReflectionEternalToolStripMenuItem, Me.CustomLinkToolStripMenuItem})
        Me.ToolStripDropDownButton1.Font = New System.Drawing.Font("SF Distant Galaxy Alternate", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton1.ForeColor = System.Drawing.Color.Crimson
        Me.ToolStripDropDownButton1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolStripDropDownButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripDropDownButton1.MergeAction = System.Windows.Forms.MergeAction.Replace
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(30, 33)
        Me.ToolStripDropDownButton1.Text = "  "
        Me.ToolStripDropDownButton1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolStripDropDownButton1.ToolTipText = "Rap"
        '
        'ImmortalTechniueToolStripMenuItem
        '
        Me.ImmortalTechniueToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ImmortalTechniueToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.The3rdWorldToolStripMenuItem, Me.RevolutionaryVolume1ToolStripMenuItem, Me.RevolutionaryToolStripMenuItem, Me.BinLadenToolStripMenuItem})
        Me.ImmortalTechniueToolStripMenuItem.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImmortalTechniueToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.ImmortalTechniueToolStripMenuItem.Name = "ImmortalTechniueToolStripMenuItem"
        Me.ImmortalTechniueToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ImmortalTechniueToolStripMenuItem.Text = "Immortal Technique"
        '
        'The3rdWorldToolStripMenuItem
        '
        Me.The3rdWorldToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.The3rdWorldToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem, Me.Link2ToolStripMenuItem})
        Me.The3rdWorldToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.The3rdWorldToolStripMenuItem.Name = "The3rdWorldToolStripMenuItem"
        Me.The3rdWorldToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.The3rdWorldToolStripMenuItem.Text = "The 3rd World"
        '
        'Link1ToolStripMenuItem
        '
        Me.Link1ToolStripMenuItem.Name = "Link1ToolStripMenuItem"
        Me.Link1ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem.Text = "Link1"
        '
        'Link2ToolStripMenuItem
        '
        Me.Link2ToolStripMenuItem.Name = "Link2ToolStripMenuItem"
        Me.Link2ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem.Text = "Link2"
        '
        'RevolutionaryVolume1ToolStripMenuItem
        '
        Me.RevolutionaryVolume1ToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.RevolutionaryVolume1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem1, Me.Link2ToolStripMenuItem1})
        Me.RevolutionaryVolume1ToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.RevolutionaryVolume1ToolStripMenuItem.Name = "RevolutionaryVolume1ToolStripMenuItem"
        Me.RevolutionaryVolume1ToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.RevolutionaryVolume1ToolStripMenuItem.Text = "Revolutionary Volume 1"
        '
        'Link1ToolStripMenuItem1
        '
        Me.Link1ToolStripMenuItem1.Name = "Link1ToolStripMenuItem1"
        Me.Link1ToolStripMenuItem1.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem1.Text = "Link1"
        '
        'Link2ToolStripMenuItem1
        '
        Me.Link2ToolStripMenuItem1.Name = "Link2ToolStripMenuItem1"
        Me.Link2ToolStripMenuItem1.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem1.Text = "Link2"
        '
        'RevolutionaryToolStripMenuItem
        '
        Me.RevolutionaryToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.RevolutionaryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem2, Me.Link2ToolStripMenuItem2})
        Me.RevolutionaryToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.RevolutionaryToolStripMenuItem.Name = "RevolutionaryToolStripMenuItem"
        Me.RevolutionaryToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.RevolutionaryToolStripMenuItem.Text = "Revolutionary Volume 2"
        '
        'Link1ToolStripMenuItem2
        '
        Me.Link1ToolStripMenuItem2.Name = "Link1ToolStripMenuItem2"
        Me.Link1ToolStripMenuItem2.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem2.Text = "Link1"
        '
        'Link2ToolStripMenuItem2
        '
        Me.Link2ToolStripMenuItem2.Name = "Link2ToolStripMenuItem2"
        Me.Link2ToolStripMenuItem2.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem2.Text = "Link2"
        '
        'BinLadenToolStripMenuItem
        '
        Me.BinLadenToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.BinLadenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem})
        Me.BinLadenToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.BinLadenToolStripMenuItem.Name = "BinLadenToolStripMenuItem"
        Me.BinLadenToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.BinLadenToolStripMenuItem.Text = "Bin Laden"
        '
        'PremiumLink1ToolStripMenuItem
        '
        Me.PremiumLink1ToolStripMenuItem.Name = "PremiumLink1ToolStripMenuItem"
        Me.PremiumLink1ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.PremiumLink1ToolStripMenuItem.Text = "Premium Link1"
        '
        'DiabolicalToolStripMenuItem
        '
        Me.DiabolicalToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.DiabolicalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LiarAndAThiefToolStripMenuItem})
        Me.DiabolicalToolStripMenuItem.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiabolicalToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.DiabolicalToolStripMenuItem.Name = "DiabolicalToolStripMenuItem"
        Me.DiabolicalToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.DiabolicalToolStripMenuItem.Text = "Diabolic"
        '
        'LiarAndAThiefToolStripMenuItem
        '
        Me.LiarAndAThiefToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.LiarAndAThiefToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem3, Me.Link2ToolStripMenuItem3})
        Me.LiarAndAThiefToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.LiarAndAThiefToolStripMenuItem.Name = "LiarAndAThiefToolStripMenuItem"
        Me.LiarAndAThiefToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.LiarAndAThiefToolStripMenuItem.Text = "Liar And A Thief"
        '
        'Link1ToolStripMenuItem3
        '
        Me.Link1ToolStripMenuItem3.Name = "Link1ToolStripMenuItem3"
        Me.Link1ToolStripMenuItem3.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem3.Text = "Link1"
        '
        'Link2ToolStripMenuItem3
        '
        Me.Link2ToolStripMenuItem3.Name = "Link2ToolStripMenuItem3"
        Me.Link2ToolStripMenuItem3.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem3.Text = "Link2"
        '
        'VinniePazToolStripMenuItem1
        '
        Me.VinniePazToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.VinniePazToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeasonOfTheAssasinToolStripMenuItem})
        Me.VinniePazToolStripMenuItem1.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VinniePazToolStripMenuItem1.ForeColor = System.Drawing.Color.Yellow
        Me.VinniePazToolStripMenuItem1.Name = "VinniePazToolStripMenuItem1"
        Me.VinniePazToolStripMenuItem1.Size = New System.Drawing.Size(212, 22)
        Me.VinniePazToolStripMenuItem1.Text = "Vinnie Paz"
        '
        'SeasonOfTheAssasinToolStripMenuItem
        '
        Me.SeasonOfTheAssasinToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.SeasonOfTheAssasinToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem4, Me.Link2ToolStripMenuItem4})
        Me.SeasonOfTheAssasinToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.SeasonOfTheAssasinToolStripMenuItem.Name = "SeasonOfTheAssasinToolStripMenuItem"
        Me.SeasonOfTheAssasinToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.SeasonOfTheAssasinToolStripMenuItem.Text = "Season of The Assassin"
        '
        'Link1ToolStripMenuItem4
        '
        Me.Link1ToolStripMenuItem4.Name = "Link1ToolStripMenuItem4"
        Me.Link1ToolStripMenuItem4.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem4.Text = "Link1"
        '
        'Link2ToolStripMenuItem4
        '
        Me.Link2ToolStripMenuItem4.Name = "Link2ToolStripMenuItem4"
        Me.Link2ToolStripMenuItem4.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem4.Text = "Link2"
        '
        'JediMindTricksToolStripMenuItem1
        '
        Me.JediMindTricksToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.JediMindTricksToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AHistoryOfViolenceToolStripMenuItem, Me.ServantsInHeavenKingsInHellToolStripMenuItem, Me.VisionsOfGandhiToolStripMenuItem})
        Me.JediMindTricksToolStripMenuItem1.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JediMindTricksToolStripMenuItem1.ForeColor = System.Drawing.Color.Yellow
        Me.JediMindTricksToolStripMenuItem1.Name = "JediMindTricksToolStripMenuItem1"
        Me.JediMindTricksToolStripMenuItem1.Size = New System.Drawing.Size(212, 22)
        Me.JediMindTricksToolStripMenuItem1.Text = "Jedi Mind Tricks"
        '
        'AHistoryOfViolenceToolStripMenuItem
        '
        Me.AHistoryOfViolenceToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.AHistoryOfViolenceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem5, Me.Link2ToolStripMenuItem6})
        Me.AHistoryOfViolenceToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.AHistoryOfViolenceToolStripMenuItem.Name = "AHistoryOfViolenceToolStripMenuItem"
        Me.AHistoryOfViolenceToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.AHistoryOfViolenceToolStripMenuItem.Text = "A History of Violence"
        '
        'Link1ToolStripMenuItem5
        '
        Me.Link1ToolStripMenuItem5.Name = "Link1ToolStripMenuItem5"
        Me.Link1ToolStripMenuItem5.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem5.Text = "Link1"
        '
        'Link2ToolStripMenuItem6
        '
        Me.Link2ToolStripMenuItem6.Name = "Link2ToolStripMenuItem6"
        Me.Link2ToolStripMenuItem6.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem6.Text = "Link2"
        '
        'ServantsInHeavenKingsInHellToolStripMenuItem
        '
        Me.ServantsInHeavenKingsInHellToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.ServantsInHeavenKingsInHellToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem6, Me.Link2ToolStripMenuItem5})
        Me.ServantsInHeavenKingsInHellToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.ServantsInHeavenKingsInHellToolStripMenuItem.Name = "ServantsInHeavenKingsInHellToolStripMenuItem"
        Me.ServantsInHeavenKingsInHellToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.ServantsInHeavenKingsInHellToolStripMenuItem.Text = "Servants in Heaven Kings in Hell"
        '
        'Link1ToolStripMenuItem6
        '
        Me.Link1ToolStripMenuItem6.Name = "Link1ToolStripMenuItem6"
        Me.Link1ToolStripMenuItem6.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem6.Text = "Link1"
        '
        'Link2ToolStripMenuItem5
        '
        Me.Link2ToolStripMenuItem5.Name = "Link2ToolStripMenuItem5"
        Me.Link2ToolStripMenuItem5.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem5.Text = "Link2"
        '
        'VisionsOfGandhiToolStripMenuItem
        '
        Me.VisionsOfGandhiToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.VisionsOfGandhiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem12, Me.Link2ToolStripMenuItem12})
        Me.VisionsOfGandhiToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.VisionsOfGandhiToolStripMenuItem.Name = "VisionsOfGandhiToolStripMenuItem"
        Me.VisionsOfGandhiToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.VisionsOfGandhiToolStripMenuItem.Text = "Visions of Gandhi"
        '
        'Link1ToolStripMenuItem12
        '
        Me.Link1ToolStripMenuItem12.Name = "Link1ToolStripMenuItem12"
        Me.Link1ToolStripMenuItem12.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem12.Text = "Link1"
        '
        'Link2ToolStripMenuItem12
        '
        Me.Link2ToolStripMenuItem12.Name = "Link2ToolStripMenuItem12"
        Me.Link2ToolStripMenuItem12.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem12.Text = "Link2"
        '
        'DaCircleToolStripMenuItem
        '
        Me.DaCircleToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.DaCircleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.The360DealToolStripMenuItem})
        Me.DaCircleToolStripMenuItem.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaCircleToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.DaCircleToolStripMenuItem.Name = "DaCircleToolStripMenuItem"
        Me.DaCircleToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.DaCircleToolStripMenuItem.Text = "Da Circle"
        '
        'The360DealToolStripMenuItem
        '
        Me.The360DealToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.The360DealToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14, Me.ToolStripMenuItem15})
        Me.The360DealToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.The360DealToolStripMenuItem.Name = "The360DealToolStripMenuItem"
        Me.The360DealToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.The360DealToolStripMenuItem.Text = "The 360 Deal"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripMenuItem14.Text = "Link1"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripMenuItem15.Text = "Link2"
        '
        'HazeToolStripMenuItem
        '
        Me.HazeToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.HazeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnceUponATimeInLondonToolStripMenuItem})
        Me.HazeToolStripMenuItem.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HazeToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.HazeToolStripMenuItem.Name = "HazeToolStripMenuItem"
        Me.HazeToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.HazeToolStripMenuItem.Text = "Haze"
        '
        'OnceUponATimeInLondonToolStripMenuItem
        '
        Me.OnceUponATimeInLondonToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.OnceUponATimeInLondonToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.ToolStripMenuItem11})
        Me.OnceUponATimeInLondonToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.OnceUponATimeInLondonToolStripMenuItem.Name = "OnceUponATimeInLondonToolStripMenuItem"
        Me.OnceUponATimeInLondonToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.OnceUponATimeInLondonToolStripMenuItem.Text = "Once Upon A Time In London"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripMenuItem10.Text = "Link1"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripMenuItem11.Text = "Link2"
        '
        'MohammedYahyaToolStripMenuItem
        '
        Me.MohammedYahyaToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.MohammedYahyaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LuvolutionToolStripMenuItem, Me.ConflictToolStripMenuItem})
        Me.MohammedYahyaToolStripMenuItem.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MohammedYahyaToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.MohammedYahyaToolStripMenuItem.Name = "MohammedYahyaToolStripMenuItem"
        Me.MohammedYahyaToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.MohammedYahyaToolStripMenuItem.Text = "Mohammed Yahya"
        '
        'LuvolutionToolStripMenuItem
        '
        Me.LuvolutionToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.LuvolutionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem10, Me.Link2ToolStripMenuItem10})
        Me.LuvolutionToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.LuvolutionToolStripMenuItem.Name = "LuvolutionToolStripMenuItem"
        Me.LuvolutionToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.LuvolutionToolStripMenuItem.Text = "Luvolution"
        '
        'Link1ToolStripMenuItem10
        '
        Me.Link1ToolStripMenuItem10.Name = "Link1ToolStripMenuItem10"
        Me.Link1ToolStripMenuItem10.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem10.Text = "Link1"
        '
        'Link2ToolStripMenuItem10
        '
        Me.Link2ToolStripMenuItem10.Name = "Link2ToolStripMenuItem10"
        Me.Link2ToolStripMenuItem10.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem10.Text = "Link2"
        '
        'ConflictToolStripMenuItem
        '
        Me.ConflictToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ConflictToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem9, Me.Link2ToolStripMenuItem9})
        Me.ConflictToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.ConflictToolStripMenuItem.Name = "ConflictToolStripMenuItem"
        Me.ConflictToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ConflictToolStripMenuItem.Text = "Beyond Conflict"
        '
        'Link1ToolStripMenuItem9
        '
        Me.Link1ToolStripMenuItem9.Name = "Link1ToolStripMenuItem9"
        Me.Link1ToolStripMenuItem9.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem9.Text = "Link1"
        '
        'Link2ToolStripMenuItem9
        '
        Me.Link2ToolStripMenuItem9.Name = "Link2ToolStripMenuItem9"
        Me.Link2ToolStripMenuItem9.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem9.Text = "Link2"
        '
        'TalibKweliToolStripMenuItem
        '
        Me.TalibKweliToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.TalibKweliToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EardrumToolStripMenuItem, Me.GuttaRainbowsToolStripMenuItem})
        Me.TalibKweliToolStripMenuItem.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TalibKweliToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.TalibKweliToolStripMenuItem.Name = "TalibKweliToolStripMenuItem"
        Me.TalibKweliToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.TalibKweliToolStripMenuItem.Text = "Talib Kweli"
        '
        'EardrumToolStripMenuItem
        '
        Me.EardrumToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.EardrumToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem11, Me.Link2ToolStripMenuItem11})
        Me.EardrumToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.EardrumToolStripMenuItem.Name = "EardrumToolStripMenuItem"
        Me.EardrumToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.EardrumToolStripMenuItem.Text = "Eardrum"
        '
        'Link1ToolStripMenuItem11
        '
        Me.Link1ToolStripMenuItem11.Name = "Link1ToolStripMenuItem11"
        Me.Link1ToolStripMenuItem11.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem11.Text = "Link1"
        '
        'Link2ToolStripMenuItem11
        '
        Me.Link2ToolStripMenuItem11.Name = "Link2ToolStripMenuItem11"
        Me.Link2ToolStripMenuItem11.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem11.Text = "Link2"
        '
        'GuttaRainbowsToolStripMenuItem
        '
        Me.GuttaRainbowsToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.GuttaRainbowsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem9})
        Me.GuttaRainbowsToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.GuttaRainbowsToolStripMenuItem.Name = "GuttaRainbowsToolStripMenuItem"
        Me.GuttaRainbowsToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.GuttaRainbowsToolStripMenuItem.Text = "Gutta Rainbows"
        '
        'PremiumLink1ToolStripMenuItem9
        '
        Me.PremiumLink1ToolStripMenuItem9.Name = "PremiumLink1ToolStripMenuItem9"
        Me.PremiumLink1ToolStripMenuItem9.Size = New System.Drawing.Size(164, 22)
        Me.PremiumLink1ToolStripMenuItem9.Text = "Premium Link1"
        '
        'AkirToolStripMenuItem
        '
        Me.AkirToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.AkirToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LegacyToolStripMenuItem})
        Me.AkirToolStripMenuItem.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AkirToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.AkirToolStripMenuItem.Name = "AkirToolStripMenuItem"
        Me.AkirToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.AkirToolStripMenuItem.Text = "Akir"
        '
        'LegacyToolStripMenuItem
        '
        Me.LegacyToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.LegacyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem19, Me.Link2ToolStripMenuItem19})
        Me.LegacyToolStripMenuItem.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LegacyToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.LegacyToolStripMenuItem.Name = "LegacyToolStripMenuItem"
        Me.LegacyToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.LegacyToolStripMenuItem.Text = "Legacy"
        '
        'Link1ToolStripMenuItem19
        '
        Me.Link1ToolStripMenuItem19.Name = "Link1ToolStripMenuItem19"
        Me.Link1ToolStripMenuItem19.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem19.Text = "Link1"
        '
        'Link2ToolStripMenuItem19
        '
        Me.Link2ToolStripMenuItem19.Name = "Link2ToolStripMenuItem19"
        Me.Link2ToolStripMenuItem19.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem19.Text = "Link2"
        '
        'ReflectionEternalToolStripMenuItem
        '
        Me.ReflectionEternalToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.ReflectionEternalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RevolutionsPerMinuteToolStripMenuItem})
        Me.ReflectionEternalToolStripMenuItem.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReflectionEternalToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.ReflectionEternalToolStripMenuItem.Name = "ReflectionEternalToolStripMenuItem"
        Me.ReflectionEternalToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ReflectionEternalToolStripMenuItem.Text = "Reflection Eternal"
        '
        'RevolutionsPerMinuteToolStripMenuItem
        '
        Me.RevolutionsPerMinuteToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.RevolutionsPerMinuteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem8, Me.Link2ToolStripMenuItem8})
        Me.RevolutionsPerMinuteToolStripMenuItem.Font = New System.Drawing.Font("SF Distant Galaxy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevolutionsPerMinuteToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.RevolutionsPerMinuteToolStripMenuItem.Name = "RevolutionsPerMinuteToolStripMenuItem"
        Me.RevolutionsPerMinuteToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.RevolutionsPerMinuteToolStripMenuItem.Text = "Revolutions Per Minute"
        '
        'Link1ToolStripMenuItem8
        '
        Me.Link1ToolStripMenuItem8.Name = "Link1ToolStripMenuItem8"
        Me.Link1ToolStripMenuItem8.Size = New System.Drawing.Size(110, 22)
        Me.Link1ToolStripMenuItem8.Text = "Link1"
        '
        'Link2ToolStripMenuItem8
        '
        Me.Link2ToolStripMenuItem8.Name = "Link2ToolStripMenuItem8"
        Me.Link2ToolStripMenuItem8.Size = New System.Drawing.Size(110, 22)
        Me.Link2ToolStripMenuItem8.Text = "Link2"
        '
        'CustomLinkToolStripMenuItem
        '
        Me.CustomLinkToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.CustomLinkToolStripMenuItem.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CustomLinkToolStripMenuItem.ForeColor = System.Drawing.Color.Lime
        Me.CustomLinkToolStripMenuItem.Name = "CustomLinkToolStripMenuItem"
        Me.CustomLinkToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.CustomLinkToolStripMenuItem.Text = "[Custom Link]"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.AutoSize = False
        Me.ToolStripDropDownButton2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripDropDownButton2.BackgroundImage = CType(resources.GetObject("ToolStripDropDownButton2.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AyumiHamasakiToolStripMenuItem, Me.KodaKumiToolStripMenuItem, Me.NamieAmuroToolStripMenuItem, Me.DoAsInfinityToolStripMenuItem, Me.ZweiToolStripMenuItem, Me.CapsuleToolStripMenuItem, Me.GacktToolStripMenuItem, Me.MikaNakashimaToolStripMenuItem, Me.YUIToolStripMenuItem, Me.KalfinaToolStripMenuItem, Me.CustomLinkToolStripMenuItem1})
        Me.ToolStripDropDownButton2.Font = New System.Drawing.Font("SF Distant Galaxy Alternate", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton2.ForeColor = System.Drawing.Color.Pink
        Me.ToolStripDropDownButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripDropDownButton2.Margin = New System.Windows.Forms.Padding(-2, 0, 0, 0)
        Me.ToolStripDropDownButton2.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ToolStripDropDownButton2.Padding = New System.Windows.Forms.Padding(2, 7, 7, 3)
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(30, 33)
        Me.ToolStripDropDownButton2.Text = "     "
        Me.ToolStripDropDownButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolStripDropDownButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripDropDownButton2.ToolTipText = "JPop"
        '
        'AyumiHamasakiToolStripMenuItem
        '
        Me.AyumiHamasakiToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.AyumiHamasakiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoveSongsToolStripMenuItem, Me.CrossroadsToolStripMenuItem, Me.RockNRollCircusToolStripMenuItem, Me.NextLevelToolStripMenuItem, Me.ACompleteAllSinglesToolStripMenuItem, Me.GuityToolStripMenuItem, Me.SecretToolStripMenuItem, Me.MissunderstoodToolStripMenuItem, Me.MyStoryToolStripMenuItem, Me.RainbowToolStripMenuItem, Me.IAmToolStripMenuItem, Me.DutyToolStripMenuItem, Me.LoveppearsToolStripMenuItem, Me.ASongForXXToolStripMenuItem1, Me.NothingFromNothingToolStripMenuItem})
        Me.AyumiHamasakiToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.AyumiHamasakiToolStripMenuItem.Name = "AyumiHamasakiToolStripMenuItem"
        Me.AyumiHamasakiToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AyumiHamasakiToolStripMenuItem.Text = "Ayumi Hamasaki"
        '
        'LoveSongsToolStripMenuItem
        '
        Me.LoveSongsToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.LoveSongsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem16, Me.Link2ToolStripMenuItem17})
        Me.LoveSongsToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.LoveSongsToolStripMenuItem.Name = "LoveSongsToolStripMenuItem"
        Me.LoveSongsToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.LoveSongsToolStripMenuItem.Text = "Love Songs"
        '
        'Link1ToolStripMenuItem16
        '
        Me.Link1ToolStripMenuItem16.Name = "Link1ToolStripMenuItem16"
        Me.Link1ToolStripMenuItem16.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem16.Text = "Link1"
        '
        'Link2ToolStripMenuItem17
        '
        Me.Link2ToolStripMenuItem17.Name = "Link2ToolStripMenuItem17"
        Me.Link2ToolStripMenuItem17.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem17.Text = "Link2"
        '
        'CrossroadsToolStripMenuItem
        '
        Me.CrossroadsToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CrossroadsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem15, Me.Link2ToolStripMenuItem16})
        Me.CrossroadsToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.CrossroadsToolStripMenuItem.Name = "CrossroadsToolStripMenuItem"
        Me.CrossroadsToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.CrossroadsToolStripMenuItem.Text = "Crossroads"
        '
        'Link1ToolStripMenuItem15
        '
        Me.Link1ToolStripMenuItem15.Name = "Link1ToolStripMenuItem15"
        Me.Link1ToolStripMenuItem15.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem15.Text = "Link1"
        '
        'Link2ToolStripMenuItem16
        '
        Me.Link2ToolStripMenuItem16.Name = "Link2ToolStripMenuItem16"
        Me.Link2ToolStripMenuItem16.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem16.Text = "Link2"
        '
        'RockNRollCircusToolStripMenuItem
        '
        Me.RockNRollCircusToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.RockNRollCircusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem31, Me.Link2ToolStripMenuItem15})
        Me.RockNRollCircusToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.RockNRollCircusToolStripMenuItem.Name = "RockNRollCircusToolStripMenuItem"
        Me.RockNRollCircusToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.RockNRollCircusToolStripMenuItem.Text = "Rock n' Roll Circus"
        '
        'Link1ToolStripMenuItem31
        '
        Me.Link1ToolStripMenuItem31.Enabled = False
        Me.Link1ToolStripMenuItem31.Name = "Link1ToolStripMenuItem31"
        Me.Link1ToolStripMenuItem31.ShowShortcutKeys = False
        Me.Link1ToolStripMenuItem31.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem31.Text = "Link1"
        '
        'Link2ToolStripMenuItem15
        '
        Me.Link2ToolStripMenuItem15.Name = "Link2ToolStripMenuItem15"
        Me.Link2ToolStripMenuItem15.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem15.Text = "Link2"
        '
        'NextLevelToolStripMenuItem
        '
        Me.NextLevelToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.NextLevelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem32, Me.Link2ToolStripMenuItem18})
        Me.NextLevelToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.NextLevelToolStripMenuItem.Name = "NextLevelToolStripMenuItem"
        Me.NextLevelToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.NextLevelToolStripMenuItem.Text = "Next Level"
        '
        'Link1ToolStripMenuItem32
        '
        Me.Link1ToolStripMenuItem32.Enabled = False
        Me.Link1ToolStripMenuItem32.Name = "Link1ToolStripMenuItem32"
        Me.Link1ToolStripMenuItem32.ShowShortcutKeys = False
        Me.Link1ToolStripMenuItem32.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem32.Text = "Link1"
        '
        'Link2ToolStripMenuItem18
        '
        Me.Link2ToolStripMenuItem18.Name = "Link2ToolStripMenuItem18"
        Me.Link2ToolStripMenuItem18.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem18.Text = "Link2"
        '
        'ACompleteAllSinglesToolStripMenuItem
        '
        Me.ACompleteAllSinglesToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ACompleteAllSinglesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem33, Me.Link2ToolStripMenuItem14})
        Me.ACompleteAllSinglesToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.ACompleteAllSinglesToolStripMenuItem.Name = "ACompleteAllSinglesToolStripMenuItem"
        Me.ACompleteAllSinglesToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ACompleteAllSinglesToolStripMenuItem.Text = "A Complete: All Singles"
        '
        'Link1ToolStripMenuItem33
        '
        Me.Link1ToolStripMenuItem33.Enabled = False
        Me.Link1ToolStripMenuItem33.Name = "Link1ToolStripMenuItem33"
        Me.Link1ToolStripMenuItem33.ShowShortcutKeys = False
        Me.Link1ToolStripMenuItem33.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem33.Text = "Link1"
        '
        'Link2ToolStripMenuItem14
        '
        Me.Link2ToolStripMenuItem14.Name = "Link2ToolStripMenuItem14"
        Me.Link2ToolStripMenuItem14.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem14.Text = "Link2"
        '
        'GuityToolStripMenuItem
        '
        Me.GuityToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.GuityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem35, Me.Link2ToolStripMenuItem20})
        Me.GuityToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.GuityToolStripMenuItem.Name = "GuityToolStripMenuItem"
        Me.GuityToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.GuityToolStripMenuItem.Text = "Guilty"
        '
        'Link1ToolStripMenuItem35
        '
        Me.Link1ToolStripMenuItem35.Enabled = False
        Me.Link1ToolStripMenuItem35.Name = "Link1ToolStripMenuItem35"
        Me.Link1ToolStripMenuItem35.ShowShortcutKeys = False
        Me.Link1ToolStripMenuItem35.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem35.Text = "Link1"
        '
        'Link2ToolStripMenuItem20
        '
        Me.Link2ToolStripMenuItem20.Name = "Link2ToolStripMenuItem20"
        Me.Link2ToolStripMenuItem20.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem20.Text = "Link2"
        '
        'SecretToolStripMenuItem
        '
        Me.SecretToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.SecretToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem34, Me.Link2ToolStripMenuItem21})
        Me.SecretToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.SecretToolStripMenuItem.Name = "SecretToolStripMenuItem"
        Me.SecretToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.SecretToolStripMenuItem.Text = "Secret"
        '
        'Link1ToolStripMenuItem34
        '
        Me.Link1ToolStripMenuItem34.Enabled = False
        Me.Link1ToolStripMenuItem34.Name = "Link1ToolStripMenuItem34"
        Me.Link1ToolStripMenuItem34.ShowShortcutKeys = False
        Me.Link1ToolStripMenuItem34.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem34.Text = "Link1"
        '
        'Link2ToolStripMenuItem21
        '
        Me.Link2ToolStripMenuItem21.Name = "Link2ToolStripMenuItem21"
        Me.Link2ToolStripMenuItem21.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem21.Text = "Link2"
        '
        'MissunderstoodToolStripMenuItem
        '
        Me.MissunderstoodToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.MissunderstoodToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem30, Me.Link2ToolStripMenuItem22})
        Me.MissunderstoodToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.MissunderstoodToolStripMenuItem.Name = "MissunderstoodToolStripMenuItem"
        Me.MissunderstoodToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.MissunderstoodToolStripMenuItem.Text = "(Miss)understood"
        '
        'Link1ToolStripMenuItem30
        '
        Me.Link1ToolStripMenuItem30.Enabled = False
        Me.Link1ToolStripMenuItem30.Name = "Link1ToolStripMenuItem30"
        Me.Link1ToolStripMenuItem30.ShowShortcutKeys = False
        Me.Link1ToolStripMenuItem30.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem30.Text = "Link1"
        '
        'Link2ToolStripMenuItem22
        '
        Me.Link2ToolStripMenuItem22.Name = "Link2ToolStripMenuItem22"
        Me.Link2ToolStripMenuItem22.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem22.Text = "Link2"
        '
        'MyStoryToolStripMenuItem
        '
        Me.MyStoryToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.MyStoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem14, Me.Link2ToolStripMenuItem23})
        Me.MyStoryToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.MyStoryToolStripMenuItem.Name = "MyStoryToolStripMenuItem"
        Me.MyStoryToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.MyStoryToolStripMenuItem.Text = "My Story"
        '
        'Link1ToolStripMenuItem14
        '
        Me.Link1ToolStripMenuItem14.Name = "Link1ToolStripMenuItem14"
        Me.Link1ToolStripMenuItem14.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem14.Text = "Link1"
        '
        'Link2ToolStripMenuItem23
        '
        Me.Link2ToolStripMenuItem23.Name = "Link2ToolStripMenuItem23"
        Me.Link2ToolStripMenuItem23.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem23.Text = "Link2"
        '
        'RainbowToolStripMenuItem
        '
        Me.RainbowToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.RainbowToolStripMenuItem.Enabled = False
        Me.RainbowToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.RainbowToolStripMenuItem.Name = "RainbowToolStripMenuItem"
        Me.RainbowToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.RainbowToolStripMenuItem.Text = "Rainbow*"
        '
        'IAmToolStripMenuItem
        '
        Me.IAmToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.IAmToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem3})
        Me.IAmToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.IAmToolStripMenuItem.Name = "IAmToolStripMenuItem"
        Me.IAmToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.IAmToolStripMenuItem.Text = "I am..."
        '
        'PremiumLink1ToolStripMenuItem3
        '
        Me.PremiumLink1ToolStripMenuItem3.Name = "PremiumLink1ToolStripMenuItem3"
        Me.PremiumLink1ToolStripMenuItem3.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLink1ToolStripMenuItem3.Text = "Premium Link1"
        '
        'DutyToolStripMenuItem
        '
        Me.DutyToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.DutyToolStripMenuItem.Enabled = False
        Me.DutyToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.DutyToolStripMenuItem.Name = "DutyToolStripMenuItem"
        Me.DutyToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.DutyToolStripMenuItem.Text = "Duty*"
        '
        'LoveppearsToolStripMenuItem
        '
        Me.LoveppearsToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.LoveppearsToolStripMenuItem.Enabled = False
        Me.LoveppearsToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.LoveppearsToolStripMenuItem.Name = "LoveppearsToolStripMenuItem"
        Me.LoveppearsToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.LoveppearsToolStripMenuItem.Text = "Loveppears*"
        '
        'ASongForXXToolStripMenuItem1
        '
        Me.ASongForXXToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.ASongForXXToolStripMenuItem1.Enabled = False
        Me.ASongForXXToolStripMenuItem1.ForeColor = System.Drawing.Color.Pink
        Me.ASongForXXToolStripMenuItem1.Name = "ASongForXXToolStripMenuItem1"
        Me.ASongForXXToolStripMenuItem1.Size = New System.Drawing.Size(259, 22)
        Me.ASongForXXToolStripMenuItem1.Text = "A Song For XX*"
        '
        'NothingFromNothingToolStripMenuItem
        '
        Me.NothingFromNothingToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.NothingFromNothingToolStripMenuItem.Enabled = False
        Me.NothingFromNothingToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.NothingFromNothingToolStripMenuItem.Name = "NothingFromNothingToolStripMenuItem"
        Me.NothingFromNothingToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.NothingFromNothingToolStripMenuItem.Text = "Nothing From Nothing*"
        '
        'KodaKumiToolStripMenuItem
        '
        Me.KodaKumiToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.KodaKumiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DejavuToolStripMenuItem, Me.UniverseToolStripMenuItem, Me.ThirdBestToolStripMenuItem})
        Me.KodaKumiToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.KodaKumiToolStripMenuItem.Name = "KodaKumiToolStripMenuItem"
        Me.KodaKumiToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.KodaKumiToolStripMenuItem.Text = "Koda Kumi"
        '
        'DejavuToolStripMenuItem
        '
        Me.DejavuToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.DejavuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem25, Me.Link2ToolStripMenuItem24})
        Me.DejavuToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.DejavuToolStripMenuItem.Name = "DejavuToolStripMenuItem"
        Me.DejavuToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.DejavuToolStripMenuItem.Text = "Dejavu"
        '
        'Link1ToolStripMenuItem25
        '
        Me.Link1ToolStripMenuItem25.Name = "Link1ToolStripMenuItem25"
        Me.Link1ToolStripMenuItem25.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem25.Text = "Link1"
        '
        'Link2ToolStripMenuItem24
        '
        Me.Link2ToolStripMenuItem24.Name = "Link2ToolStripMenuItem24"
        Me.Link2ToolStripMenuItem24.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem24.Text = "Link2"
        '
        'UniverseToolStripMenuItem
        '
        Me.UniverseToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.UniverseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem24, Me.Link2ToolStripMenuItem25})
        Me.UniverseToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.UniverseToolStripMenuItem.Name = "UniverseToolStripMenuItem"
        Me.UniverseToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.UniverseToolStripMenuItem.Text = "Universe"
        '
        'Link1ToolStripMenuItem24
        '
        Me.Link1ToolStripMenuItem24.Name = "Link1ToolStripMenuItem24"
        Me.Link1ToolStripMenuItem24.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem24.Text = "Link1"
        '
        'Link2ToolStripMenuItem25
        '
        Me.Link2ToolStripMenuItem25.Name = "Link2ToolStripMenuItem25"
        Me.Link2ToolStripMenuItem25.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem25.Text = "Link2"
        '
        'ThirdBestToolStripMenuItem
        '
        Me.ThirdBestToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ThirdBestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem23, Me.Link2ToolStripMenuItem26})
        Me.ThirdBestToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.ThirdBestToolStripMenuItem.Name = "ThirdBestToolStripMenuItem"
        Me.ThirdBestToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ThirdBestToolStripMenuItem.Text = "Third Best"
        '
        'Link1ToolStripMenuItem23
        '
        Me.Link1ToolStripMenuItem23.Name = "Link1ToolStripMenuItem23"
        Me.Link1ToolStripMenuItem23.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem23.Text = "Link1"
        '
        'Link2ToolStripMenuItem26
        '
        Me.Link2ToolStripMenuItem26.Name = "Link2ToolStripMenuItem26"
        Me.Link2ToolStripMenuItem26.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem26.Text = "Link2"
        '
        'NamieAmuroToolStripMenuItem
        '
        Me.NamieAmuroToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.NamieAmuroToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FuturePastToolStripMenuItem})
        Me.NamieAmuroToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.NamieAmuroToolStripMenuItem.Name = "NamieAmuroToolStripMenuItem"
        Me.NamieAmuroToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.NamieAmuroToolStripMenuItem.Text = "Namie Amuro"
        '
        'FuturePastToolStripMenuItem
        '
        Me.FuturePastToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.FuturePastToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem4})
        Me.FuturePastToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.FuturePastToolStripMenuItem.Name = "FuturePastToolStripMenuItem"
        Me.FuturePastToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.FuturePastToolStripMenuItem.Text = "Future<Past"
        '
        'PremiumLink1ToolStripMenuItem4
        '
        Me.PremiumLink1ToolStripMenuItem4.Name = "PremiumLink1ToolStripMenuItem4"
        Me.PremiumLink1ToolStripMenuItem4.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLink1ToolStripMenuItem4.Text = "Premium Link1"
        '
        'DoAsInfinityToolStripMenuItem
        '
        Me.DoAsInfinityToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.DoAsInfinityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EightToolStripMenuItem, Me.TrueToolStripMenuItem})
        Me.DoAsInfinityToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.DoAsInfinityToolStripMenuItem.Name = "DoAsInfinityToolStripMenuItem"
        Me.DoAsInfinityToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.DoAsInfinityToolStripMenuItem.Text = "Do As Infinity"
        '
        'EightToolStripMenuItem
        '
        Me.EightToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.EightToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem2})
        Me.EightToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.EightToolStripMenuItem.Name = "EightToolStripMenuItem"
        Me.EightToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.EightToolStripMenuItem.Text = "Eight"
        '
        'PremiumLink1ToolStripMenuItem2
        '
        Me.PremiumLink1ToolStripMenuItem2.Name = "PremiumLink1ToolStripMenuItem2"
        Me.PremiumLink1ToolStripMenuItem2.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLink1ToolStripMenuItem2.Text = "Premium Link1"
        '
        'TrueToolStripMenuItem
        '
        Me.TrueToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.TrueToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLinkToolStripMenuItem})
        Me.TrueToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.TrueToolStripMenuItem.Name = "TrueToolStripMenuItem"
        Me.TrueToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.TrueToolStripMenuItem.Text = "True"
        '
        'PremiumLinkToolStripMenuItem
        '
        Me.PremiumLinkToolStripMenuItem.Name = "PremiumLinkToolStripMenuItem"
        Me.PremiumLinkToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLinkToolStripMenuItem.Text = "Premium Link1"
        '
        'ZweiToolStripMenuItem
        '
        Me.ZweiToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ZweiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KoyubiNoParadoxToolStripMenuItem, Me.DistanceToolStripMenuItem, Me.ZetaToolStripMenuItem, Me.PrettyQueenToolStripMenuItem})
        Me.ZweiToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.ZweiToolStripMenuItem.Name = "ZweiToolStripMenuItem"
        Me.ZweiToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ZweiToolStripMenuItem.Text = "Zwei"
        '
        'KoyubiNoParadoxToolStripMenuItem
        '
        Me.KoyubiNoParadoxToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.KoyubiNoParadoxToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem28, Me.Link2ToolStripMenuItem30})
        Me.KoyubiNoParadoxToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.KoyubiNoParadoxToolStripMenuItem.Name = "KoyubiNoParadoxToolStripMenuItem"
        Me.KoyubiNoParadoxToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.KoyubiNoParadoxToolStripMenuItem.Text = "Koyubi no Paradox"
        '
        'Link1ToolStripMenuItem28
        '
        Me.Link1ToolStripMenuItem28.Enabled = False
        Me.Link1ToolStripMenuItem28.Name = "Link1ToolStripMenuItem28"
        Me.Link1ToolStripMenuItem28.ShowShortcutKeys = False
        Me.Link1ToolStripMenuItem28.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem28.Text = "Link1"
        '
        'Link2ToolStripMenuItem30
        '
        Me.Link2ToolStripMenuItem30.Name = "Link2ToolStripMenuItem30"
        Me.Link2ToolStripMenuItem30.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem30.Text = "Link2"
        '
        'DistanceToolStripMenuItem
        '
        Me.DistanceToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.DistanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem29, Me.Link2ToolStripMenuItem29})
        Me.DistanceToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.DistanceToolStripMenuItem.Name = "DistanceToolStripMenuItem"
        Me.DistanceToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.DistanceToolStripMenuItem.Text = "Distance"
        '
        'Link1ToolStripMenuItem29
        '
        Me.Link1ToolStripMenuItem29.Enabled = False
        Me.Link1ToolStripMenuItem29.Name = "Link1ToolStripMenuItem29"
        Me.Link1ToolStripMenuItem29.ShowShortcutKeys = False
        Me.Link1ToolStripMenuItem29.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem29.Text = "Link1"
        '
        'Link2ToolStripMenuItem29
        '
        Me.Link2ToolStripMenuItem29.Name = "Link2ToolStripMenuItem29"
        Me.Link2ToolStripMenuItem29.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem29.Text = "Link2"
        '
        'ZetaToolStripMenuItem
        '
        Me.ZetaToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ZetaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem27, Me.Link2ToolStripMenuItem28})
        Me.ZetaToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.ZetaToolStripMenuItem.Name = "ZetaToolStripMenuItem"
        Me.ZetaToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.ZetaToolStripMenuItem.Text = "Zeta"
        '
        'Link1ToolStripMenuItem27
        '
        Me.Link1ToolStripMenuItem27.Enabled = False
        Me.Link1ToolStripMenuItem27.Name = "Link1ToolStripMenuItem27"
        Me.Link1ToolStripMenuItem27.ShowShortcutKeys = False
        Me.Link1ToolStripMenuItem27.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem27.Text = "Link1"
        '
        'Link2ToolStripMenuItem28
        '
        Me.Link2ToolStripMenuItem28.Name = "Link2ToolStripMenuItem28"
        Me.Link2ToolStripMenuItem28.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem28.Text = "Link2"
        '
        'PrettyQueenToolStripMenuItem
        '
        Me.PrettyQueenToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.PrettyQueenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem26, Me.Link2ToolStripMenuItem27})
        Me.PrettyQueenToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.PrettyQueenToolStripMenuItem.Name = "PrettyQueenToolStripMenuItem"
        Me.PrettyQueenToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.PrettyQueenToolStripMenuItem.Text = "Pretty Queen"
        '
        'Link1ToolStripMenuItem26
        '
        Me.Link1ToolStripMenuItem26.Enabled = False
        Me.Link1ToolStripMenuItem26.Name = "Link1ToolStripMenuItem26"
        Me.Link1ToolStripMenuItem26.ShowShortcutKeys = False
        Me.Link1ToolStripMenuItem26.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem26.Text = "Link1"
        '
        'Link2ToolStripMenuItem27
        '
        Me.Link2ToolStripMenuItem27.Name = "Link2ToolStripMenuItem27"
        Me.Link2ToolStripMenuItem27.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem27.Text = "Link2"
        '
        'CapsuleToolStripMenuItem
        '
        Me.CapsuleToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CapsuleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PLAYERToolStripMenuItem, Me.SugarlessGirlToolStripMenuItem})
        Me.CapsuleToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.CapsuleToolStripMenuItem.Name = "CapsuleToolStripMenuItem"
        Me.CapsuleToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CapsuleToolStripMenuItem.Text = "Capsule"
        '
        'PLAYERToolStripMenuItem
        '
        Me.PLAYERToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.PLAYERToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem1})
        Me.PLAYERToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.PLAYERToolStripMenuItem.Name = "PLAYERToolStripMenuItem"
        Me.PLAYERToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PLAYERToolStripMenuItem.Text = "PLAYER"
        '
        'PremiumLink1ToolStripMenuItem1
        '
        Me.PremiumLink1ToolStripMenuItem1.Name = "PremiumLink1ToolStripMenuItem1"
        Me.PremiumLink1ToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLink1ToolStripMenuItem1.Text = "Premium Link1"
        '
        'SugarlessGirlToolStripMenuItem
        '
        Me.SugarlessGirlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem10})
        Me.SugarlessGirlToolStripMenuItem.Name = "SugarlessGirlToolStripMenuItem"
        Me.SugarlessGirlToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SugarlessGirlToolStripMenuItem.Text = "Sugarless Girl"
        '
        'PremiumLink1ToolStripMenuItem10
        '
        Me.PremiumLink1ToolStripMenuItem10.Name = "PremiumLink1ToolStripMenuItem10"
        Me.PremiumLink1ToolStripMenuItem10.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLink1ToolStripMenuItem10.Text = "Premium Link1"
        '
        'GacktToolStripMenuItem
        '
        Me.GacktToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.GacktToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CrescentToolStripMenuItem})
        Me.GacktToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.GacktToolStripMenuItem.Name = "GacktToolStripMenuItem"
        Me.GacktToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.GacktToolStripMenuItem.Text = "Gackt"
        '
        'CrescentToolStripMenuItem
        '
        Me.CrescentToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CrescentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem13, Me.Link2ToolStripMenuItem31})
        Me.CrescentToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.CrescentToolStripMenuItem.Name = "CrescentToolStripMenuItem"
        Me.CrescentToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.CrescentToolStripMenuItem.Text = "Crescent"
        '
        'Link1ToolStripMenuItem13
        '
        Me.Link1ToolStripMenuItem13.Enabled = False
        Me.Link1ToolStripMenuItem13.Name = "Link1ToolStripMenuItem13"
        Me.Link1ToolStripMenuItem13.ShowShortcutKeys = False
        Me.Link1ToolStripMenuItem13.Size = New System.Drawing.Size(116, 22)
        Me.Link1ToolStripMenuItem13.Text = "Link1"
        '
        'Link2ToolStripMenuItem31
        '
        Me.Link2ToolStripMenuItem31.Name = "Link2ToolStripMenuItem31"
        Me.Link2ToolStripMenuItem31.Size = New System.Drawing.Size(116, 22)
        Me.Link2ToolStripMenuItem31.Text = "Link2"
        '
        'MikaNakashimaToolStripMenuItem
        '
        Me.MikaNakashimaToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.MikaNakashimaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrueToolStripMenuItem1})
        Me.MikaNakashimaToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.MikaNakashimaToolStripMenuItem.Name = "MikaNakashimaToolStripMenuItem"
        Me.MikaNakashimaToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.MikaNakashimaToolStripMenuItem.Text = "Mika Nakashima"
        '
        'TrueToolStripMenuItem1
        '
        Me.TrueToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ControlText
        Me.TrueToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLinkToolStripMenuItem1})
        Me.TrueToolStripMenuItem1.ForeColor = System.Drawing.Color.Pink
        Me.TrueToolStripMenuItem1.Name = "TrueToolStripMenuItem1"
        Me.TrueToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.TrueToolStripMenuItem1.Text = "True"
        '
        'PremiumLinkToolStripMenuItem1
        '
        Me.PremiumLinkToolStripMenuItem1.Name = "PremiumLinkToolStripMenuItem1"
        Me.PremiumLinkToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLinkToolStripMenuItem1.Text = "Premium Link1"
        '
        'YUIToolStripMenuItem
        '
        Me.YUIToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.YUIToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HolidaysInTheSunToolStripMenuItem, Me.ILovedYesterdayToolStripMenuItem, Me.CantBuyMyLoveToolStripMenuItem, Me.FromMeToYouToolStripMenuItem})
        Me.YUIToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.YUIToolStripMenuItem.Name = "YUIToolStripMenuItem"
        Me.YUIToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.YUIToolStripMenuItem.Text = "YUI"
        '
        'HolidaysInTheSunToolStripMenuItem
        '
        Me.HolidaysInTheSunToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.HolidaysInTheSunToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem6})
        Me.HolidaysInTheSunToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.HolidaysInTheSunToolStripMenuItem.Name = "HolidaysInTheSunToolStripMenuItem"
        Me.HolidaysInTheSunToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.HolidaysInTheSunToolStripMenuItem.Text = "Holidays In The Sun"
        '
        'PremiumLink1ToolStripMenuItem6
        '
        Me.PremiumLink1ToolStripMenuItem6.Name = "PremiumLink1ToolStripMenuItem6"
        Me.PremiumLink1ToolStripMenuItem6.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLink1ToolStripMenuItem6.Text = "Premium Link1"
        '
        'ILovedYesterdayToolStripMenuItem
        '
        Me.ILovedYesterdayToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ILovedYesterdayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem8})
        Me.ILovedYesterdayToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.ILovedYesterdayToolStripMenuItem.Name = "ILovedYesterdayToolStripMenuItem"
        Me.ILovedYesterdayToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.ILovedYesterdayToolStripMenuItem.Text = "I Loved Yesterday"
        '
        'PremiumLink1ToolStripMenuItem8
        '
        Me.PremiumLink1ToolStripMenuItem8.Name = "PremiumLink1ToolStripMenuItem8"
        Me.PremiumLink1ToolStripMenuItem8.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLink1ToolStripMenuItem8.Text = "Premium Link1"
        '
        'CantBuyMyLoveToolStripMenuItem
        '
        Me.CantBuyMyLoveToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CantBuyMyLoveToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem7})
        Me.CantBuyMyLoveToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.CantBuyMyLoveToolStripMenuItem.Name = "CantBuyMyLoveToolStripMenuItem"
        Me.CantBuyMyLoveToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.CantBuyMyLoveToolStripMenuItem.Text = "Can't Buy My Love"
        '
        'PremiumLink1ToolStripMenuItem7
        '
        Me.PremiumLink1ToolStripMenuItem7.Name = "PremiumLink1ToolStripMenuItem7"
        Me.PremiumLink1ToolStripMenuItem7.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLink1ToolStripMenuItem7.Text = "Premium Link1"
        '
        'FromMeToYouToolStripMenuItem
        '
        Me.FromMeToYouToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.FromMeToYouToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem5})
        Me.FromMeToYouToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.FromMeToYouToolStripMenuItem.Name = "FromMeToYouToolStripMenuItem"
        Me.FromMeToYouToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.FromMeToYouToolStripMenuItem.Text = "From Me To You"
        '
        'PremiumLink1ToolStripMenuItem5
        '
        Me.PremiumLink1ToolStripMenuItem5.Name = "PremiumLink1ToolStripMenuItem5"
        Me.PremiumLink1ToolStripMenuItem5.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLink1ToolStripMenuItem5.Text = "Premium Link1"
        '
        'KalfinaToolStripMenuItem
        '
        Me.KalfinaToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.KalfinaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeventhHeavenToolStripMenuItem, Me.RedMoonToolStripMenuItem})
        Me.KalfinaToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.KalfinaToolStripMenuItem.Name = "KalfinaToolStripMenuItem"
        Me.KalfinaToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.KalfinaToolStripMenuItem.Text = "Kalfina"
        '
        'SeventhHeavenToolStripMenuItem
        '
        Me.SeventhHeavenToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.SeventhHeavenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem11})
        Me.SeventhHeavenToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.SeventhHeavenToolStripMenuItem.Name = "SeventhHeavenToolStripMenuItem"
        Me.SeventhHeavenToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SeventhHeavenToolStripMenuItem.Text = "Seventh Heaven"
        '
        'PremiumLink1ToolStripMenuItem11
        '
        Me.PremiumLink1ToolStripMenuItem11.Name = "PremiumLink1ToolStripMenuItem11"
        Me.PremiumLink1ToolStripMenuItem11.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLink1ToolStripMenuItem11.Text = "Premium Link1"
        '
        'RedMoonToolStripMenuItem
        '
        Me.RedMoonToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlText
        Me.RedMoonToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PremiumLink1ToolStripMenuItem12})
        Me.RedMoonToolStripMenuItem.ForeColor = System.Drawing.Color.Pink
        Me.RedMoonToolStripMenuItem.Name = "RedMoonToolStripMenuItem"
        Me.RedMoonToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.RedMoonToolStripMenuItem.Text = "Red Moon"
        '
        'PremiumLink1ToolStripMenuItem12
        '
        Me.PremiumLink1ToolStripMenuItem12.Name = "PremiumLink1ToolStripMenuItem12"
        Me.PremiumLink1ToolStripMenuItem12.Size = New System.Drawing.Size(178, 22)
        Me.PremiumLink1ToolStripMenuItem12.Text = "Premium Link1"
        '
        'CustomLinkToolStripMenuItem1
        '
        Me.CustomLinkToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ControlText
        Me.CustomLinkToolStripMenuItem1.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLinkToolStripMenuItem1.ForeColor = System.Drawing.Color.Lime
        Me.CustomLinkToolStripMenuItem1.Name = "CustomLinkToolStripMenuItem1"
        Me.CustomLinkToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.CustomLinkToolStripMenuItem1.Text = "[Custom Link]"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = False
        Me.ToolStripButton1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton1.BackgroundImage = CType(resources.GetObject("ToolStripButton1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Font = New System.Drawing.Font("SF Distant Galaxy", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ToolStripButton1.Size = New System.Drawing.Size(130, 32)
        Me.ToolStripButton1.Text = "About Phree Str33mz"
        Me.ToolStripButton1.ToolTipText = "About Phree Str33mz"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.AutoSize = False
        Me.ToolStripButton3.AutoToolTip = False
        Me.ToolStripButton3.BackgroundImage = CType(resources.GetObject("ToolStripButton3.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(30, 33)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.AutoSize = False
        Me.ToolStripButton7.BackgroundImage = My.Resources.Resources.XNOFULLSCN
        Me.ToolStripButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(30, 29)
        Me.ToolStripButton7.Text = "Unavaliable"
        Me.ToolStripButton7.Visible = False
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.AutoSize = False
        Me.ToolStripButton2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton2.BackgroundImage = My.Resources.Resources.FULLSCN
        Me.ToolStripButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripButton2.MergeIndex = -2
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(30, 29)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Full Screen"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.AutoSize = False
        Me.ToolStripButton4.BackgroundImage = My.Resources.Resources.NOSCRN
        Me.ToolStripButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(30, 29)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "No Screen"
        Me.ToolStripButton4.Visible = False
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.AutoSize = False
        Me.ToolStripButton5.BackgroundImage = My.Resources.Resources.Compress
        Me.ToolStripButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(30, 29)
        Me.ToolStripButton5.Text = "Compress Player"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.AutoSize = False
        Me.ToolStripButton6.BackgroundImage = My.Resources.Resources.Expand
        Me.ToolStripButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(30, 29)
        Me.ToolStripButton6.Text = "Expand Player"
        Me.ToolStripButton6.Visible = False
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.AutoSize = False
        Me.ToolStripButton8.BackgroundImage = My.Resources.Resources.XNOCompress
        Me.ToolStripButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(30, 29)
        Me.ToolStripButton8.Text = "Unavailable"
        Me.ToolStripButton8.Visible = False
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.AutoSize = False
        Me.ToolStripButton10.BackgroundImage = My.Resources.Resources.XPSCHAT1
        Me.ToolStripButton10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(25, 29)
        Me.ToolStripButton10.Text = "ToolStripButton9"
        Me.ToolStripButton10.ToolTipText = "Chat Currently Enabled"
        Me.ToolStripButton10.Visible = False
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.AutoSize = False
        Me.ToolStripButton9.BackgroundImage = My.Resources.Resources.PSCHAT
        Me.ToolStripButton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(25, 29)
        Me.ToolStripButton9.Text = "Enable Chat"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ControlText
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Lime
        Me.TextBox1.Location = New System.Drawing.Point(124, 178)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(216, 21)
        Me.TextBox1.TabIndex = 19
        Me.TextBox1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(419, 175)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ControlText
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Lime
        Me.TextBox2.Location = New System.Drawing.Point(124, 205)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(216, 21)
        Me.TextBox2.TabIndex = 21
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ControlText
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Lime
        Me.TextBox3.Location = New System.Drawing.Point(124, 232)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(216, 21)
        Me.TextBox3.TabIndex = 22
        Me.TextBox3.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(14, 351)
        Me.AxWindowsMediaPlayer1.MaximumSize = New System.Drawing.Size(494, 404)
        Me.AxWindowsMediaPlayer1.MinimumSize = New System.Drawing.Size(2, 2)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(386, 64)
        Me.AxWindowsMediaPlayer1.TabIndex = 5
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.Loaingcodecs
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox6.Location = New System.Drawing.Point(1, 3)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(499, 424)
        Me.PictureBox6.TabIndex = 24
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.PSBorder5
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(5, 141)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(494, 33)
        Me.PictureBox5.TabIndex = 23
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Black
        Me.Button5.BackgroundImage = My.Resources.Resources.hlpnew
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(449, 63)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(30, 28)
        Me.Button5.TabIndex = 18
        Me.Button5.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(6, 31)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(185, 31)
        Me.PictureBox4.TabIndex = 16
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(37, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(347, 26)
        Me.PictureBox3.TabIndex = 15
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(446, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(39, 26)
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ControlText
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Orange
        Me.Button1.Location = New System.Drawing.Point(414, 358)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 27)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Silver
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-14, -8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(535, 449)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(-16, -15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 0
        '
        'Form1
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(502, 428)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(502, 455)
        Me.MinimumSize = New System.Drawing.Size(502, 100)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Phree Str33mz Media Player"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
