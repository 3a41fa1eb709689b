Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MAIN2006 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMAIN1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CMENNU1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENNU2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENNU3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENNU4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENNU5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENNU6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENNU7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator77 = New System.Windows.Forms.ToolStripSeparator
        Me.CMAIN2 = New System.Windows.Forms.ToolStripMenuItem
        Me.CMENU8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator78 = New System.Windows.Forms.ToolStripSeparator
        Me.CMAIN3 = New System.Windows.Forms.ToolStripMenuItem
        Me.CMENU11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator49 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator50 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator51 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator52 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator53 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator79 = New System.Windows.Forms.ToolStripSeparator
        Me.CMAIN4 = New System.Windows.Forms.ToolStripMenuItem
        Me.CMENU16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator54 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator55 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator56 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator57 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator80 = New System.Windows.Forms.ToolStripSeparator
        Me.CMAIN5 = New System.Windows.Forms.ToolStripMenuItem
        Me.CMENU20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator58 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator59 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator60 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator61 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator62 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator81 = New System.Windows.Forms.ToolStripSeparator
        Me.CMAIN6 = New System.Windows.Forms.ToolStripMenuItem
        Me.CMENU25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator63 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator64 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator65 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator66 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU29 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator67 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator82 = New System.Windows.Forms.ToolStripSeparator
        Me.CMAIN7 = New System.Windows.Forms.ToolStripMenuItem
        Me.CMENU30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator68 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator83 = New System.Windows.Forms.ToolStripSeparator
        Me.CMAIN8 = New System.Windows.Forms.ToolStripMenuItem
        Me.CMENU31 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator69 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU32 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator70 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU33 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator71 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU34 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator72 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU35 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator73 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator84 = New System.Windows.Forms.ToolStripSeparator
        Me.CMAIN9 = New System.Windows.Forms.ToolStripMenuItem
        Me.CMENU36 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator74 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU37 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator75 = New System.Windows.Forms.ToolStripSeparator
        Me.CMENU38 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator76 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator85 = New System.Windows.Forms.ToolStripSeparator
        Me.TBUTTON1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.MAIN1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU1001 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1002 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1003 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1004 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1005 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1006 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1007 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.MAIN2 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU1008 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1009 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1010 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.MAIN3 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU1011 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1012 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1013 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1014 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1015 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.MAIN4 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU1016 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1017 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1018 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1019 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.MAIN5 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU1020 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1021 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1022 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1023 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1024 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator
        Me.MAIN6 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU1025 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1026 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1027 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1028 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1029 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator
        Me.MAIN7 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU1030 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator
        Me.MAIN8 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU1031 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator40 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1032 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1033 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1034 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1035 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator
        Me.MAIN9 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU1036 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator46 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1037 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator47 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU1038 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator48 = New System.Windows.Forms.ToolStripSeparator
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.TSL1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TSL2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TSL3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TSL4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TSL5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TSL6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TBUTTON2 = New System.Windows.Forms.ToolStripButton
        Me.TBUTTON3 = New System.Windows.Forms.ToolStripButton
        Me.TBUTTON4 = New System.Windows.Forms.ToolStripButton
        Me.TBUTTON5 = New System.Windows.Forms.ToolStripButton
        Me.TBUTTON6 = New System.Windows.Forms.ToolStripButton
        Me.TBUTTON7 = New System.Windows.Forms.ToolStripButton
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.NEWEVENTS = New System.Windows.Forms.Label
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.MAIN2006.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.BackColor = System.Drawing.Color.Pink
        Me.MenuStrip1.ContextMenuStrip = Me.MAIN2006
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MAIN1, Me.MAIN2, Me.MAIN3, Me.MAIN4, Me.MAIN5, Me.MAIN6, Me.MAIN7, Me.MAIN8, Me.MAIN9})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.ShowItemToolTips = True
        '
        'MAIN2006
        '
        Me.MAIN2006.BackColor = System.Drawing.Color.Pink
        resources.ApplyResources(Me.MAIN2006, "MAIN2006")
        Me.MAIN2006.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMAIN1, Me.ToolStripSeparator77, Me.CMAIN2, Me.ToolStripSeparator78, Me.CMAIN3, Me.ToolStripSeparator79, Me.CMAIN4, Me.ToolStripSeparator80, Me.CMAIN5, Me.ToolStripSeparator81, Me.CMAIN6, Me.ToolStripSeparator82, Me.CMAIN7, Me.ToolStripSeparator83, Me.CMAIN8, Me.ToolStripSeparator84, Me.CMAIN9, Me.ToolStripSeparator85})
        Me.MAIN2006.Name = "MAIN2006"
        Me.MAIN2006.OwnerItem = Me.TBUTTON1
        '
        'CMAIN1
        '
        Me.CMAIN1.BackColor = System.Drawing.Color.Pink
        Me.CMAIN1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMAIN1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMENNU1, Me.ToolStripSeparator16, Me.CMENNU2, Me.ToolStripSeparator17, Me.CMENNU3, Me.ToolStripSeparator18, Me.CMENNU4, Me.ToolStripSeparator19, Me.CMENNU5, Me.ToolStripSeparator20, Me.CMENNU6, Me.ToolStripSeparator21, Me.CMENNU7, Me.ToolStripSeparator22})
        resources.ApplyResources(Me.CMAIN1, "CMAIN1")
        Me.CMAIN1.Name = "CMAIN1"
        '
        'CMENNU1
        '
        Me.CMENNU1.BackColor = System.Drawing.Color.Pink
        Me.CMENNU1.Name = "CMENNU1"
        resources.ApplyResources(Me.CMENNU1, "CMENNU1")
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator16.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        '
        'CMENNU2
        '
        Me.CMENNU2.BackColor = System.Drawing.Color.Pink
        Me.CMENNU2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENNU2.Name = "CMENNU2"
        resources.ApplyResources(Me.CMENNU2, "CMENNU2")
        '
        'ToolStripSeparator17
        '
        resources.ApplyResources(Me.ToolStripSeparator17, "ToolStripSeparator17")
        Me.ToolStripSeparator17.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator17.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        '
        'CMENNU3
        '
        Me.CMENNU3.BackColor = System.Drawing.Color.Pink
        Me.CMENNU3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENNU3.Name = "CMENNU3"
        resources.ApplyResources(Me.CMENNU3, "CMENNU3")
        '
        'ToolStripSeparator18
        '
        resources.ApplyResources(Me.ToolStripSeparator18, "ToolStripSeparator18")
        Me.ToolStripSeparator18.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator18.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        '
        'CMENNU4
        '
        Me.CMENNU4.BackColor = System.Drawing.Color.Pink
        Me.CMENNU4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENNU4.Name = "CMENNU4"
        resources.ApplyResources(Me.CMENNU4, "CMENNU4")
        '
        'ToolStripSeparator19
        '
        resources.ApplyResources(Me.ToolStripSeparator19, "ToolStripSeparator19")
        Me.ToolStripSeparator19.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator19.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        '
        'CMENNU5
        '
        Me.CMENNU5.BackColor = System.Drawing.Color.Pink
        Me.CMENNU5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENNU5.Name = "CMENNU5"
        resources.ApplyResources(Me.CMENNU5, "CMENNU5")
        '
        'ToolStripSeparator20
        '
        resources.ApplyResources(Me.ToolStripSeparator20, "ToolStripSeparator20")
        Me.ToolStripSeparator20.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator20.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        '
        'CMENNU6
        '
        Me.CMENNU6.BackColor = System.Drawing.Color.Pink
        Me.CMENNU6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENNU6.Name = "CMENNU6"
        resources.ApplyResources(Me.CMENNU6, "CMENNU6")
        '
        'ToolStripSeparator21
        '
        resources.ApplyResources(Me.ToolStripSeparator21, "ToolStripSeparator21")
        Me.ToolStripSeparator21.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator21.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        '
        'CMENNU7
        '
        Me.CMENNU7.BackColor = System.Drawing.Color.Pink
        Me.CMENNU7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENNU7.Name = "CMENNU7"
        resources.ApplyResources(Me.CMENNU7, "CMENNU7")
        '
        'ToolStripSeparator22
        '
        resources.ApplyResources(Me.ToolStripSeparator22, "ToolStripSeparator22")
        Me.ToolStripSeparator22.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator22.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        '
        'ToolStripSeparator77
        '
        Me.ToolStripSeparator77.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator77.Name = "ToolStripSeparator77"
        resources.ApplyResources(Me.ToolStripSeparator77, "ToolStripSeparator77")
        '
        'CMAIN2
        '
        Me.CMAIN2.BackColor = System.Drawing.Color.Pink
        Me.CMAIN2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMAIN2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMENU8, Me.ToolStripSeparator23, Me.CMENU9, Me.ToolStripSeparator24, Me.CMENU10, Me.ToolStripSeparator25})
        Me.CMAIN2.Name = "CMAIN2"
        resources.ApplyResources(Me.CMAIN2, "CMAIN2")
        '
        'CMENU8
        '
        resources.ApplyResources(Me.CMENU8, "CMENU8")
        Me.CMENU8.BackColor = System.Drawing.Color.Pink
        Me.CMENU8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENU8.Name = "CMENU8"
        '
        'ToolStripSeparator23
        '
        resources.ApplyResources(Me.ToolStripSeparator23, "ToolStripSeparator23")
        Me.ToolStripSeparator23.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator23.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        '
        'CMENU9
        '
        Me.CMENU9.BackColor = System.Drawing.Color.Pink
        Me.CMENU9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENU9.Name = "CMENU9"
        resources.ApplyResources(Me.CMENU9, "CMENU9")
        '
        'ToolStripSeparator24
        '
        resources.ApplyResources(Me.ToolStripSeparator24, "ToolStripSeparator24")
        Me.ToolStripSeparator24.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator24.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        '
        'CMENU10
        '
        Me.CMENU10.BackColor = System.Drawing.Color.Pink
        Me.CMENU10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENU10.Name = "CMENU10"
        resources.ApplyResources(Me.CMENU10, "CMENU10")
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator25.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        resources.ApplyResources(Me.ToolStripSeparator25, "ToolStripSeparator25")
        '
        'ToolStripSeparator78
        '
        Me.ToolStripSeparator78.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator78.Name = "ToolStripSeparator78"
        resources.ApplyResources(Me.ToolStripSeparator78, "ToolStripSeparator78")
        '
        'CMAIN3
        '
        Me.CMAIN3.BackColor = System.Drawing.Color.Pink
        Me.CMAIN3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMAIN3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMENU11, Me.ToolStripSeparator49, Me.CMENU12, Me.ToolStripSeparator50, Me.CMENU13, Me.ToolStripSeparator51, Me.CMENU14, Me.ToolStripSeparator52, Me.CMENU15, Me.ToolStripSeparator53})
        Me.CMAIN3.Name = "CMAIN3"
        resources.ApplyResources(Me.CMAIN3, "CMAIN3")
        '
        'CMENU11
        '
        resources.ApplyResources(Me.CMENU11, "CMENU11")
        Me.CMENU11.BackColor = System.Drawing.Color.Pink
        Me.CMENU11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENU11.Name = "CMENU11"
        '
        'ToolStripSeparator49
        '
        resources.ApplyResources(Me.ToolStripSeparator49, "ToolStripSeparator49")
        Me.ToolStripSeparator49.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator49.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator49.Name = "ToolStripSeparator49"
        '
        'CMENU12
        '
        resources.ApplyResources(Me.CMENU12, "CMENU12")
        Me.CMENU12.BackColor = System.Drawing.Color.Pink
        Me.CMENU12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENU12.Name = "CMENU12"
        '
        'ToolStripSeparator50
        '
        resources.ApplyResources(Me.ToolStripSeparator50, "ToolStripSeparator50")
        Me.ToolStripSeparator50.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator50.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator50.Name = "ToolStripSeparator50"
        '
        'CMENU13
        '
        resources.ApplyResources(Me.CMENU13, "CMENU13")
        Me.CMENU13.BackColor = System.Drawing.Color.Pink
        Me.CMENU13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENU13.Name = "CMENU13"
        '
        'ToolStripSeparator51
        '
        Me.ToolStripSeparator51.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator51.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator51.Name = "ToolStripSeparator51"
        resources.ApplyResources(Me.ToolStripSeparator51, "ToolStripSeparator51")
        '
        'CMENU14
        '
        Me.CMENU14.BackColor = System.Drawing.Color.Pink
        Me.CMENU14.Name = "CMENU14"
        resources.ApplyResources(Me.CMENU14, "CMENU14")
        '
        'ToolStripSeparator52
        '
        Me.ToolStripSeparator52.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator52.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator52.Name = "ToolStripSeparator52"
        resources.ApplyResources(Me.ToolStripSeparator52, "ToolStripSeparator52")
        '
        'CMENU15
        '
        Me.CMENU15.BackColor = System.Drawing.Color.Pink
        Me.CMENU15.Name = "CMENU15"
        resources.ApplyResources(Me.CMENU15, "CMENU15")
        '
        'ToolStripSeparator53
        '
        Me.ToolStripSeparator53.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator53.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator53.Name = "ToolStripSeparator53"
        resources.ApplyResources(Me.ToolStripSeparator53, "ToolStripSeparator53")
        '
        'ToolStripSeparator79
        '
        Me.ToolStripSeparator79.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator79.Name = "ToolStripSeparator79"
        resources.ApplyResources(Me.ToolStripSeparator79, "ToolStripSeparator79")
        '
        'CMAIN4
        '
        Me.CMAIN4.BackColor = System.Drawing.Color.Pink
        Me.CMAIN4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMAIN4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMENU16, Me.ToolStripSeparator54, Me.CMENU17, Me.ToolStripSeparator55, Me.CMENU18, Me.ToolStripSeparator56, Me.CMENU19, Me.ToolStripSeparator57})
        Me.CMAIN4.Name = "CMAIN4"
        resources.ApplyResources(Me.CMAIN4, "CMAIN4")
        '
        'CMENU16
        '
        resources.ApplyResources(Me.CMENU16, "CMENU16")
        Me.CMENU16.BackColor = System.Drawing.Color.Pink
        Me.CMENU16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENU16.Name = "CMENU16"
        '
        'ToolStripSeparator54
        '
        resources.ApplyResources(Me.ToolStripSeparator54, "ToolStripSeparator54")
        Me.ToolStripSeparator54.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator54.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator54.Name = "ToolStripSeparator54"
        '
        'CMENU17
        '
        resources.ApplyResources(Me.CMENU17, "CMENU17")
        Me.CMENU17.BackColor = System.Drawing.Color.Pink
        Me.CMENU17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENU17.Name = "CMENU17"
        '
        'ToolStripSeparator55
        '
        resources.ApplyResources(Me.ToolStripSeparator55, "ToolStripSeparator55")
        Me.ToolStripSeparator55.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator55.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        '
        'CMENU18
        '
        resources.ApplyResources(Me.CMENU18, "CMENU18")
        Me.CMENU18.BackColor = System.Drawing.Color.Pink
        Me.CMENU18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENU18.Name = "CMENU18"
        '
        'ToolStripSeparator56
        '
        resources.ApplyResources(Me.ToolStripSeparator56, "ToolStripSeparator56")
        Me.ToolStripSeparator56.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator56.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator56.Name = "ToolStripSeparator56"
        '
        'CMENU19
        '
        resources.ApplyResources(Me.CMENU19, "CMENU19")
        Me.CMENU19.BackColor = System.Drawing.Color.Pink
        Me.CMENU19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CMENU19.Name = "CMENU19"
        '
        'ToolStripSeparator57
        '
        resources.ApplyResources(Me.ToolStripSeparator57, "ToolStripSeparator57")
        Me.ToolStripSeparator57.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator57.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator57.Name = "ToolStripSeparator57"
        '
        'ToolStripSeparator80
        '
        Me.ToolStripSeparator80.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator80.Name = "ToolStripSeparator80"
        resources.ApplyResources(Me.ToolStripSeparator80, "ToolStripSeparator80")
        '
        'CMAIN5
        '
        Me.CMAIN5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMENU20, Me.ToolStripSeparator58, Me.CMENU21, Me.ToolStripSeparator59, Me.CMENU22, Me.ToolStripSeparator60, Me.CMENU23, Me.ToolStripSeparator61, Me.CMENU24, Me.ToolStripSeparator62})
        Me.CMAIN5.Name = "CMAIN5"
        resources.ApplyResources(Me.CMAIN5, "CMAIN5")
        '
        'CMENU20
        '
        Me.CMENU20.BackColor = System.Drawing.Color.Pink
        Me.CMENU20.Name = "CMENU20"
        resources.ApplyResources(Me.CMENU20, "CMENU20")
        '
        'ToolStripSeparator58
        '
        Me.ToolStripSeparator58.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator58.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator58.Name = "ToolStripSeparator58"
        resources.ApplyResources(Me.ToolStripSeparator58, "ToolStripSeparator58")
        '
        'CMENU21
        '
        Me.CMENU21.BackColor = System.Drawing.Color.Pink
        Me.CMENU21.Name = "CMENU21"
        resources.ApplyResources(Me.CMENU21, "CMENU21")
        '
        'ToolStripSeparator59
        '
        Me.ToolStripSeparator59.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator59.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator59.Name = "ToolStripSeparator59"
        resources.ApplyResources(Me.ToolStripSeparator59, "ToolStripSeparator59")
        '
        'CMENU22
        '
        Me.CMENU22.BackColor = System.Drawing.Color.Pink
        Me.CMENU22.Name = "CMENU22"
        resources.ApplyResources(Me.CMENU22, "CMENU22")
        '
        'ToolStripSeparator60
        '
        Me.ToolStripSeparator60.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator60.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator60.Name = "ToolStripSeparator60"
        resources.ApplyResources(Me.ToolStripSeparator60, "ToolStripSeparator60")
        '
        'CMENU23
        '
        Me.CMENU23.BackColor = System.Drawing.Color.Pink
        Me.CMENU23.Name = "CMENU23"
        resources.ApplyResources(Me.CMENU23, "CMENU23")
        '
        'ToolStripSeparator61
        '
        Me.ToolStripSeparator61.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator61.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator61.Name = "ToolStripSeparator61"
        resources.ApplyResources(Me.ToolStripSeparator61, "ToolStripSeparator61")
        '
        'CMENU24
        '
        Me.CMENU24.BackColor = System.Drawing.Color.Pink
        Me.CMENU24.Name = "CMENU24"
        resources.ApplyResources(Me.CMENU24, "CMENU24")
        '
        'ToolStripSeparator62
        '
        Me.ToolStripSeparator62.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator62.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator62.Name = "ToolStripSeparator62"
        resources.ApplyResources(Me.ToolStripSeparator62, "ToolStripSeparator62")
        '
        'ToolStripSeparator81
        '
        Me.ToolStripSeparator81.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator81.Name = "ToolStripSeparator81"
        resources.ApplyResources(Me.ToolStripSeparator81, "ToolStripSeparator81")
        '
        'CMAIN6
        '
        Me.CMAIN6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMENU25, Me.ToolStripSeparator63, Me.CMENU26, Me.ToolStripSeparator64, Me.CMENU27, Me.ToolStripSeparator65, Me.CMENU28, Me.ToolStripSeparator66, Me.CMENU29, Me.ToolStripSeparator67})
        Me.CMAIN6.Name = "CMAIN6"
        resources.ApplyResources(Me.CMAIN6, "CMAIN6")
        '
        'CMENU25
        '
        Me.CMENU25.BackColor = System.Drawing.Color.Pink
        Me.CMENU25.Name = "CMENU25"
        resources.ApplyResources(Me.CMENU25, "CMENU25")
        '
        'ToolStripSeparator63
        '
        Me.ToolStripSeparator63.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator63.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator63.Name = "ToolStripSeparator63"
        resources.ApplyResources(Me.ToolStripSeparator63, "ToolStripSeparator63")
        '
        'CMENU26
        '
        Me.CMENU26.BackColor = System.Drawing.Color.Pink
        Me.CMENU26.Name = "CMENU26"
        resources.ApplyResources(Me.CMENU26, "CMENU26")
        '
        'ToolStripSeparator64
        '
        Me.ToolStripSeparator64.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator64.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator64.Name = "ToolStripSeparator64"
        resources.ApplyResources(Me.ToolStripSeparator64, "ToolStripSeparator64")
        '
        'CMENU27
        '
        Me.CMENU27.BackColor = System.Drawing.Color.Pink
        Me.CMENU27.Name = "CMENU27"
        resources.ApplyResources(Me.CMENU27, "CMENU27")
        '
        'ToolStripSeparator65
        '
        Me.ToolStripSeparator65.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator65.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator65.Name = "ToolStripSeparator65"
        resources.ApplyResources(Me.ToolStripSeparator65, "ToolStripSeparator65")
        '
        'CMENU28
        '
        Me.CMENU28.BackColor = System.Drawing.Color.Pink
        Me.CMENU28.Name = "CMENU28"
        resources.ApplyResources(Me.CMENU28, "CMENU28")
        '
        'ToolStripSeparator66
        '
        Me.ToolStripSeparator66.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator66.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator66.Name = "ToolStripSeparator66"
        resources.ApplyResources(Me.ToolStripSeparator66, "ToolStripSeparator66")
        '
        'CMENU29
        '
        Me.CMENU29.BackColor = System.Drawing.Color.Pink
        Me.CMENU29.Name = "CMENU29"
        resources.ApplyResources(Me.CMENU29, "CMENU29")
        '
        'ToolStripSeparator67
        '
        Me.ToolStripSeparator67.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator67.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator67.Name = "ToolStripSeparator67"
        resources.ApplyResources(Me.ToolStripSeparator67, "ToolStripSeparator67")
        '
        'ToolStripSeparator82
        '
        Me.ToolStripSeparator82.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator82.Name = "ToolStripSeparator82"
        resources.ApplyResources(Me.ToolStripSeparator82, "ToolStripSeparator82")
        '
        'CMAIN7
        '
        Me.CMAIN7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMENU30, Me.ToolStripSeparator68})
        Me.CMAIN7.Name = "CMAIN7"
        resources.ApplyResources(Me.CMAIN7, "CMAIN7")
        '
        'CMENU30
        '
        Me.CMENU30.BackColor = System.Drawing.Color.Pink
        Me.CMENU30.Name = "CMENU30"
        resources.ApplyResources(Me.CMENU30, "CMENU30")
        '
        'ToolStripSeparator68
        '
        Me.ToolStripSeparator68.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator68.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator68.Name = "ToolStripSeparator68"
        resources.ApplyResources(Me.ToolStripSeparator68, "ToolStripSeparator68")
        '
        'ToolStripSeparator83
        '
        Me.ToolStripSeparator83.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator83.Name = "ToolStripSeparator83"
        resources.ApplyResources(Me.ToolStripSeparator83, "ToolStripSeparator83")
        '
        'CMAIN8
        '
        Me.CMAIN8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMENU31, Me.ToolStripSeparator69, Me.CMENU32, Me.ToolStripSeparator70, Me.CMENU33, Me.ToolStripSeparator71, Me.CMENU34, Me.ToolStripSeparator72, Me.CMENU35, Me.ToolStripSeparator73})
        Me.CMAIN8.Name = "CMAIN8"
        resources.ApplyResources(Me.CMAIN8, "CMAIN8")
        '
        'CMENU31
        '
        Me.CMENU31.BackColor = System.Drawing.Color.Pink
        Me.CMENU31.Name = "CMENU31"
        resources.ApplyResources(Me.CMENU31, "CMENU31")
        '
        'ToolStripSeparator69
        '
        Me.ToolStripSeparator69.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator69.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator69.Name = "ToolStripSeparator69"
        resources.ApplyResources(Me.ToolStripSeparator69, "ToolStripSeparator69")
        '
        'CMENU32
        '
        Me.CMENU32.BackColor = System.Drawing.Color.Pink
        Me.CMENU32.Name = "CMENU32"
        resources.ApplyResources(Me.CMENU32, "CMENU32")
        '
        'ToolStripSeparator70
        '
        Me.ToolStripSeparator70.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator70.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator70.Name = "ToolStripSeparator70"
        resources.ApplyResources(Me.ToolStripSeparator70, "ToolStripSeparator70")
        '
        'CMENU33
        '
        Me.CMENU33.BackColor = System.Drawing.Color.Pink
        Me.CMENU33.Name = "CMENU33"
        resources.ApplyResources(Me.CMENU33, "CMENU33")
        '
        'ToolStripSeparator71
        '
        Me.ToolStripSeparator71.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator71.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator71.Name = "ToolStripSeparator71"
        resources.ApplyResources(Me.ToolStripSeparator71, "ToolStripSeparator71")
        '
        'CMENU34
        '
        Me.CMENU34.BackColor = System.Drawing.Color.Pink
        Me.CMENU34.Name = "CMENU34"
        resources.ApplyResources(Me.CMENU34, "CMENU34")
        '
        'ToolStripSeparator72
        '
        Me.ToolStripSeparator72.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator72.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator72.Name = "ToolStripSeparator72"
        resources.ApplyResources(Me.ToolStripSeparator72, "ToolStripSeparator72")
        '
        'CMENU35
        '
        Me.CMENU35.BackColor = System.Drawing.Color.Pink
        Me.CMENU35.Name = "CMENU35"
        resources.ApplyResources(Me.CMENU35, "CMENU35")
        '
        'ToolStripSeparator73
        '
        Me.ToolStripSeparator73.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator73.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator73.Name = "ToolStripSeparator73"
        resources.ApplyResources(Me.ToolStripSeparator73, "ToolStripSeparator73")
        '
        'ToolStripSeparator84
        '
        Me.ToolStripSeparator84.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator84.Name = "ToolStripSeparator84"
        resources.ApplyResources(Me.ToolStripSeparator84, "ToolStripSeparator84")
        '
        'CMAIN9
        '
        Me.CMAIN9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMENU36, Me.ToolStripSeparator74, Me.CMENU37, Me.ToolStripSeparator75, Me.CMENU38, Me.ToolStripSeparator76})
        Me.CMAIN9.Name = "CMAIN9"
        resources.ApplyResources(Me.CMAIN9, "CMAIN9")
        '
        'CMENU36
        '
        Me.CMENU36.BackColor = System.Drawing.Color.Pink
        Me.CMENU36.Name = "CMENU36"
        resources.ApplyResources(Me.CMENU36, "CMENU36")
        '
        'ToolStripSeparator74
        '
        Me.ToolStripSeparator74.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator74.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator74.Name = "ToolStripSeparator74"
        resources.ApplyResources(Me.ToolStripSeparator74, "ToolStripSeparator74")
        '
        'CMENU37
        '
        Me.CMENU37.BackColor = System.Drawing.Color.Pink
        Me.CMENU37.Name = "CMENU37"
        resources.ApplyResources(Me.CMENU37, "CMENU37")
        '
        'ToolStripSeparator75
        '
        Me.ToolStripSeparator75.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator75.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator75.Name = "ToolStripSeparator75"
        resources.ApplyResources(Me.ToolStripSeparator75, "ToolStripSeparator75")
        '
        'CMENU38
        '
        Me.CMENU38.BackColor = System.Drawing.Color.Pink
        Me.CMENU38.Name = "CMENU38"
        resources.ApplyResources(Me.CMENU38, "CMENU38")
        '
        'ToolStripSeparator76
        '
        Me.ToolStripSeparator76.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator76.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator76.Name = "ToolStripSeparator76"
        resources.ApplyResources(Me.ToolStripSeparator76, "ToolStripSeparator76")
        '
        'ToolStripSeparator85
        '
        Me.ToolStripSeparator85.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator85.Name = "ToolStripSeparator85"
        resources.ApplyResources(Me.ToolStripSeparator85, "ToolStripSeparator85")
        '
        'TBUTTON1
        '
        Me.TBUTTON1.BackColor = System.Drawing.Color.Pink
        Me.TBUTTON1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TBUTTON1.DropDown = Me.MAIN2006
        resources.ApplyResources(Me.TBUTTON1, "TBUTTON1")
        Me.TBUTTON1.Name = "TBUTTON1"
        '
        'MAIN1
        '
        Me.MAIN1.BackColor = System.Drawing.Color.Pink
        Me.MAIN1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MAIN1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU1001, Me.ToolStripSeparator5, Me.MENU1002, Me.ToolStripSeparator1, Me.MENU1003, Me.ToolStripSeparator2, Me.MENU1004, Me.ToolStripSeparator3, Me.MENU1005, Me.ToolStripSeparator4, Me.MENU1006, Me.ToolStripSeparator27, Me.MENU1007, Me.ToolStripSeparator26})
        Me.MAIN1.Name = "MAIN1"
        resources.ApplyResources(Me.MAIN1, "MAIN1")
        '
        'MENU1001
        '
        Me.MENU1001.BackColor = System.Drawing.Color.Pink
        Me.MENU1001.Name = "MENU1001"
        resources.ApplyResources(Me.MENU1001, "MENU1001")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator5.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'MENU1002
        '
        Me.MENU1002.BackColor = System.Drawing.Color.Pink
        Me.MENU1002.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1002.Name = "MENU1002"
        resources.ApplyResources(Me.MENU1002, "MENU1002")
        '
        'ToolStripSeparator1
        '
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'MENU1003
        '
        Me.MENU1003.BackColor = System.Drawing.Color.Pink
        Me.MENU1003.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1003.Name = "MENU1003"
        resources.ApplyResources(Me.MENU1003, "MENU1003")
        '
        'ToolStripSeparator2
        '
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'MENU1004
        '
        Me.MENU1004.BackColor = System.Drawing.Color.Pink
        Me.MENU1004.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1004.Name = "MENU1004"
        resources.ApplyResources(Me.MENU1004, "MENU1004")
        '
        'ToolStripSeparator3
        '
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'MENU1005
        '
        Me.MENU1005.BackColor = System.Drawing.Color.Pink
        Me.MENU1005.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1005.Name = "MENU1005"
        resources.ApplyResources(Me.MENU1005, "MENU1005")
        '
        'ToolStripSeparator4
        '
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'MENU1006
        '
        Me.MENU1006.BackColor = System.Drawing.Color.Pink
        Me.MENU1006.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1006.Name = "MENU1006"
        resources.ApplyResources(Me.MENU1006, "MENU1006")
        '
        'ToolStripSeparator27
        '
        resources.ApplyResources(Me.ToolStripSeparator27, "ToolStripSeparator27")
        Me.ToolStripSeparator27.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator27.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        '
        'MENU1007
        '
        Me.MENU1007.BackColor = System.Drawing.Color.Pink
        Me.MENU1007.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1007.Name = "MENU1007"
        resources.ApplyResources(Me.MENU1007, "MENU1007")
        '
        'ToolStripSeparator26
        '
        resources.ApplyResources(Me.ToolStripSeparator26, "ToolStripSeparator26")
        Me.ToolStripSeparator26.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator26.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        '
        'MAIN2
        '
        Me.MAIN2.BackColor = System.Drawing.Color.Pink
        Me.MAIN2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MAIN2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU1008, Me.ToolStripSeparator12, Me.MENU1009, Me.ToolStripSeparator13, Me.MENU1010, Me.ToolStripSeparator28})
        Me.MAIN2.Name = "MAIN2"
        resources.ApplyResources(Me.MAIN2, "MAIN2")
        '
        'MENU1008
        '
        resources.ApplyResources(Me.MENU1008, "MENU1008")
        Me.MENU1008.BackColor = System.Drawing.Color.Pink
        Me.MENU1008.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1008.Name = "MENU1008"
        '
        'ToolStripSeparator12
        '
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        Me.ToolStripSeparator12.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator12.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        '
        'MENU1009
        '
        Me.MENU1009.BackColor = System.Drawing.Color.Pink
        Me.MENU1009.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1009.Name = "MENU1009"
        resources.ApplyResources(Me.MENU1009, "MENU1009")
        '
        'ToolStripSeparator13
        '
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        Me.ToolStripSeparator13.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator13.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        '
        'MENU1010
        '
        Me.MENU1010.BackColor = System.Drawing.Color.Pink
        Me.MENU1010.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1010.Name = "MENU1010"
        resources.ApplyResources(Me.MENU1010, "MENU1010")
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator28.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        resources.ApplyResources(Me.ToolStripSeparator28, "ToolStripSeparator28")
        '
        'MAIN3
        '
        Me.MAIN3.BackColor = System.Drawing.Color.Pink
        Me.MAIN3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MAIN3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU1011, Me.ToolStripSeparator6, Me.MENU1012, Me.ToolStripSeparator7, Me.MENU1013, Me.ToolStripSeparator29, Me.MENU1014, Me.ToolStripSeparator14, Me.MENU1015, Me.ToolStripSeparator15})
        Me.MAIN3.Name = "MAIN3"
        resources.ApplyResources(Me.MAIN3, "MAIN3")
        '
        'MENU1011
        '
        resources.ApplyResources(Me.MENU1011, "MENU1011")
        Me.MENU1011.BackColor = System.Drawing.Color.Pink
        Me.MENU1011.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1011.Name = "MENU1011"
        '
        'ToolStripSeparator6
        '
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        Me.ToolStripSeparator6.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator6.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'MENU1012
        '
        resources.ApplyResources(Me.MENU1012, "MENU1012")
        Me.MENU1012.BackColor = System.Drawing.Color.Pink
        Me.MENU1012.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1012.Name = "MENU1012"
        '
        'ToolStripSeparator7
        '
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        Me.ToolStripSeparator7.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator7.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'MENU1013
        '
        resources.ApplyResources(Me.MENU1013, "MENU1013")
        Me.MENU1013.BackColor = System.Drawing.Color.Pink
        Me.MENU1013.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1013.Name = "MENU1013"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator29.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        resources.ApplyResources(Me.ToolStripSeparator29, "ToolStripSeparator29")
        '
        'MENU1014
        '
        Me.MENU1014.BackColor = System.Drawing.Color.Pink
        Me.MENU1014.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1014.Name = "MENU1014"
        resources.ApplyResources(Me.MENU1014, "MENU1014")
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator14.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        '
        'MENU1015
        '
        Me.MENU1015.BackColor = System.Drawing.Color.Pink
        Me.MENU1015.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1015.Name = "MENU1015"
        resources.ApplyResources(Me.MENU1015, "MENU1015")
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator15.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        '
        'MAIN4
        '
        Me.MAIN4.BackColor = System.Drawing.Color.Pink
        Me.MAIN4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MAIN4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU1016, Me.ToolStripSeparator8, Me.MENU1017, Me.ToolStripSeparator9, Me.MENU1018, Me.ToolStripSeparator10, Me.MENU1019, Me.ToolStripSeparator11})
        Me.MAIN4.Name = "MAIN4"
        resources.ApplyResources(Me.MAIN4, "MAIN4")
        '
        'MENU1016
        '
        resources.ApplyResources(Me.MENU1016, "MENU1016")
        Me.MENU1016.BackColor = System.Drawing.Color.Pink
        Me.MENU1016.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1016.Name = "MENU1016"
        '
        'ToolStripSeparator8
        '
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        Me.ToolStripSeparator8.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'MENU1017
        '
        resources.ApplyResources(Me.MENU1017, "MENU1017")
        Me.MENU1017.BackColor = System.Drawing.Color.Pink
        Me.MENU1017.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1017.Name = "MENU1017"
        '
        'ToolStripSeparator9
        '
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        Me.ToolStripSeparator9.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator9.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'MENU1018
        '
        resources.ApplyResources(Me.MENU1018, "MENU1018")
        Me.MENU1018.BackColor = System.Drawing.Color.Pink
        Me.MENU1018.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1018.Name = "MENU1018"
        '
        'ToolStripSeparator10
        '
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        Me.ToolStripSeparator10.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator10.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        '
        'MENU1019
        '
        resources.ApplyResources(Me.MENU1019, "MENU1019")
        Me.MENU1019.BackColor = System.Drawing.Color.Pink
        Me.MENU1019.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MENU1019.Name = "MENU1019"
        '
        'ToolStripSeparator11
        '
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        Me.ToolStripSeparator11.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator11.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        '
        'MAIN5
        '
        Me.MAIN5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU1020, Me.ToolStripSeparator31, Me.MENU1021, Me.ToolStripSeparator32, Me.MENU1022, Me.ToolStripSeparator33, Me.MENU1023, Me.ToolStripSeparator34, Me.MENU1024, Me.ToolStripSeparator35})
        Me.MAIN5.Name = "MAIN5"
        resources.ApplyResources(Me.MAIN5, "MAIN5")
        '
        'MENU1020
        '
        Me.MENU1020.BackColor = System.Drawing.Color.Pink
        Me.MENU1020.Name = "MENU1020"
        resources.ApplyResources(Me.MENU1020, "MENU1020")
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator31.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        resources.ApplyResources(Me.ToolStripSeparator31, "ToolStripSeparator31")
        '
        'MENU1021
        '
        Me.MENU1021.BackColor = System.Drawing.Color.Pink
        Me.MENU1021.Name = "MENU1021"
        resources.ApplyResources(Me.MENU1021, "MENU1021")
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator32.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        resources.ApplyResources(Me.ToolStripSeparator32, "ToolStripSeparator32")
        '
        'MENU1022
        '
        Me.MENU1022.BackColor = System.Drawing.Color.Pink
        Me.MENU1022.Name = "MENU1022"
        resources.ApplyResources(Me.MENU1022, "MENU1022")
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator33.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        resources.ApplyResources(Me.ToolStripSeparator33, "ToolStripSeparator33")
        '
        'MENU1023
        '
        Me.MENU1023.BackColor = System.Drawing.Color.Pink
        Me.MENU1023.Name = "MENU1023"
        resources.ApplyResources(Me.MENU1023, "MENU1023")
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator34.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        resources.ApplyResources(Me.ToolStripSeparator34, "ToolStripSeparator34")
        '
        'MENU1024
        '
        Me.MENU1024.BackColor = System.Drawing.Color.Pink
        Me.MENU1024.Name = "MENU1024"
        resources.ApplyResources(Me.MENU1024, "MENU1024")
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator35.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        resources.ApplyResources(Me.ToolStripSeparator35, "ToolStripSeparator35")
        '
        'MAIN6
        '
        Me.MAIN6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU1025, Me.ToolStripSeparator30, Me.MENU1026, Me.ToolStripSeparator36, Me.MENU1027, Me.ToolStripSeparator37, Me.MENU1028, Me.ToolStripSeparator38, Me.MENU1029, Me.ToolStripSeparator39})
        Me.MAIN6.Name = "MAIN6"
        resources.ApplyResources(Me.MAIN6, "MAIN6")
        '
        'MENU1025
        '
        Me.MENU1025.BackColor = System.Drawing.Color.Pink
        Me.MENU1025.Name = "MENU1025"
        resources.ApplyResources(Me.MENU1025, "MENU1025")
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator30.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        resources.ApplyResources(Me.ToolStripSeparator30, "ToolStripSeparator30")
        '
        'MENU1026
        '
        Me.MENU1026.BackColor = System.Drawing.Color.Pink
        Me.MENU1026.Name = "MENU1026"
        resources.ApplyResources(Me.MENU1026, "MENU1026")
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator36.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        resources.ApplyResources(Me.ToolStripSeparator36, "ToolStripSeparator36")
        '
        'MENU1027
        '
        Me.MENU1027.BackColor = System.Drawing.Color.Pink
        Me.MENU1027.Name = "MENU1027"
        resources.ApplyResources(Me.MENU1027, "MENU1027")
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator37.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        resources.ApplyResources(Me.ToolStripSeparator37, "ToolStripSeparator37")
        '
        'MENU1028
        '
        Me.MENU1028.BackColor = System.Drawing.Color.Pink
        Me.MENU1028.Name = "MENU1028"
        resources.ApplyResources(Me.MENU1028, "MENU1028")
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator38.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        resources.ApplyResources(Me.ToolStripSeparator38, "ToolStripSeparator38")
        '
        'MENU1029
        '
        Me.MENU1029.BackColor = System.Drawing.Color.Pink
        Me.MENU1029.Name = "MENU1029"
        resources.ApplyResources(Me.MENU1029, "MENU1029")
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator39.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        resources.ApplyResources(Me.ToolStripSeparator39, "ToolStripSeparator39")
        '
        'MAIN7
        '
        Me.MAIN7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU1030, Me.ToolStripSeparator45})
        Me.MAIN7.Name = "MAIN7"
        resources.ApplyResources(Me.MAIN7, "MAIN7")
        '
        'MENU1030
        '
        Me.MENU1030.BackColor = System.Drawing.Color.Pink
        Me.MENU1030.Name = "MENU1030"
        resources.ApplyResources(Me.MENU1030, "MENU1030")
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator45.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        resources.ApplyResources(Me.ToolStripSeparator45, "ToolStripSeparator45")
        '
        'MAIN8
        '
        Me.MAIN8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU1031, Me.ToolStripSeparator40, Me.MENU1032, Me.ToolStripSeparator41, Me.MENU1033, Me.ToolStripSeparator42, Me.MENU1034, Me.ToolStripSeparator43, Me.MENU1035, Me.ToolStripSeparator44})
        Me.MAIN8.Name = "MAIN8"
        resources.ApplyResources(Me.MAIN8, "MAIN8")
        '
        'MENU1031
        '
        Me.MENU1031.BackColor = System.Drawing.Color.Pink
        Me.MENU1031.Name = "MENU1031"
        resources.ApplyResources(Me.MENU1031, "MENU1031")
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator40.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        resources.ApplyResources(Me.ToolStripSeparator40, "ToolStripSeparator40")
        '
        'MENU1032
        '
        Me.MENU1032.BackColor = System.Drawing.Color.Pink
        Me.MENU1032.Name = "MENU1032"
        resources.ApplyResources(Me.MENU1032, "MENU1032")
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator41.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        resources.ApplyResources(Me.ToolStripSeparator41, "ToolStripSeparator41")
        '
        'MENU1033
        '
        Me.MENU1033.BackColor = System.Drawing.Color.Pink
        Me.MENU1033.Name = "MENU1033"
        resources.ApplyResources(Me.MENU1033, "MENU1033")
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator42.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        resources.ApplyResources(Me.ToolStripSeparator42, "ToolStripSeparator42")
        '
        'MENU1034
        '
        Me.MENU1034.BackColor = System.Drawing.Color.Pink
        Me.MENU1034.Name = "MENU1034"
        resources.ApplyResources(Me.MENU1034, "MENU1034")
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator43.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        resources.ApplyResources(Me.ToolStripSeparator43, "ToolStripSeparator43")
        '
        'MENU1035
        '
        Me.MENU1035.BackColor = System.Drawing.Color.Pink
        Me.MENU1035.Name = "MENU1035"
        resources.ApplyResources(Me.MENU1035, "MENU1035")
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator44.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        resources.ApplyResources(Me.ToolStripSeparator44, "ToolStripSeparator44")
        '
        'MAIN9
        '
        Me.MAIN9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU1036, Me.ToolStripSeparator46, Me.MENU1037, Me.ToolStripSeparator47, Me.MENU1038, Me.ToolStripSeparator48})
        Me.MAIN9.Name = "MAIN9"
        resources.ApplyResources(Me.MAIN9, "MAIN9")
        '
        'MENU1036
        '
        Me.MENU1036.BackColor = System.Drawing.Color.Pink
        Me.MENU1036.Name = "MENU1036"
        resources.ApplyResources(Me.MENU1036, "MENU1036")
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator46.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        resources.ApplyResources(Me.ToolStripSeparator46, "ToolStripSeparator46")
        '
        'MENU1037
        '
        Me.MENU1037.BackColor = System.Drawing.Color.Pink
        Me.MENU1037.Name = "MENU1037"
        resources.ApplyResources(Me.MENU1037, "MENU1037")
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator47.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        resources.ApplyResources(Me.ToolStripSeparator47, "ToolStripSeparator47")
        '
        'MENU1038
        '
        Me.MENU1038.BackColor = System.Drawing.Color.Pink
        Me.MENU1038.Name = "MENU1038"
        resources.ApplyResources(Me.MENU1038, "MENU1038")
        '
        'ToolStripSeparator48
        '
        Me.ToolStripSeparator48.BackColor = System.Drawing.Color.Pink
        Me.ToolStripSeparator48.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        resources.ApplyResources(Me.ToolStripSeparator48, "ToolStripSeparator48")
        '
        'StatusStrip1
        '
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.BackColor = System.Drawing.Color.Pink
        Me.StatusStrip1.ContextMenuStrip = Me.MAIN2006
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSL1, Me.TSL2, Me.TSL3, Me.TSL4, Me.TSL5, Me.TSL6})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.ShowItemToolTips = True
        '
        'TSL1
        '
        Me.TSL1.ActiveLinkColor = System.Drawing.Color.Pink
        resources.ApplyResources(Me.TSL1, "TSL1")
        Me.TSL1.BackColor = System.Drawing.Color.Pink
        Me.TSL1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.TSL1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSL1.Name = "TSL1"
        '
        'TSL2
        '
        Me.TSL2.ActiveLinkColor = System.Drawing.Color.Pink
        resources.ApplyResources(Me.TSL2, "TSL2")
        Me.TSL2.BackColor = System.Drawing.Color.Pink
        Me.TSL2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.TSL2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSL2.Name = "TSL2"
        '
        'TSL3
        '
        Me.TSL3.ActiveLinkColor = System.Drawing.Color.Pink
        resources.ApplyResources(Me.TSL3, "TSL3")
        Me.TSL3.BackColor = System.Drawing.Color.Pink
        Me.TSL3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.TSL3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSL3.Name = "TSL3"
        '
        'TSL4
        '
        Me.TSL4.ActiveLinkColor = System.Drawing.Color.Pink
        resources.ApplyResources(Me.TSL4, "TSL4")
        Me.TSL4.BackColor = System.Drawing.Color.Pink
        Me.TSL4.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.TSL4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSL4.Name = "TSL4"
        '
        'TSL5
        '
        Me.TSL5.ActiveLinkColor = System.Drawing.Color.Pink
        resources.ApplyResources(Me.TSL5, "TSL5")
        Me.TSL5.BackColor = System.Drawing.Color.Pink
        Me.TSL5.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.TSL5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSL5.Name = "TSL5"
        '
        'TSL6
        '
        Me.TSL6.ActiveLinkColor = System.Drawing.Color.Pink
        resources.ApplyResources(Me.TSL6, "TSL6")
        Me.TSL6.BackColor = System.Drawing.Color.Pink
        Me.TSL6.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.TSL6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSL6.Name = "TSL6"
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackColor = System.Drawing.Color.Pink
        Me.ToolStrip1.ContextMenuStrip = Me.MAIN2006
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TBUTTON1, Me.TBUTTON2, Me.TBUTTON3, Me.TBUTTON4, Me.TBUTTON5, Me.TBUTTON6, Me.TBUTTON7})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'TBUTTON2
        '
        Me.TBUTTON2.BackColor = System.Drawing.Color.Pink
        Me.TBUTTON2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.TBUTTON2, "TBUTTON2")
        Me.TBUTTON2.Name = "TBUTTON2"
        '
        'TBUTTON3
        '
        Me.TBUTTON3.BackColor = System.Drawing.Color.Pink
        Me.TBUTTON3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.TBUTTON3, "TBUTTON3")
        Me.TBUTTON3.Name = "TBUTTON3"
        '
        'TBUTTON4
        '
        Me.TBUTTON4.BackColor = System.Drawing.Color.Pink
        Me.TBUTTON4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.TBUTTON4, "TBUTTON4")
        Me.TBUTTON4.Name = "TBUTTON4"
        '
        'TBUTTON5
        '
        Me.TBUTTON5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.TBUTTON5, "TBUTTON5")
        Me.TBUTTON5.Name = "TBUTTON5"
        '
        'TBUTTON6
        '
        Me.TBUTTON6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.TBUTTON6, "TBUTTON6")
        Me.TBUTTON6.Name = "TBUTTON6"
        '
        'TBUTTON7
        '
        Me.TBUTTON7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.TBUTTON7, "TBUTTON7")
        Me.TBUTTON7.Name = "TBUTTON7"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.ContextMenuStrip = Me.MAIN2006
        resources.ApplyResources(Me.NotifyIcon1, "NotifyIcon1")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Pink
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.ContextMenuStrip = Me.MAIN2006
        Me.Panel1.Controls.Add(Me.NEWEVENTS)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'NEWEVENTS
        '
        resources.ApplyResources(Me.NEWEVENTS, "NEWEVENTS")
        Me.NEWEVENTS.BackColor = System.Drawing.Color.Pink
        Me.NEWEVENTS.ContextMenuStrip = Me.MAIN2006
        Me.NEWEVENTS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NEWEVENTS.ForeColor = System.Drawing.Color.Black
        Me.NEWEVENTS.Name = "NEWEVENTS"
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 60000
        '
        'frmMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ContextMenuStrip = Me.MAIN2006
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.MAIN2006.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
