<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form1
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CPA = New System.Windows.Forms.ToolStripMenuItem()
        Me.Options = New System.Windows.Forms.ToolStripMenuItem()
        Me.Helideck_PosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoHelideckToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForcastleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MidshipToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AftToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShipsColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlueShipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedShipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreenShipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackShipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RoT = New System.Windows.Forms.ToolStripMenuItem()
        Me.Towing = New System.Windows.Forms.ToolStripMenuItem()
        Me.KPIToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnchoringToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KPIToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatternToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WilliamsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Copyright = New System.Windows.Forms.ToolStripMenuItem()
        Me.Quit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.OvalShape17 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape91 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape92 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape93 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape94 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape95 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape96 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape97 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape34 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape38 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape39 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape83 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape87 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape84 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape88 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape43 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape44 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape45 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape46 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Lineshape47 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape48 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape49 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape50 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape98 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape99 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape51 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape52 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape53 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape54 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape55 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape56 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape57 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape58 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape85 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape89 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape86 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape90 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape35 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape40 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape41 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape36 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape37 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape137 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape100 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape101 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape102 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape42 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape112 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape59 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape60 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape45 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape46 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape41 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape37 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape42 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape38 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape21 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape22 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape23 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape24 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape25 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape26 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape27 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape28 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape48 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape20 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape29 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape9 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape30 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape10 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape31 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape11 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape32 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape12 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape33 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape13 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape34 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape14 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape35 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape15 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape36 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape16 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape43 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape39 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape44 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape40 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape47 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape50 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape49 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape51 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Obstr_SB = New System.Windows.Forms.RadioButton()
        Me.Obstr_PS = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Feather_SB = New System.Windows.Forms.RadioButton()
        Me.Feather_PS = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FeatherValue = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Offset_SB = New System.Windows.Forms.RadioButton()
        Me.Offset_PS = New System.Windows.Forms.RadioButton()
        Me.Offset = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Streamer_No = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Streamer_L = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Leadin_L = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Spur_Line = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Sep_Line = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuperWideTow = New System.Windows.Forms.NumericUpDown()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CPA_ValueBox_SB = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CPA_ValueBox_PS = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.FeatherValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Offset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Streamer_No, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Streamer_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Leadin_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Spur_Line, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sep_Line, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuperWideTow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CPA_ValueBox_SB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CPA_ValueBox_PS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CPA, Me.Options, Me.RoT, Me.Copyright, Me.Quit})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1180, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CPA
        '
        Me.CPA.Name = "CPA"
        Me.CPA.Text = "&Show Parameters"
        '
        'Options
        '
        Me.Options.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Helideck_PosToolStripMenuItem, Me.ShipsColorToolStripMenuItem})
        Me.Options.Name = "Options"
        Me.Options.Text = "&Options"
        '
        'Helideck_PosToolStripMenuItem
        '
        Me.Helideck_PosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoHelideckToolStripMenuItem1, Me.ForcastleToolStripMenuItem1, Me.MidshipToolStripMenuItem1, Me.AftToolStripMenuItem1})
        Me.Helideck_PosToolStripMenuItem.Name = "Helideck_PosToolStripMenuItem"
        Me.Helideck_PosToolStripMenuItem.Text = "Helideck Position"
        '
        'NoHelideckToolStripMenuItem1
        '
        Me.NoHelideckToolStripMenuItem1.Name = "NoHelideckToolStripMenuItem1"
        Me.NoHelideckToolStripMenuItem1.Text = "No Helideck"
        '
        'ForcastleToolStripMenuItem1
        '
        Me.ForcastleToolStripMenuItem1.Checked = True
        Me.ForcastleToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ForcastleToolStripMenuItem1.Name = "ForcastleToolStripMenuItem1"
        Me.ForcastleToolStripMenuItem1.Text = "Forecastle"
        '
        'MidshipToolStripMenuItem1
        '
        Me.MidshipToolStripMenuItem1.Name = "MidshipToolStripMenuItem1"
        Me.MidshipToolStripMenuItem1.Text = "Midship"
        '
        'AftToolStripMenuItem1
        '
        Me.AftToolStripMenuItem1.Name = "AftToolStripMenuItem1"
        Me.AftToolStripMenuItem1.Text = "Aft"
        '
        'ShipsColorToolStripMenuItem
        '
        Me.ShipsColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlueShipToolStripMenuItem, Me.RedShipToolStripMenuItem, Me.GreenShipToolStripMenuItem, Me.BlackShipToolStripMenuItem})
        Me.ShipsColorToolStripMenuItem.Name = "ShipsColorToolStripMenuItem"
        Me.ShipsColorToolStripMenuItem.Text = "Ship's Colour"
        '
        'BlueShipToolStripMenuItem
        '
        Me.BlueShipToolStripMenuItem.Checked = True
        Me.BlueShipToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BlueShipToolStripMenuItem.Name = "BlueShipToolStripMenuItem"
        Me.BlueShipToolStripMenuItem.Text = "Blue"
        '
        'RedShipToolStripMenuItem
        '
        Me.RedShipToolStripMenuItem.Name = "RedShipToolStripMenuItem"
        Me.RedShipToolStripMenuItem.Text = "Red"
        '
        'GreenShipToolStripMenuItem
        '
        Me.GreenShipToolStripMenuItem.Name = "GreenShipToolStripMenuItem"
        Me.GreenShipToolStripMenuItem.Text = "Green"
        '
        'BlackShipToolStripMenuItem
        '
        Me.BlackShipToolStripMenuItem.Name = "BlackShipToolStripMenuItem"
        Me.BlackShipToolStripMenuItem.Text = "Black"
        '
        'RoT
        '
        Me.RoT.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Towing, Me.AnchoringToolStripMenuItem, Me.SearchingToolStripMenuItem})
        Me.RoT.Name = "RoT"
        Me.RoT.Text = "&Rate of Turn"
        '
        'Towing
        '
        Me.Towing.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KPIToolStripMenuItem1})
        Me.Towing.Name = "Towing"
        Me.Towing.Text = "Towing"
        '
        'KPIToolStripMenuItem1
        '
        Me.KPIToolStripMenuItem1.Name = "KPIToolStripMenuItem1"
        Me.KPIToolStripMenuItem1.Text = "KPI"
        '
        'AnchoringToolStripMenuItem
        '
        Me.AnchoringToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KPIToolStripMenuItem2})
        Me.AnchoringToolStripMenuItem.Name = "AnchoringToolStripMenuItem"
        Me.AnchoringToolStripMenuItem.Text = "Anchoring"
        '
        'KPIToolStripMenuItem2
        '
        Me.KPIToolStripMenuItem2.Name = "KPIToolStripMenuItem2"
        Me.KPIToolStripMenuItem2.Text = "KPI"
        '
        'SearchingToolStripMenuItem
        '
        Me.SearchingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PatternToolStripMenuItem, Me.WilliamsToolStripMenuItem})
        Me.SearchingToolStripMenuItem.Name = "SearchingToolStripMenuItem"
        Me.SearchingToolStripMenuItem.Text = "Searching"
        '
        'PatternToolStripMenuItem
        '
        Me.PatternToolStripMenuItem.Name = "PatternToolStripMenuItem"
        Me.PatternToolStripMenuItem.Text = "Pattern"
        '
        'WilliamsToolStripMenuItem
        '
        Me.WilliamsToolStripMenuItem.Name = "WilliamsToolStripMenuItem"
        Me.WilliamsToolStripMenuItem.Text = "Williams"
        '
        'Copyright
        '
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Text = "&Copyright"
        '
        'Quit
        '
        Me.Quit.Name = "Quit"
        Me.Quit.Text = "&Quit"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1, Me.OvalShape17, Me.LineShape22, Me.LineShape23, Me.LineShape91, Me.LineShape92, Me.LineShape93, Me.LineShape94, Me.LineShape95, Me.LineShape96, Me.LineShape97, Me.LineShape19, Me.LineShape20, Me.LineShape17, Me.LineShape18, Me.LineShape25, Me.LineShape31, Me.LineShape32, Me.LineShape34, Me.LineShape38, Me.LineShape39, Me.LineShape83, Me.LineShape87, Me.LineShape84, Me.LineShape88, Me.LineShape1, Me.LineShape43, Me.LineShape2, Me.LineShape44, Me.LineShape3, Me.LineShape45, Me.LineShape4, Me.LineShape46, Me.LineShape5, Me.Lineshape47, Me.LineShape6, Me.LineShape48, Me.LineShape7, Me.LineShape49, Me.LineShape8, Me.LineShape50, Me.LineShape98, Me.LineShape99, Me.LineShape9, Me.LineShape51, Me.LineShape10, Me.LineShape52, Me.LineShape11, Me.LineShape53, Me.LineShape12, Me.LineShape54, Me.LineShape13, Me.LineShape55, Me.LineShape14, Me.LineShape56, Me.LineShape15, Me.LineShape57, Me.LineShape16, Me.LineShape58, Me.LineShape85, Me.LineShape89, Me.LineShape86, Me.LineShape90, Me.LineShape26, Me.LineShape29, Me.LineShape30, Me.LineShape35, Me.LineShape40, Me.LineShape41, Me.LineShape24, Me.LineShape27, Me.LineShape28, Me.LineShape33, Me.LineShape36, Me.LineShape37, Me.LineShape137, Me.LineShape100, Me.LineShape101, Me.LineShape102, Me.LineShape21, Me.LineShape42, Me.LineShape112, Me.LineShape59, Me.LineShape60, Me.OvalShape45, Me.OvalShape46, Me.OvalShape41, Me.OvalShape37, Me.OvalShape42, Me.OvalShape38, Me.OvalShape21, Me.OvalShape1, Me.OvalShape22, Me.OvalShape2, Me.OvalShape23, Me.OvalShape3, Me.OvalShape24, Me.OvalShape4, Me.OvalShape25, Me.OvalShape5, Me.OvalShape26, Me.OvalShape6, Me.OvalShape27, Me.OvalShape7, Me.OvalShape28, Me.OvalShape8, Me.OvalShape48, Me.OvalShape20, Me.OvalShape29, Me.OvalShape9, Me.OvalShape30, Me.OvalShape10, Me.OvalShape31, Me.OvalShape11, Me.OvalShape32, Me.OvalShape12, Me.OvalShape33, Me.OvalShape13, Me.OvalShape34, Me.OvalShape14, Me.OvalShape35, Me.OvalShape15, Me.OvalShape36, Me.OvalShape16, Me.OvalShape43, Me.OvalShape39, Me.OvalShape44, Me.OvalShape40, Me.OvalShape47, Me.OvalShape50, Me.OvalShape49, Me.OvalShape51, Me.RectangleShape5, Me.RectangleShape7, Me.RectangleShape9, Me.RectangleShape10})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1180, 700)
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.FillColor = System.Drawing.Color.Blue
        Me.RectangleShape1.Location = New System.Drawing.Point(112, 371)
        Me.RectangleShape1.Size = New System.Drawing.Size(188, 36)
        '
        'OvalShape17
        '
        Me.OvalShape17.FillColor = System.Drawing.Color.Blue
        Me.OvalShape17.Location = New System.Drawing.Point(92, 371)
        Me.OvalShape17.Size = New System.Drawing.Size(40, 36)
        '
        'LineShape22
        '
        Me.LineShape22.BorderColor = System.Drawing.Color.Red
        Me.LineShape22.Visible = False
        Me.LineShape22.X1 = 0
        Me.LineShape22.X2 = 1180
        Me.LineShape22.Y1 = 140
        Me.LineShape22.Y2 = 140
        '
        'LineShape23
        '
        Me.LineShape23.BorderColor = System.Drawing.Color.Red
        Me.LineShape23.Visible = False
        Me.LineShape23.X1 = 0
        Me.LineShape23.X2 = 1180
        Me.LineShape23.Y1 = 630
        Me.LineShape23.Y2 = 630
        '
        'LineShape91
        '
        Me.LineShape91.BorderColor = System.Drawing.Color.White
        Me.LineShape91.X1 = 150
        Me.LineShape91.X2 = 280
        Me.LineShape91.Y1 = 379
        Me.LineShape91.Y2 = 379
        '
        'LineShape92
        '
        Me.LineShape92.BorderColor = System.Drawing.Color.White
        Me.LineShape92.X1 = 150
        Me.LineShape92.X2 = 280
        Me.LineShape92.Y1 = 399
        Me.LineShape92.Y2 = 399
        '
        'LineShape93
        '
        Me.LineShape93.BorderColor = System.Drawing.Color.White
        Me.LineShape93.X1 = 150
        Me.LineShape93.X2 = 150
        Me.LineShape93.Y1 = 379
        Me.LineShape93.Y2 = 399
        '
        'LineShape94
        '
        Me.LineShape94.BorderColor = System.Drawing.Color.White
        Me.LineShape94.X1 = 280
        Me.LineShape94.X2 = 280
        Me.LineShape94.Y1 = 379
        Me.LineShape94.Y2 = 399
        '
        'LineShape95
        '
        Me.LineShape95.BorderColor = System.Drawing.Color.White
        Me.LineShape95.X1 = 117
        Me.LineShape95.X2 = 117
        Me.LineShape95.Y1 = 384
        Me.LineShape95.Y2 = 394
        '
        'LineShape96
        '
        Me.LineShape96.BorderColor = System.Drawing.Color.White
        Me.LineShape96.X1 = 121
        Me.LineShape96.X2 = 121
        Me.LineShape96.Y1 = 384
        Me.LineShape96.Y2 = 394
        '
        'LineShape97
        '
        Me.LineShape97.BorderColor = System.Drawing.Color.White
        Me.LineShape97.X1 = 118
        Me.LineShape97.X2 = 121
        Me.LineShape97.Y1 = 389
        Me.LineShape97.Y2 = 389
        '
        'LineShape19
        '
        Me.LineShape19.X1 = 338
        Me.LineShape19.X2 = 300
        Me.LineShape19.Y1 = 326
        Me.LineShape19.Y2 = 383
        '
        'LineShape20
        '
        Me.LineShape20.X1 = 300
        Me.LineShape20.X2 = 338
        Me.LineShape20.Y1 = 393
        Me.LineShape20.Y2 = 450
        '
        'LineShape17
        '
        Me.LineShape17.X1 = 343
        Me.LineShape17.X2 = 351
        Me.LineShape17.Y1 = 326
        Me.LineShape17.Y2 = 389
        '
        'LineShape18
        '
        Me.LineShape18.X1 = 351
        Me.LineShape18.X2 = 343
        Me.LineShape18.Y1 = 389
        Me.LineShape18.Y2 = 450
        '
        'LineShape25
        '
        Me.LineShape25.BorderColor = System.Drawing.Color.Blue
        Me.LineShape25.Visible = False
        Me.LineShape25.X1 = 343
        Me.LineShape25.X2 = 343
        Me.LineShape25.Y1 = 140
        Me.LineShape25.Y2 = 316
        '
        'LineShape31
        '
        Me.LineShape31.BorderColor = System.Drawing.Color.Blue
        Me.LineShape31.Visible = False
        Me.LineShape31.X1 = 339
        Me.LineShape31.X2 = 343
        Me.LineShape31.Y1 = 146
        Me.LineShape31.Y2 = 140
        '
        'LineShape32
        '
        Me.LineShape32.BorderColor = System.Drawing.Color.Blue
        Me.LineShape32.Visible = False
        Me.LineShape32.X1 = 347
        Me.LineShape32.X2 = 343
        Me.LineShape32.Y1 = 146
        Me.LineShape32.Y2 = 140
        '
        'LineShape34
        '
        Me.LineShape34.BorderColor = System.Drawing.Color.Blue
        Me.LineShape34.Visible = False
        Me.LineShape34.X1 = 343
        Me.LineShape34.X2 = 343
        Me.LineShape34.Y1 = 461
        Me.LineShape34.Y2 = 630
        '
        'LineShape38
        '
        Me.LineShape38.BorderColor = System.Drawing.Color.Blue
        Me.LineShape38.Visible = False
        Me.LineShape38.X1 = 339
        Me.LineShape38.X2 = 343
        Me.LineShape38.Y1 = 624
        Me.LineShape38.Y2 = 630
        '
        'LineShape39
        '
        Me.LineShape39.BorderColor = System.Drawing.Color.Blue
        Me.LineShape39.Visible = False
        Me.LineShape39.X1 = 347
        Me.LineShape39.X2 = 343
        Me.LineShape39.Y1 = 624
        Me.LineShape39.Y2 = 630
        '
        'LineShape83
        '
        Me.LineShape83.X1 = 351
        Me.LineShape83.X2 = 1063
        Me.LineShape83.Y1 = 293
        Me.LineShape83.Y2 = 293
        '
        'LineShape87
        '
        Me.LineShape87.BorderColor = System.Drawing.Color.Gray
        Me.LineShape87.X1 = 351
        Me.LineShape87.X2 = 300
        Me.LineShape87.Y1 = 293
        Me.LineShape87.Y2 = 389
        '
        'LineShape84
        '
        Me.LineShape84.X1 = 351
        Me.LineShape84.X2 = 1063
        Me.LineShape84.Y1 = 303
        Me.LineShape84.Y2 = 303
        '
        'LineShape88
        '
        Me.LineShape88.BorderColor = System.Drawing.Color.Gray
        Me.LineShape88.X1 = 351
        Me.LineShape88.X2 = 300
        Me.LineShape88.Y1 = 303
        Me.LineShape88.Y2 = 389
        '
        'LineShape1
        '
        Me.LineShape1.X1 = 351
        Me.LineShape1.X2 = 1063
        Me.LineShape1.Y1 = 313
        Me.LineShape1.Y2 = 313
        '
        'LineShape43
        '
        Me.LineShape43.BorderColor = System.Drawing.Color.Gray
        Me.LineShape43.X1 = 351
        Me.LineShape43.X2 = 300
        Me.LineShape43.Y1 = 313
        Me.LineShape43.Y2 = 389
        '
        'LineShape2
        '
        Me.LineShape2.X1 = 351
        Me.LineShape2.X2 = 1063
        Me.LineShape2.Y1 = 323
        Me.LineShape2.Y2 = 323
        '
        'LineShape44
        '
        Me.LineShape44.BorderColor = System.Drawing.Color.Gray
        Me.LineShape44.X1 = 351
        Me.LineShape44.X2 = 300
        Me.LineShape44.Y1 = 323
        Me.LineShape44.Y2 = 389
        '
        'LineShape3
        '
        Me.LineShape3.X1 = 351
        Me.LineShape3.X2 = 1063
        Me.LineShape3.Y1 = 333
        Me.LineShape3.Y2 = 333
        '
        'LineShape45
        '
        Me.LineShape45.BorderColor = System.Drawing.Color.Gray
        Me.LineShape45.X1 = 351
        Me.LineShape45.X2 = 300
        Me.LineShape45.Y1 = 333
        Me.LineShape45.Y2 = 389
        '
        'LineShape4
        '
        Me.LineShape4.X1 = 351
        Me.LineShape4.X2 = 1063
        Me.LineShape4.Y1 = 343
        Me.LineShape4.Y2 = 343
        '
        'LineShape46
        '
        Me.LineShape46.BorderColor = System.Drawing.Color.Gray
        Me.LineShape46.X1 = 351
        Me.LineShape46.X2 = 300
        Me.LineShape46.Y1 = 343
        Me.LineShape46.Y2 = 389
        '
        'LineShape5
        '
        Me.LineShape5.X1 = 351
        Me.LineShape5.X2 = 1063
        Me.LineShape5.Y1 = 353
        Me.LineShape5.Y2 = 353
        '
        'Lineshape47
        '
        Me.Lineshape47.BorderColor = System.Drawing.Color.Gray
        Me.Lineshape47.X1 = 351
        Me.Lineshape47.X2 = 300
        Me.Lineshape47.Y1 = 353
        Me.Lineshape47.Y2 = 389
        '
        'LineShape6
        '
        Me.LineShape6.X1 = 351
        Me.LineShape6.X2 = 1063
        Me.LineShape6.Y1 = 363
        Me.LineShape6.Y2 = 363
        '
        'LineShape48
        '
        Me.LineShape48.BorderColor = System.Drawing.Color.Gray
        Me.LineShape48.X1 = 351
        Me.LineShape48.X2 = 300
        Me.LineShape48.Y1 = 363
        Me.LineShape48.Y2 = 389
        '
        'LineShape7
        '
        Me.LineShape7.X1 = 351
        Me.LineShape7.X2 = 1063
        Me.LineShape7.Y1 = 373
        Me.LineShape7.Y2 = 373
        '
        'LineShape49
        '
        Me.LineShape49.BorderColor = System.Drawing.Color.Gray
        Me.LineShape49.X1 = 351
        Me.LineShape49.X2 = 300
        Me.LineShape49.Y1 = 373
        Me.LineShape49.Y2 = 389
        '
        'LineShape8
        '
        Me.LineShape8.X1 = 351
        Me.LineShape8.X2 = 1063
        Me.LineShape8.Y1 = 384
        Me.LineShape8.Y2 = 384
        '
        'LineShape50
        '
        Me.LineShape50.BorderColor = System.Drawing.Color.Gray
        Me.LineShape50.X1 = 351
        Me.LineShape50.X2 = 300
        Me.LineShape50.Y1 = 384
        Me.LineShape50.Y2 = 389
        '
        'LineShape98
        '
        Me.LineShape98.X1 = 351
        Me.LineShape98.X2 = 1063
        Me.LineShape98.Y1 = 389
        Me.LineShape98.Y2 = 389
        '
        'LineShape99
        '
        Me.LineShape99.BorderColor = System.Drawing.Color.Gray
        Me.LineShape99.X1 = 351
        Me.LineShape99.X2 = 300
        Me.LineShape99.Y1 = 389
        Me.LineShape99.Y2 = 389
        '
        'LineShape9
        '
        Me.LineShape9.X1 = 351
        Me.LineShape9.X2 = 1063
        Me.LineShape9.Y1 = 394
        Me.LineShape9.Y2 = 394
        '
        'LineShape51
        '
        Me.LineShape51.BorderColor = System.Drawing.Color.Gray
        Me.LineShape51.X1 = 351
        Me.LineShape51.X2 = 300
        Me.LineShape51.Y1 = 394
        Me.LineShape51.Y2 = 389
        '
        'LineShape10
        '
        Me.LineShape10.X1 = 351
        Me.LineShape10.X2 = 1063
        Me.LineShape10.Y1 = 403
        Me.LineShape10.Y2 = 403
        '
        'LineShape52
        '
        Me.LineShape52.BorderColor = System.Drawing.Color.Gray
        Me.LineShape52.X1 = 351
        Me.LineShape52.X2 = 300
        Me.LineShape52.Y1 = 403
        Me.LineShape52.Y2 = 389
        '
        'LineShape11
        '
        Me.LineShape11.X1 = 351
        Me.LineShape11.X2 = 1063
        Me.LineShape11.Y1 = 413
        Me.LineShape11.Y2 = 413
        '
        'LineShape53
        '
        Me.LineShape53.BorderColor = System.Drawing.Color.Gray
        Me.LineShape53.X1 = 351
        Me.LineShape53.X2 = 300
        Me.LineShape53.Y1 = 413
        Me.LineShape53.Y2 = 389
        '
        'LineShape12
        '
        Me.LineShape12.X1 = 351
        Me.LineShape12.X2 = 1063
        Me.LineShape12.Y1 = 423
        Me.LineShape12.Y2 = 423
        '
        'LineShape54
        '
        Me.LineShape54.BorderColor = System.Drawing.Color.Gray
        Me.LineShape54.X1 = 351
        Me.LineShape54.X2 = 300
        Me.LineShape54.Y1 = 423
        Me.LineShape54.Y2 = 389
        '
        'LineShape13
        '
        Me.LineShape13.X1 = 351
        Me.LineShape13.X2 = 1063
        Me.LineShape13.Y1 = 433
        Me.LineShape13.Y2 = 433
        '
        'LineShape55
        '
        Me.LineShape55.BorderColor = System.Drawing.Color.Gray
        Me.LineShape55.X1 = 351
        Me.LineShape55.X2 = 300
        Me.LineShape55.Y1 = 433
        Me.LineShape55.Y2 = 389
        '
        'LineShape14
        '
        Me.LineShape14.X1 = 351
        Me.LineShape14.X2 = 1063
        Me.LineShape14.Y1 = 443
        Me.LineShape14.Y2 = 443
        '
        'LineShape56
        '
        Me.LineShape56.BorderColor = System.Drawing.Color.Gray
        Me.LineShape56.X1 = 351
        Me.LineShape56.X2 = 300
        Me.LineShape56.Y1 = 443
        Me.LineShape56.Y2 = 389
        '
        'LineShape15
        '
        Me.LineShape15.X1 = 351
        Me.LineShape15.X2 = 1063
        Me.LineShape15.Y1 = 453
        Me.LineShape15.Y2 = 453
        '
        'LineShape57
        '
        Me.LineShape57.BorderColor = System.Drawing.Color.Gray
        Me.LineShape57.X1 = 351
        Me.LineShape57.X2 = 300
        Me.LineShape57.Y1 = 453
        Me.LineShape57.Y2 = 389
        '
        'LineShape16
        '
        Me.LineShape16.X1 = 351
        Me.LineShape16.X2 = 1063
        Me.LineShape16.Y1 = 463
        Me.LineShape16.Y2 = 463
        '
        'LineShape58
        '
        Me.LineShape58.BorderColor = System.Drawing.Color.Gray
        Me.LineShape58.X1 = 351
        Me.LineShape58.X2 = 300
        Me.LineShape58.Y1 = 463
        Me.LineShape58.Y2 = 389
        '
        'LineShape85
        '
        Me.LineShape85.X1 = 351
        Me.LineShape85.X2 = 1063
        Me.LineShape85.Y1 = 473
        Me.LineShape85.Y2 = 473
        '
        'LineShape89
        '
        Me.LineShape89.BorderColor = System.Drawing.Color.Gray
        Me.LineShape89.X1 = 351
        Me.LineShape89.X2 = 300
        Me.LineShape89.Y1 = 473
        Me.LineShape89.Y2 = 389
        '
        'LineShape86
        '
        Me.LineShape86.X1 = 351
        Me.LineShape86.X2 = 1063
        Me.LineShape86.Y1 = 483
        Me.LineShape86.Y2 = 483
        '
        'LineShape90
        '
        Me.LineShape90.BorderColor = System.Drawing.Color.Gray
        Me.LineShape90.X1 = 351
        Me.LineShape90.X2 = 300
        Me.LineShape90.Y1 = 483
        Me.LineShape90.Y2 = 389
        '
        'LineShape26
        '
        Me.LineShape26.BorderColor = System.Drawing.Color.Blue
        Me.LineShape26.Visible = False
        Me.LineShape26.X1 = 1050
        Me.LineShape26.X2 = 1050
        Me.LineShape26.Y1 = 140
        Me.LineShape26.Y2 = 386
        '
        'LineShape29
        '
        Me.LineShape29.BorderColor = System.Drawing.Color.Blue
        Me.LineShape29.Visible = False
        Me.LineShape29.X1 = 1046
        Me.LineShape29.X2 = 1050
        Me.LineShape29.Y1 = 146
        Me.LineShape29.Y2 = 140
        '
        'LineShape30
        '
        Me.LineShape30.BorderColor = System.Drawing.Color.Blue
        Me.LineShape30.Visible = False
        Me.LineShape30.X1 = 1054
        Me.LineShape30.X2 = 1050
        Me.LineShape30.Y1 = 146
        Me.LineShape30.Y2 = 140
        '
        'LineShape35
        '
        Me.LineShape35.BorderColor = System.Drawing.Color.Blue
        Me.LineShape35.Visible = False
        Me.LineShape35.X1 = 1050
        Me.LineShape35.X2 = 1050
        Me.LineShape35.Y1 = 389
        Me.LineShape35.Y2 = 630
        '
        'LineShape40
        '
        Me.LineShape40.BorderColor = System.Drawing.Color.Blue
        Me.LineShape40.Visible = False
        Me.LineShape40.X1 = 1046
        Me.LineShape40.X2 = 1050
        Me.LineShape40.Y1 = 624
        Me.LineShape40.Y2 = 630
        '
        'LineShape41
        '
        Me.LineShape41.BorderColor = System.Drawing.Color.Blue
        Me.LineShape41.Visible = False
        Me.LineShape41.X1 = 1054
        Me.LineShape41.X2 = 1050
        Me.LineShape41.Y1 = 624
        Me.LineShape41.Y2 = 630
        '
        'LineShape24
        '
        Me.LineShape24.BorderColor = System.Drawing.Color.Blue
        Me.LineShape24.Visible = False
        Me.LineShape24.X1 = 200
        Me.LineShape24.X2 = 200
        Me.LineShape24.Y1 = 140
        Me.LineShape24.Y2 = 371
        '
        'LineShape27
        '
        Me.LineShape27.BorderColor = System.Drawing.Color.Blue
        Me.LineShape27.Visible = False
        Me.LineShape27.X1 = 196
        Me.LineShape27.X2 = 200
        Me.LineShape27.Y1 = 146
        Me.LineShape27.Y2 = 140
        '
        'LineShape28
        '
        Me.LineShape28.BorderColor = System.Drawing.Color.Blue
        Me.LineShape28.Visible = False
        Me.LineShape28.X1 = 204
        Me.LineShape28.X2 = 200
        Me.LineShape28.Y1 = 146
        Me.LineShape28.Y2 = 140
        '
        'LineShape33
        '
        Me.LineShape33.BorderColor = System.Drawing.Color.Blue
        Me.LineShape33.Visible = False
        Me.LineShape33.X1 = 200
        Me.LineShape33.X2 = 200
        Me.LineShape33.Y1 = 407
        Me.LineShape33.Y2 = 630
        '
        'LineShape36
        '
        Me.LineShape36.BorderColor = System.Drawing.Color.Blue
        Me.LineShape36.Visible = False
        Me.LineShape36.X1 = 196
        Me.LineShape36.X2 = 200
        Me.LineShape36.Y1 = 624
        Me.LineShape36.Y2 = 630
        '
        'LineShape37
        '
        Me.LineShape37.BorderColor = System.Drawing.Color.Blue
        Me.LineShape37.Visible = False
        Me.LineShape37.X1 = 204
        Me.LineShape37.X2 = 200
        Me.LineShape37.Y1 = 624
        Me.LineShape37.Y2 = 630
        '
        'LineShape137
        '
        Me.LineShape137.BorderColor = System.Drawing.Color.Red
        Me.LineShape137.Visible = False
        Me.LineShape137.X1 = 1110
        Me.LineShape137.X2 = 1110
        Me.LineShape137.Y1 = 140
        Me.LineShape137.Y2 = 630
        '
        'LineShape100
        '
        Me.LineShape100.BorderColor = System.Drawing.Color.Green
        Me.LineShape100.X1 = 75
        Me.LineShape100.X2 = 92
        Me.LineShape100.Y1 = 389
        Me.LineShape100.Y2 = 389
        '
        'LineShape101
        '
        Me.LineShape101.Visible = False
        Me.LineShape101.X1 = 75
        Me.LineShape101.X2 = 92
        Me.LineShape101.Y1 = 389
        Me.LineShape101.Y2 = 389
        '
        'LineShape102
        '
        Me.LineShape102.BorderColor = System.Drawing.Color.Green
        Me.LineShape102.Visible = False
        Me.LineShape102.X1 = 84
        Me.LineShape102.X2 = 84
        Me.LineShape102.Y1 = 389
        Me.LineShape102.Y2 = 389
        '
        'LineShape21
        '
        Me.LineShape21.BorderColor = System.Drawing.Color.Green
        Me.LineShape21.Visible = False
        Me.LineShape21.X1 = 81
        Me.LineShape21.X2 = 84
        Me.LineShape21.Y1 = 394
        Me.LineShape21.Y2 = 397
        '
        'LineShape42
        '
        Me.LineShape42.BorderColor = System.Drawing.Color.Green
        Me.LineShape42.Visible = False
        Me.LineShape42.X1 = 87
        Me.LineShape42.X2 = 84
        Me.LineShape42.Y1 = 394
        Me.LineShape42.Y2 = 397
        '
        'LineShape112
        '
        Me.LineShape112.BorderColor = System.Drawing.Color.Green
        Me.LineShape112.Visible = False
        Me.LineShape112.X1 = 84
        Me.LineShape112.X2 = 84
        Me.LineShape112.Y1 = 389
        Me.LineShape112.Y2 = 389
        '
        'LineShape59
        '
        Me.LineShape59.BorderColor = System.Drawing.Color.Green
        Me.LineShape59.Visible = False
        Me.LineShape59.X1 = 81
        Me.LineShape59.X2 = 84
        Me.LineShape59.Y1 = 384
        Me.LineShape59.Y2 = 381
        '
        'LineShape60
        '
        Me.LineShape60.BorderColor = System.Drawing.Color.Green
        Me.LineShape60.Visible = False
        Me.LineShape60.X1 = 87
        Me.LineShape60.X2 = 84
        Me.LineShape60.Y1 = 384
        Me.LineShape60.Y2 = 381
        '
        'OvalShape45
        '
        Me.OvalShape45.BorderColor = System.Drawing.Color.White
        Me.OvalShape45.Location = New System.Drawing.Point(103, 373)
        Me.OvalShape45.Size = New System.Drawing.Size(32, 32)
        '
        'OvalShape46
        '
        Me.OvalShape46.BorderColor = System.Drawing.Color.White
        Me.OvalShape46.Location = New System.Drawing.Point(110, 380)
        Me.OvalShape46.Size = New System.Drawing.Size(18, 18)
        '
        'OvalShape41
        '
        Me.OvalShape41.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape41.Location = New System.Drawing.Point(348, 290)
        Me.OvalShape41.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape37
        '
        Me.OvalShape37.FillColor = System.Drawing.Color.Red
        Me.OvalShape37.Location = New System.Drawing.Point(1060, 290)
        Me.OvalShape37.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape42
        '
        Me.OvalShape42.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape42.Location = New System.Drawing.Point(348, 300)
        Me.OvalShape42.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape38
        '
        Me.OvalShape38.FillColor = System.Drawing.Color.Red
        Me.OvalShape38.Location = New System.Drawing.Point(1060, 300)
        Me.OvalShape38.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape21
        '
        Me.OvalShape21.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape21.Location = New System.Drawing.Point(348, 310)
        Me.OvalShape21.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape1
        '
        Me.OvalShape1.FillColor = System.Drawing.Color.Red
        Me.OvalShape1.Location = New System.Drawing.Point(1060, 310)
        Me.OvalShape1.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape22
        '
        Me.OvalShape22.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape22.Location = New System.Drawing.Point(348, 320)
        Me.OvalShape22.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape2
        '
        Me.OvalShape2.FillColor = System.Drawing.Color.Red
        Me.OvalShape2.Location = New System.Drawing.Point(1060, 320)
        Me.OvalShape2.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape23
        '
        Me.OvalShape23.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape23.Location = New System.Drawing.Point(348, 330)
        Me.OvalShape23.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape3
        '
        Me.OvalShape3.FillColor = System.Drawing.Color.Red
        Me.OvalShape3.Location = New System.Drawing.Point(1060, 330)
        Me.OvalShape3.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape24
        '
        Me.OvalShape24.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape24.Location = New System.Drawing.Point(348, 340)
        Me.OvalShape24.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape4
        '
        Me.OvalShape4.FillColor = System.Drawing.Color.Red
        Me.OvalShape4.Location = New System.Drawing.Point(1060, 340)
        Me.OvalShape4.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape25
        '
        Me.OvalShape25.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape25.Location = New System.Drawing.Point(348, 350)
        Me.OvalShape25.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape5
        '
        Me.OvalShape5.FillColor = System.Drawing.Color.Red
        Me.OvalShape5.Location = New System.Drawing.Point(1060, 350)
        Me.OvalShape5.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape26
        '
        Me.OvalShape26.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape26.Location = New System.Drawing.Point(348, 360)
        Me.OvalShape26.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape6
        '
        Me.OvalShape6.FillColor = System.Drawing.Color.Red
        Me.OvalShape6.Location = New System.Drawing.Point(1060, 360)
        Me.OvalShape6.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape27
        '
        Me.OvalShape27.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape27.Location = New System.Drawing.Point(348, 370)
        Me.OvalShape27.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape7
        '
        Me.OvalShape7.FillColor = System.Drawing.Color.Red
        Me.OvalShape7.Location = New System.Drawing.Point(1060, 370)
        Me.OvalShape7.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape28
        '
        Me.OvalShape28.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape28.Location = New System.Drawing.Point(348, 381)
        Me.OvalShape28.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape8
        '
        Me.OvalShape8.FillColor = System.Drawing.Color.Red
        Me.OvalShape8.Location = New System.Drawing.Point(1060, 381)
        Me.OvalShape8.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape48
        '
        Me.OvalShape48.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape48.Location = New System.Drawing.Point(348, 387)
        Me.OvalShape48.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape20
        '
        Me.OvalShape20.FillColor = System.Drawing.Color.Red
        Me.OvalShape20.Location = New System.Drawing.Point(1060, 386)
        Me.OvalShape20.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape29
        '
        Me.OvalShape29.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape29.Location = New System.Drawing.Point(348, 392)
        Me.OvalShape29.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape9
        '
        Me.OvalShape9.FillColor = System.Drawing.Color.Red
        Me.OvalShape9.Location = New System.Drawing.Point(1060, 392)
        Me.OvalShape9.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape30
        '
        Me.OvalShape30.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape30.Location = New System.Drawing.Point(348, 401)
        Me.OvalShape30.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape10
        '
        Me.OvalShape10.FillColor = System.Drawing.Color.Red
        Me.OvalShape10.Location = New System.Drawing.Point(1060, 401)
        Me.OvalShape10.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape31
        '
        Me.OvalShape31.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape31.Location = New System.Drawing.Point(348, 410)
        Me.OvalShape31.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape11
        '
        Me.OvalShape11.FillColor = System.Drawing.Color.Red
        Me.OvalShape11.Location = New System.Drawing.Point(1060, 410)
        Me.OvalShape11.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape32
        '
        Me.OvalShape32.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape32.Location = New System.Drawing.Point(348, 420)
        Me.OvalShape32.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape12
        '
        Me.OvalShape12.FillColor = System.Drawing.Color.Red
        Me.OvalShape12.Location = New System.Drawing.Point(1060, 420)
        Me.OvalShape12.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape33
        '
        Me.OvalShape33.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape33.Location = New System.Drawing.Point(348, 430)
        Me.OvalShape33.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape13
        '
        Me.OvalShape13.FillColor = System.Drawing.Color.Red
        Me.OvalShape13.Location = New System.Drawing.Point(1060, 430)
        Me.OvalShape13.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape34
        '
        Me.OvalShape34.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape34.Location = New System.Drawing.Point(348, 440)
        Me.OvalShape34.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape14
        '
        Me.OvalShape14.FillColor = System.Drawing.Color.Red
        Me.OvalShape14.Location = New System.Drawing.Point(1060, 440)
        Me.OvalShape14.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape35
        '
        Me.OvalShape35.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape35.Location = New System.Drawing.Point(348, 450)
        Me.OvalShape35.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape15
        '
        Me.OvalShape15.FillColor = System.Drawing.Color.Red
        Me.OvalShape15.Location = New System.Drawing.Point(1060, 450)
        Me.OvalShape15.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape36
        '
        Me.OvalShape36.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape36.Location = New System.Drawing.Point(348, 460)
        Me.OvalShape36.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape16
        '
        Me.OvalShape16.FillColor = System.Drawing.Color.Red
        Me.OvalShape16.Location = New System.Drawing.Point(1060, 460)
        Me.OvalShape16.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape43
        '
        Me.OvalShape43.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape43.Location = New System.Drawing.Point(348, 470)
        Me.OvalShape43.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape39
        '
        Me.OvalShape39.FillColor = System.Drawing.Color.Red
        Me.OvalShape39.Location = New System.Drawing.Point(1060, 470)
        Me.OvalShape39.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape44
        '
        Me.OvalShape44.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape44.Location = New System.Drawing.Point(348, 480)
        Me.OvalShape44.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape40
        '
        Me.OvalShape40.FillColor = System.Drawing.Color.Red
        Me.OvalShape40.Location = New System.Drawing.Point(1060, 480)
        Me.OvalShape40.Size = New System.Drawing.Size(6, 6)
        '
        'OvalShape47
        '
        Me.OvalShape47.FillColor = System.Drawing.Color.Red
        Me.OvalShape47.Location = New System.Drawing.Point(1105, 384)
        Me.OvalShape47.Size = New System.Drawing.Size(10, 10)
        Me.OvalShape47.Visible = False
        '
        'OvalShape50
        '
        Me.OvalShape50.FillColor = System.Drawing.Color.Black
        Me.OvalShape50.Location = New System.Drawing.Point(82, 387)
        Me.OvalShape50.Size = New System.Drawing.Size(4, 4)
        Me.OvalShape50.Visible = False
        '
        'OvalShape49
        '
        Me.OvalShape49.FillColor = System.Drawing.Color.Green
        Me.OvalShape49.Location = New System.Drawing.Point(82, 387)
        Me.OvalShape49.Size = New System.Drawing.Size(4, 4)
        Me.OvalShape49.Visible = False
        '
        'OvalShape51
        '
        Me.OvalShape51.FillColor = System.Drawing.Color.Green
        Me.OvalShape51.Location = New System.Drawing.Point(82, 387)
        Me.OvalShape51.Size = New System.Drawing.Size(4, 4)
        Me.OvalShape51.Visible = False
        '
        'RectangleShape5
        '
        Me.RectangleShape5.FillColor = System.Drawing.Color.DimGray
        Me.RectangleShape5.Location = New System.Drawing.Point(338, 316)
        Me.RectangleShape5.Size = New System.Drawing.Size(10, 10)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.FillColor = System.Drawing.Color.DimGray
        Me.RectangleShape7.Location = New System.Drawing.Point(338, 450)
        Me.RectangleShape7.Size = New System.Drawing.Size(10, 10)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.FillColor = System.Drawing.Color.DimGray
        Me.RectangleShape9.Location = New System.Drawing.Point(326, 296)
        Me.RectangleShape9.Size = New System.Drawing.Size(8, 8)
        Me.RectangleShape9.Visible = False
        '
        'RectangleShape10
        '
        Me.RectangleShape10.FillColor = System.Drawing.Color.DimGray
        Me.RectangleShape10.Location = New System.Drawing.Point(326, 472)
        Me.RectangleShape10.Size = New System.Drawing.Size(8, 8)
        Me.RectangleShape10.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Obstr_SB)
        Me.GroupBox1.Controls.Add(Me.Obstr_PS)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(110, 52)
        Me.GroupBox1.Text = "Obstruction"
        '
        'Obstr_SB
        '
        Me.Obstr_SB.Location = New System.Drawing.Point(8, 22)
        Me.Obstr_SB.Name = "Obstr_SB"
        Me.Obstr_SB.Size = New System.Drawing.Size(45, 20)
        Me.Obstr_SB.TabIndex = 1
        Me.Obstr_SB.Text = "SB"
        '
        'Obstr_PS
        '
        Me.Obstr_PS.Location = New System.Drawing.Point(58, 22)
        Me.Obstr_PS.Name = "Obstr_PS"
        Me.Obstr_PS.Size = New System.Drawing.Size(45, 20)
        Me.Obstr_PS.TabIndex = 2
        Me.Obstr_PS.Text = "PS"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Feather_SB)
        Me.GroupBox2.Controls.Add(Me.Feather_PS)
        Me.GroupBox2.Location = New System.Drawing.Point(120, 26)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(110, 52)
        Me.GroupBox2.Text = "Feather"
        '
        'Feather_SB
        '
        Me.Feather_SB.Enabled = False
        Me.Feather_SB.Location = New System.Drawing.Point(8, 22)
        Me.Feather_SB.Name = "Feather_SB"
        Me.Feather_SB.Size = New System.Drawing.Size(45, 20)
        Me.Feather_SB.TabIndex = 3
        Me.Feather_SB.Text = "SB"
        '
        'Feather_PS
        '
        Me.Feather_PS.Enabled = False
        Me.Feather_PS.Location = New System.Drawing.Point(58, 22)
        Me.Feather_PS.Name = "Feather_PS"
        Me.Feather_PS.Size = New System.Drawing.Size(45, 20)
        Me.Feather_PS.TabIndex = 4
        Me.Feather_PS.Text = "PS"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(236, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Feather (°)"
        '
        'FeatherValue
        '
        Me.FeatherValue.Enabled = False
        Me.FeatherValue.Location = New System.Drawing.Point(236, 50)
        Me.FeatherValue.Maximum = New Decimal(30)
        Me.FeatherValue.Name = "FeatherValue"
        Me.FeatherValue.Size = New System.Drawing.Size(60, 20)
        Me.FeatherValue.TabIndex = 5
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox1)
        Me.GroupBox7.Controls.Add(Me.Offset_SB)
        Me.GroupBox7.Controls.Add(Me.Offset_PS)
        Me.GroupBox7.Controls.Add(Me.Offset)
        Me.GroupBox7.Location = New System.Drawing.Point(305, 26)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(228, 52)
        Me.GroupBox7.Text = "Offset"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "Show"
        '
        'Offset_SB
        '
        Me.Offset_SB.Enabled = False
        Me.Offset_SB.Location = New System.Drawing.Point(66, 22)
        Me.Offset_SB.Name = "Offset_SB"
        Me.Offset_SB.Size = New System.Drawing.Size(50, 20)
        Me.Offset_SB.TabIndex = 7
        Me.Offset_SB.Text = "DC+"
        '
        'Offset_PS
        '
        Me.Offset_PS.Enabled = False
        Me.Offset_PS.Location = New System.Drawing.Point(118, 22)
        Me.Offset_PS.Name = "Offset_PS"
        Me.Offset_PS.Size = New System.Drawing.Size(50, 20)
        Me.Offset_PS.TabIndex = 8
        Me.Offset_PS.Text = "DC-"
        '
        'Offset
        '
        Me.Offset.Enabled = False
        Me.Offset.Increment = New Decimal(10)
        Me.Offset.Location = New System.Drawing.Point(170, 21)
        Me.Offset.Maximum = New Decimal(1000)
        Me.Offset.Name = "Offset"
        Me.Offset.Size = New System.Drawing.Size(52, 20)
        Me.Offset.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(539, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Details"
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(539, 54)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Save Defaults"
        Me.Button2.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(645, 26)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(530, 108)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 12
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Streamer_No)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Streamer_L)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Leadin_L)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Spur_Line)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Sep_Line)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.SuperWideTow)
        Me.TabPage1.Controls.Add(Me.Label51)
        Me.TabPage1.Controls.Add(Me.NumericUpDown3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Parameters"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Deploy Streamers"
        '
        'Streamer_No
        '
        Me.Streamer_No.Location = New System.Drawing.Point(114, 8)
        Me.Streamer_No.Maximum = New Decimal(20)
        Me.Streamer_No.Name = "Streamer_No"
        Me.Streamer_No.Size = New System.Drawing.Size(58, 20)
        Me.Streamer_No.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Streamer (m)"
        '
        'Streamer_L
        '
        Me.Streamer_L.Increment = New Decimal(100)
        Me.Streamer_L.Location = New System.Drawing.Point(114, 32)
        Me.Streamer_L.Maximum = New Decimal(20000)
        Me.Streamer_L.Name = "Streamer_L"
        Me.Streamer_L.Size = New System.Drawing.Size(58, 20)
        Me.Streamer_L.TabIndex = 14
        Me.Streamer_L.Value = New Decimal(6000)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Lead-in (m)"
        '
        'Leadin_L
        '
        Me.Leadin_L.Increment = New Decimal(10)
        Me.Leadin_L.Location = New System.Drawing.Point(114, 56)
        Me.Leadin_L.Maximum = New Decimal(5000)
        Me.Leadin_L.Name = "Leadin_L"
        Me.Leadin_L.Size = New System.Drawing.Size(58, 20)
        Me.Leadin_L.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(179, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Spur line (m)"
        '
        'Spur_Line
        '
        Me.Spur_Line.Increment = New Decimal(10)
        Me.Spur_Line.Location = New System.Drawing.Point(287, 8)
        Me.Spur_Line.Maximum = New Decimal(5000)
        Me.Spur_Line.Name = "Spur_Line"
        Me.Spur_Line.Size = New System.Drawing.Size(58, 20)
        Me.Spur_Line.TabIndex = 16
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(179, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Separation (m)"
        '
        'Sep_Line
        '
        Me.Sep_Line.Increment = New Decimal(25)
        Me.Sep_Line.Location = New System.Drawing.Point(287, 32)
        Me.Sep_Line.Maximum = New Decimal(1000)
        Me.Sep_Line.Name = "Sep_Line"
        Me.Sep_Line.Size = New System.Drawing.Size(58, 20)
        Me.Sep_Line.TabIndex = 17
        Me.Sep_Line.Value = New Decimal(100)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(179, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Wide tow (m)"
        '
        'SuperWideTow
        '
        Me.SuperWideTow.Increment = New Decimal(10)
        Me.SuperWideTow.Location = New System.Drawing.Point(287, 56)
        Me.SuperWideTow.Maximum = New Decimal(5000)
        Me.SuperWideTow.Name = "SuperWideTow"
        Me.SuperWideTow.Size = New System.Drawing.Size(58, 20)
        Me.SuperWideTow.TabIndex = 18
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(352, 11)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "Speed (kn)"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DecimalPlaces = 1
        Me.NumericUpDown3.Increment = New Decimal(CType(0.1, Decimal))
        Me.NumericUpDown3.Location = New System.Drawing.Point(460, 8)
        Me.NumericUpDown3.Maximum = New Decimal(20)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(58, 20)
        Me.NumericUpDown3.TabIndex = 19
        Me.NumericUpDown3.Value = New Decimal(CType(4.5, Decimal))
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(-30, 120)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "OBSTRUCTION"
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(-30, 635)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "OBSTRUCTION"
        Me.Label23.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(10, 84)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "Feather vector"
        Me.Label56.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(100, 84)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "0"
        Me.Label52.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(150, 84)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "m"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(180, 84)
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "Cross current"
        Me.Label57.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(265, 84)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "0.00"
        Me.Label53.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(310, 84)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "kn"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(210, 170)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Track CPA"
        Me.Label10.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(210, 187)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(70, 20)
        Me.TextBox1.TabIndex = 20
        Me.TextBox1.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(282, 190)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "m"
        Me.Label24.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(210, 213)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(70, 20)
        Me.TextBox3.TabIndex = 21
        Me.TextBox3.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(282, 216)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "nm"
        Me.Label12.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(210, 520)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Track CPA"
        Me.Label11.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(210, 537)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(70, 20)
        Me.TextBox4.TabIndex = 22
        Me.TextBox4.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(282, 540)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "m"
        Me.Label25.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(210, 563)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(70, 20)
        Me.TextBox6.TabIndex = 23
        Me.TextBox6.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(282, 566)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "nm"
        Me.Label17.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(355, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Spread head"
        Me.Label13.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(355, 187)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(70, 20)
        Me.TextBox2.TabIndex = 24
        Me.TextBox2.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(427, 190)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "m"
        Me.Label14.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(355, 520)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Spread head"
        Me.Label18.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(355, 537)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(70, 20)
        Me.TextBox5.TabIndex = 25
        Me.TextBox5.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(427, 540)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "m"
        Me.Label19.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(955, 170)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Tail CPA"
        Me.Label15.Visible = False
        '
        'CPA_ValueBox_SB
        '
        Me.CPA_ValueBox_SB.BackColor = System.Drawing.Color.Cyan
        Me.CPA_ValueBox_SB.Increment = New Decimal(50)
        Me.CPA_ValueBox_SB.Location = New System.Drawing.Point(955, 187)
        Me.CPA_ValueBox_SB.Maximum = New Decimal(10000)
        Me.CPA_ValueBox_SB.Name = "CPA_ValueBox_SB"
        Me.CPA_ValueBox_SB.Size = New System.Drawing.Size(70, 20)
        Me.CPA_ValueBox_SB.TabIndex = 26
        Me.CPA_ValueBox_SB.Value = New Decimal(500)
        Me.CPA_ValueBox_SB.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(1027, 190)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "m"
        Me.Label16.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(955, 520)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Tail CPA"
        Me.Label20.Visible = False
        '
        'CPA_ValueBox_PS
        '
        Me.CPA_ValueBox_PS.BackColor = System.Drawing.Color.Cyan
        Me.CPA_ValueBox_PS.Increment = New Decimal(50)
        Me.CPA_ValueBox_PS.Location = New System.Drawing.Point(955, 537)
        Me.CPA_ValueBox_PS.Maximum = New Decimal(10000)
        Me.CPA_ValueBox_PS.Name = "CPA_ValueBox_PS"
        Me.CPA_ValueBox_PS.Size = New System.Drawing.Size(70, 20)
        Me.CPA_ValueBox_PS.TabIndex = 27
        Me.CPA_ValueBox_PS.Value = New Decimal(500)
        Me.CPA_ValueBox_PS.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(1027, 540)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "m"
        Me.Label21.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(560, 150)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Feather fwd CPA"
        Me.Label29.Visible = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Increment = New Decimal(50)
        Me.NumericUpDown1.Location = New System.Drawing.Point(560, 167)
        Me.NumericUpDown1.Maximum = New Decimal(10000)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown1.TabIndex = 28
        Me.NumericUpDown1.Value = New Decimal(500)
        Me.NumericUpDown1.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(632, 170)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "m"
        Me.Label62.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(560, 192)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "Tail fwd"
        Me.Label59.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(560, 209)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(70, 20)
        Me.TextBox7.TabIndex = 29
        Me.TextBox7.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(632, 212)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "m"
        Me.Label27.Visible = False
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(660, 167)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(70, 20)
        Me.TextBox9.TabIndex = 30
        Me.TextBox9.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(660, 209)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(70, 20)
        Me.TextBox10.TabIndex = 31
        Me.TextBox10.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(560, 520)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Feather fwd CPA"
        Me.Label30.Visible = False
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Increment = New Decimal(50)
        Me.NumericUpDown2.Location = New System.Drawing.Point(560, 537)
        Me.NumericUpDown2.Maximum = New Decimal(10000)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown2.TabIndex = 32
        Me.NumericUpDown2.Value = New Decimal(500)
        Me.NumericUpDown2.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(632, 540)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "m"
        Me.Label63.Visible = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(560, 562)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "Tail fwd"
        Me.Label58.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(560, 579)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(70, 20)
        Me.TextBox8.TabIndex = 33
        Me.TextBox8.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(632, 582)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "m"
        Me.Label28.Visible = False
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(660, 537)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(70, 20)
        Me.TextBox12.TabIndex = 34
        Me.TextBox12.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(660, 579)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(70, 20)
        Me.TextBox11.TabIndex = 35
        Me.TextBox11.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(23, 383)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "DC="
        Me.Label8.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(48, 383)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "0"
        Me.Label26.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(23, 383)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = ">"
        Me.Label9.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label31.Location = New System.Drawing.Point(1075, 287)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "1"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label32.Location = New System.Drawing.Point(1075, 297)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "2"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label33.Location = New System.Drawing.Point(1075, 307)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "3"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label34.Location = New System.Drawing.Point(1075, 317)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "4"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label35.Location = New System.Drawing.Point(1075, 327)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "5"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label36.Location = New System.Drawing.Point(1075, 337)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "6"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label37.Location = New System.Drawing.Point(1075, 347)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "7"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label38.Location = New System.Drawing.Point(1075, 357)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "8"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label39.Location = New System.Drawing.Point(1075, 367)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "9"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label40.Location = New System.Drawing.Point(1075, 377)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "10"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label61.Location = New System.Drawing.Point(1075, 383)
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "11"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label41.Location = New System.Drawing.Point(1075, 387)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "12"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label42.Location = New System.Drawing.Point(1075, 397)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "13"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label43.Location = New System.Drawing.Point(1075, 407)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "14"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label44.Location = New System.Drawing.Point(1075, 417)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "15"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label45.Location = New System.Drawing.Point(1075, 427)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "16"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label46.Location = New System.Drawing.Point(1075, 437)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "17"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label47.Location = New System.Drawing.Point(1075, 447)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "18"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label48.Location = New System.Drawing.Point(1075, 457)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "19"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label49.Location = New System.Drawing.Point(1075, 467)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "20"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label50.Location = New System.Drawing.Point(1075, 477)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "21"
        '
        'Timer1
        '
        Me.Timer1.Interval = 30
        '
        'Timer2
        '
        Me.Timer2.Interval = 30
        '
        'form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1180, 700)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.FeatherValue)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.CPA_ValueBox_SB)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.CPA_ValueBox_PS)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "form1"
        Me.Text = "ClosePass_20"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.FeatherValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Offset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Streamer_No, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Streamer_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Leadin_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Spur_Line, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sep_Line, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuperWideTow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPA_ValueBox_SB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPA_ValueBox_PS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label


    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OvalShape21 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape22 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape29 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape28 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape27 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape26 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape25 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape24 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape23 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape34 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape33 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape32 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape31 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape30 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape36 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape35 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape84 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape83 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape85 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape86 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape37 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape40 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape39 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape38 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents OvalShape44 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape43 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape42 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape41 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape88 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape87 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape90 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape89 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape91 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape92 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape94 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape93 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape45 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape97 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape96 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape95 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape46 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Options As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Helideck_PosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoHelideckToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForcastleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MidshipToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AftToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShipsColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueShipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedShipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineShape137 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents OvalShape47 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
End Class
