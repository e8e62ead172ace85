<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits DevComponents.DotNetBar.Office2007Form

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.PageSlider2 = New DevComponents.DotNetBar.Controls.PageSlider()
        Me.BubbleBar2 = New DevComponents.DotNetBar.BubbleBar()
        Me.BubbleBarTab2 = New DevComponents.DotNetBar.BubbleBarTab(Me.components)
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.InsertColour = New DevComponents.DotNetBar.ButtonX()
        Me.InsertID = New DevComponents.DotNetBar.ButtonX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.alarm = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.doorlock = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.fspawn = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.colour2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.colour1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ModelID = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.InsertCoords = New DevComponents.DotNetBar.ButtonX()
        Me.posy = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.angle = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.posx = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.posz = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ScriptName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GeraScrpt = New DevComponents.DotNetBar.ButtonX()
        Me.BubbleButton4 = New DevComponents.DotNetBar.BubbleButton()
        Me.BubbleButton5 = New DevComponents.DotNetBar.BubbleButton()
        Me.BubbleButton6 = New DevComponents.DotNetBar.BubbleButton()
        Me.PanelEx2.SuspendLayout()
        CType(Me.BubbleBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx3.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(0, Byte), Integer)))
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.PageSlider2)
        Me.PanelEx2.Location = New System.Drawing.Point(8, 8)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(200, 100)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 0
        '
        'PageSlider2
        '
        Me.PageSlider2.AnimationTime = 250
        Me.PageSlider2.Location = New System.Drawing.Point(29, 83)
        Me.PageSlider2.Name = "PageSlider2"
        Me.PageSlider2.Size = New System.Drawing.Size(300, 200)
        Me.PageSlider2.TabIndex = 1
        Me.PageSlider2.Text = "PageSlider2"
        '
        'BubbleBar2
        '
        Me.BubbleBar2.Alignment = DevComponents.DotNetBar.eBubbleButtonAlignment.Bottom
        Me.BubbleBar2.AntiAlias = True
        Me.BubbleBar2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BubbleBar2.ButtonBackAreaStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BubbleBar2.ButtonBackAreaStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBar2.ButtonBackAreaStyle.BorderBottomWidth = 1
        Me.BubbleBar2.ButtonBackAreaStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.BubbleBar2.ButtonBackAreaStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBar2.ButtonBackAreaStyle.BorderLeftWidth = 1
        Me.BubbleBar2.ButtonBackAreaStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBar2.ButtonBackAreaStyle.BorderRightWidth = 1
        Me.BubbleBar2.ButtonBackAreaStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBar2.ButtonBackAreaStyle.BorderTopWidth = 1
        Me.BubbleBar2.ButtonBackAreaStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BubbleBar2.ButtonBackAreaStyle.PaddingBottom = 3
        Me.BubbleBar2.ButtonBackAreaStyle.PaddingLeft = 3
        Me.BubbleBar2.ButtonBackAreaStyle.PaddingRight = 3
        Me.BubbleBar2.ButtonBackAreaStyle.PaddingTop = 3
        Me.BubbleBar2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BubbleBar2.ImageSizeNormal = New System.Drawing.Size(24, 24)
        Me.BubbleBar2.Location = New System.Drawing.Point(0, 335)
        Me.BubbleBar2.MouseOverTabColors.BorderColor = System.Drawing.SystemColors.Highlight
        Me.BubbleBar2.Name = "BubbleBar2"
        Me.BubbleBar2.SelectedTabColors.BorderColor = System.Drawing.Color.Black
        Me.BubbleBar2.Size = New System.Drawing.Size(389, 33)
        Me.BubbleBar2.TabIndex = 0
        '
        'BubbleBarTab2
        '
        Me.BubbleBarTab2.DarkBorderColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BubbleBarTab2.LightBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BubbleBarTab2.Name = "BubbleBarTab2"
        Me.BubbleBarTab2.Text = ""
        Me.BubbleBarTab2.TextColor = System.Drawing.Color.Black
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.ButtonX1)
        Me.PanelEx3.Controls.Add(Me.GroupPanel2)
        Me.PanelEx3.Controls.Add(Me.GroupPanel1)
        Me.PanelEx3.Controls.Add(Me.ReflectionLabel1)
        Me.PanelEx3.Controls.Add(Me.LabelX1)
        Me.PanelEx3.Controls.Add(Me.ScriptName)
        Me.PanelEx3.Controls.Add(Me.GeraScrpt)
        Me.PanelEx3.Location = New System.Drawing.Point(6, 8)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(565, 372)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 0
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(482, 5)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.ButtonX1.TabIndex = 10
        Me.ButtonX1.Text = "About"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.InsertColour)
        Me.GroupPanel2.Controls.Add(Me.InsertID)
        Me.GroupPanel2.Controls.Add(Me.Label3)
        Me.GroupPanel2.Controls.Add(Me.Label2)
        Me.GroupPanel2.Controls.Add(Me.Label1)
        Me.GroupPanel2.Controls.Add(Me.alarm)
        Me.GroupPanel2.Controls.Add(Me.doorlock)
        Me.GroupPanel2.Controls.Add(Me.fspawn)
        Me.GroupPanel2.Controls.Add(Me.colour2)
        Me.GroupPanel2.Controls.Add(Me.colour1)
        Me.GroupPanel2.Controls.Add(Me.PictureBox1)
        Me.GroupPanel2.Controls.Add(Me.ModelID)
        Me.GroupPanel2.Location = New System.Drawing.Point(4, 134)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(546, 209)
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 9
        Me.GroupPanel2.Text = "Propiedades do Veiculo"
        '
        'InsertColour
        '
        Me.InsertColour.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.InsertColour.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.InsertColour.Location = New System.Drawing.Point(197, 165)
        Me.InsertColour.Name = "InsertColour"
        Me.InsertColour.Size = New System.Drawing.Size(131, 20)
        Me.InsertColour.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.InsertColour.TabIndex = 15
        Me.InsertColour.Text = "Inserir Cores atuais"
        '
        'InsertID
        '
        Me.InsertID.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.InsertID.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.InsertID.Location = New System.Drawing.Point(3, 165)
        Me.InsertID.Name = "InsertID"
        Me.InsertID.Size = New System.Drawing.Size(179, 20)
        Me.InsertID.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.InsertID.TabIndex = 14
        Me.InsertID.Text = "Inserir ID do veiculo atual do player"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(205, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Alarm:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(115, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "DoorLock:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "ForceSpawn:"
        '
        'alarm
        '
        Me.alarm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.alarm.Location = New System.Drawing.Point(197, 112)
        Me.alarm.Name = "alarm"
        Me.alarm.Size = New System.Drawing.Size(82, 22)
        Me.alarm.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.alarm.TabIndex = 11
        '
        'doorlock
        '
        Me.doorlock.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.doorlock.Location = New System.Drawing.Point(107, 112)
        Me.doorlock.Name = "doorlock"
        Me.doorlock.Size = New System.Drawing.Size(82, 22)
        Me.doorlock.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.doorlock.TabIndex = 11
        '
        'fspawn
        '
        Me.fspawn.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fspawn.Location = New System.Drawing.Point(18, 112)
        Me.fspawn.Name = "fspawn"
        Me.fspawn.Size = New System.Drawing.Size(82, 22)
        Me.fspawn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.fspawn.TabIndex = 10
        '
        'colour2
        '
        Me.colour2.Border.Class = "TextBoxBorder"
        Me.colour2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.colour2.Location = New System.Drawing.Point(152, 59)
        Me.colour2.MaxLength = 3
        Me.colour2.Name = "colour2"
        Me.colour2.Size = New System.Drawing.Size(83, 20)
        Me.colour2.TabIndex = 9
        Me.colour2.WatermarkText = "Cor2"
        '
        'colour1
        '
        Me.colour1.Border.Class = "TextBoxBorder"
        Me.colour1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.colour1.Location = New System.Drawing.Point(63, 59)
        Me.colour1.MaxLength = 3
        Me.colour1.Name = "colour1"
        Me.colour1.Size = New System.Drawing.Size(83, 20)
        Me.colour1.TabIndex = 8
        Me.colour1.WatermarkText = "Cor1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(296, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(241, 156)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'ModelID
        '
        Me.ModelID.DisplayMember = "Text"
        Me.ModelID.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ModelID.FormattingEnabled = True
        Me.ModelID.ItemHeight = 14
        Me.ModelID.Items.AddRange(New Object() {"BF-400//581", "Bike//509", "BMX//481", "Faggio//462", "FCR-900//521", "Freeway//463", "HPV1000 (cop bike)//523", "Mountain Bike//510", "NRG-500//522", "PCJ-600//461", "Pizzaboy//448", "Sanchez//468", "Wayfarer//586", "Cars//Admiral//445", "Alpha//602", "Ambulance//416", "Baggage//485", "Bandito//568", "Banshee//429", "Barracks//433", "Benson//499", "BF Injection//424", "Blade//536", "Blista Compact//496", "Bloodra//504", "Bobcat//422", "Boxville//498", "Boxville//609", "Bravura//401", "Broadway//575", "Buccaneer//518", "Buffalo//402", "Bullet//541", "Burrito//482", "Bus//431", "Cabbie//438", "Caddy//457", "Cadrona//527", "Camper//483", "Cement//524", "Cheetah//415", "Clover//542", "Club//589", "Coach//437", "Combine Harvester//532", "Comet//480", "DFT-30//578", "Dozer//486", "Dumper//406", "Dune Rider//573", "Elegant//507", "Elegy//562", "Emperor//585", "Enforcer//427", "Esperanto//419", "Euros//587", "FBI Rancher//490", "FBI Truck//528", "Feltzer//533", "Fire Truck//407", "Fire Truck//(with ladder)//544", "Flash//565", "Flatbed//455", "Forklift//530", "Fortune//526", "Glendale//466", "Glendale//(beaten up)//604", "Go Kart//571", "Greenwood//492", "Hermes//474", "Hotdog//588", "Hotknife//434", "Hotring Racer (A)//494", "Hotring Racer (B)//502", "Hotring Racer (C)//503", "Huntley//579", "Hustler//545", "Infernus//411", "Intruder//546", "Jester//559", "Journey//508", "Landstalker//400", "Lawn Mower//572", "Linerunner//403", "Majestic//517", "Manana//410", "Merit//551", "Mesa//500", "Monster//(A)//444", "Monster//(B)//556", "Monster//(C)//557", "Moonbeam//418", "Mr Whoopee//423", "Mule//414", "Nebula//516", "Newsvan//582", "Oceanic//467", "Packer//443", "Patriot//470", "Perenial//404", "Phoenix//603", "Picador//600", "Police//(LS)//596", "Police//(LV)//598", "Police//(SF)//597", "Pony//413", "Premier//426", "Previon//436", "Primo//547", "Quad//471", "Rancher//489", "Rancher//505", "Ranger//599", "Regina//479", "Remington//534", "Rhino//432", "Roadtrain//515", "Romero//442", "Rumpo//440", "S.W.A.T.//601", "Sabre//475", "Sadler//543", "Sadler (beaten up)//605", "Sandking//495", "Savanna//567", "Securicar//428", "Sentinel//405", "Slamvan//535", "Solair//458", "Stafford//580", "Stallion//439", "Stratum//561", "Stretch//409", "Sultan//560", "Sunrise//550", "Super GT//506", "Sweeper//574", "Tahoma//566", "Tampa//549", "Tanker//514", "Taxi//420", "Top Fun//459", "Tornado//576", "Towtruck//525", "Tractor//531", "Trashmaster//408", "Tug//583", "Turismo//451", "Uranus//558", "Utility Van//552", "Vincent//540", "Virgo//491", "Voodoo//412", "Walton//478", "Washing//421", "Willard//529", "Windsor//555", "Yankee//456", "Yosemite//554", "ZR-350//477", "Airplain Stairs//608", "Baggage A//606", "Baggage B//607", "Filled trailer//450", "Plough//610", "Street Clean//611", "Trailer with random picture//435", "Trailer with roof//591", "Xoomer//584", "Boats//Coast Guard//472", "Dinghy//473", "Jetmax//493", "Launch//595", "Marquis//484", "Predator//430", "Reefer//453", "Speeder//452", "Squalo//446", "Tropic//454", "Vortex//539", "Cargobob//548", "Police Maverick//497", "Hunter//425", "Leviathan//417", "Maverick//487", "News Chopper//488", "Raindance//563", "Seasparrow//447", "Sparrow//469", "Planes//Andromada//592", "AT-400//577", "Beagle//511", "Cropduster//512", "Dodo//593", "Hydra//520", "Nevada//553", "Rustler//476", "Shamal//519", "Skimmer//460", "Stunt Plane//513", "RC//Cam//(drivable)//594", "RC Bandit//441", "RC Baron//464", "RC Goblin//501", "RC Raider//465", "RC Tiger//564"})
        Me.ModelID.Location = New System.Drawing.Point(31, 21)
        Me.ModelID.Name = "ModelID"
        Me.ModelID.Size = New System.Drawing.Size(248, 20)
        Me.ModelID.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ModelID.TabIndex = 0
        Me.ModelID.WatermarkText = "Modelo do Veiculo"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.InsertCoords)
        Me.GroupPanel1.Controls.Add(Me.posy)
        Me.GroupPanel1.Controls.Add(Me.angle)
        Me.GroupPanel1.Controls.Add(Me.posx)
        Me.GroupPanel1.Controls.Add(Me.posz)
        Me.GroupPanel1.Location = New System.Drawing.Point(3, 77)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(547, 50)
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 8
        Me.GroupPanel1.Text = "Position's"
        '
        'InsertCoords
        '
        Me.InsertCoords.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.InsertCoords.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.InsertCoords.Location = New System.Drawing.Point(359, 3)
        Me.InsertCoords.Name = "InsertCoords"
        Me.InsertCoords.Size = New System.Drawing.Size(179, 20)
        Me.InsertCoords.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.InsertCoords.TabIndex = 7
        Me.InsertCoords.Text = "Inserir Coords e Ângulo do Player"
        '
        'posy
        '
        Me.posy.Border.Class = "TextBoxBorder"
        Me.posy.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.posy.Location = New System.Drawing.Point(92, 3)
        Me.posy.MaxLength = 18
        Me.posy.Name = "posy"
        Me.posy.Size = New System.Drawing.Size(83, 20)
        Me.posy.TabIndex = 4
        Me.posy.WatermarkText = "PosY"
        '
        'angle
        '
        Me.angle.Border.Class = "TextBoxBorder"
        Me.angle.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.angle.Location = New System.Drawing.Point(270, 3)
        Me.angle.MaxLength = 18
        Me.angle.Name = "angle"
        Me.angle.Size = New System.Drawing.Size(83, 20)
        Me.angle.TabIndex = 6
        Me.angle.WatermarkText = "Angle"
        '
        'posx
        '
        Me.posx.Border.Class = "TextBoxBorder"
        Me.posx.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.posx.Location = New System.Drawing.Point(3, 3)
        Me.posx.MaxLength = 18
        Me.posx.Name = "posx"
        Me.posx.Size = New System.Drawing.Size(83, 20)
        Me.posx.TabIndex = 4
        Me.posx.WatermarkText = "PosX"
        '
        'posz
        '
        Me.posz.Border.Class = "TextBoxBorder"
        Me.posz.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.posz.Location = New System.Drawing.Point(181, 3)
        Me.posz.MaxLength = 18
        Me.posz.Name = "posz"
        Me.posz.Size = New System.Drawing.Size(83, 20)
        Me.posz.TabIndex = 4
        Me.posz.WatermarkText = "PosZ"
        '
        'ReflectionLabel1
        '
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReflectionLabel1.Location = New System.Drawing.Point(3, 5)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(358, 76)
        Me.ReflectionLabel1.TabIndex = 3
        Me.ReflectionLabel1.Text = "<b><font color=""#ED1C24"">Parked</font><font color=""#000000""> Car</font> <font c" & _
            "olor=""#ED1C24"">Generator</font></b>"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(208, 348)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(40, 23)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "Nome:"
        '
        'ScriptName
        '
        Me.ScriptName.Border.Class = "TextBoxBorder"
        Me.ScriptName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ScriptName.Location = New System.Drawing.Point(254, 349)
        Me.ScriptName.MaxLength = 30
        Me.ScriptName.Name = "ScriptName"
        Me.ScriptName.Size = New System.Drawing.Size(296, 20)
        Me.ScriptName.TabIndex = 1
        '
        'GeraScrpt
        '
        Me.GeraScrpt.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.GeraScrpt.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.GeraScrpt.Location = New System.Drawing.Point(4, 346)
        Me.GeraScrpt.Name = "GeraScrpt"
        Me.GeraScrpt.Size = New System.Drawing.Size(198, 23)
        Me.GeraScrpt.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GeraScrpt.TabIndex = 0
        Me.GeraScrpt.Text = "Gerar Script"
        '
        'BubbleButton4
        '
        Me.BubbleButton4.Image = CType(resources.GetObject("BubbleButton4.Image"), System.Drawing.Image)
        Me.BubbleButton4.ImageLarge = CType(resources.GetObject("BubbleButton4.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton4.Name = "BubbleButton4"
        '
        'BubbleButton5
        '
        Me.BubbleButton5.Image = CType(resources.GetObject("BubbleButton5.Image"), System.Drawing.Image)
        Me.BubbleButton5.ImageLarge = CType(resources.GetObject("BubbleButton5.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton5.Name = "BubbleButton5"
        '
        'BubbleButton6
        '
        Me.BubbleButton6.Image = CType(resources.GetObject("BubbleButton6.Image"), System.Drawing.Image)
        Me.BubbleButton6.ImageLarge = CType(resources.GetObject("BubbleButton6.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton6.Name = "BubbleButton6"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(575, 387)
        Me.Controls.Add(Me.PanelEx3)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.Text = "SA - Parked Car Generator"
        Me.TitleText = "SA - Parked Car Generator"
        Me.TopMost = True
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.BubbleBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx3.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PageSlider2 As DevComponents.DotNetBar.Controls.PageSlider
    Friend WithEvents BubbleBar2 As DevComponents.DotNetBar.BubbleBar
    Friend WithEvents BubbleBarTab2 As DevComponents.DotNetBar.BubbleBarTab
    Friend WithEvents BubbleButton4 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents BubbleButton5 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents BubbleButton6 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents InsertColour As DevComponents.DotNetBar.ButtonX
    Friend WithEvents InsertID As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents doorlock As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents fspawn As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents colour2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents colour1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ModelID As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents InsertCoords As DevComponents.DotNetBar.ButtonX
    Friend WithEvents posy As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents angle As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents posx As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents posz As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ScriptName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GeraScrpt As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents alarm As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
End Class
