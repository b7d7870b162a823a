Namespace Battleship
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class graphics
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(graphics))
        Me.pb_deksel = New System.Windows.Forms.PictureBox()
        Me.pb_bottom_inzee_hit = New System.Windows.Forms.PictureBox()
        Me.pb_links_inzee_hit = New System.Windows.Forms.PictureBox()
        Me.pb_dwars_inzee_hit = New System.Windows.Forms.PictureBox()
        Me.pb_top_inzee_hit = New System.Windows.Forms.PictureBox()
        Me.pb_midden_inzee_hit = New System.Windows.Forms.PictureBox()
        Me.pb_bottom_inzee_sunk = New System.Windows.Forms.PictureBox()
        Me.pb_links_inzee_sunk = New System.Windows.Forms.PictureBox()
        Me.pb_dwars_inzee_sunk = New System.Windows.Forms.PictureBox()
        Me.pb_top_inzee_sunk = New System.Windows.Forms.PictureBox()
        Me.pb_midden_inzee_sunk = New System.Windows.Forms.PictureBox()
        Me.pb_crosshair = New System.Windows.Forms.PictureBox()
        Me.pb_rechts_inzee = New System.Windows.Forms.PictureBox()
        Me.pb_links_inzee = New System.Windows.Forms.PictureBox()
        Me.pb_bottom_inzee = New System.Windows.Forms.PictureBox()
        Me.pb_top_inzee = New System.Windows.Forms.PictureBox()
        Me.pb_midden_inzee = New System.Windows.Forms.PictureBox()
        Me.pb_dwars_inzee = New System.Windows.Forms.PictureBox()
        Me.pb_random_enabled = New System.Windows.Forms.PictureBox()
        Me.pb_random_gotfocus = New System.Windows.Forms.PictureBox()
        Me.pb_random_disabled = New System.Windows.Forms.PictureBox()
        Me.pb_rechts_inzee_sunk = New System.Windows.Forms.PictureBox()
        Me.pb_rechts_inzee_hit = New System.Windows.Forms.PictureBox()
        Me.pb_crosshair31 = New System.Windows.Forms.PictureBox()
        Me.pb_zee = New System.Windows.Forms.PictureBox()
        Me.pb_newgame_enabled = New System.Windows.Forms.PictureBox()
        Me.pb_newgame_gotfocus = New System.Windows.Forms.PictureBox()
        Me.pb_human = New System.Windows.Forms.PictureBox()
        Me.pb_pc = New System.Windows.Forms.PictureBox()
        Me.pb_zee_ongekaderd = New System.Windows.Forms.PictureBox()
        Me.pb_seagull_with_shadow = New System.Windows.Forms.PictureBox()
        Me.pb_seagull_shadow = New System.Windows.Forms.PictureBox()
        Me.pb_single_seagull = New System.Windows.Forms.PictureBox()
        Me.pb_dwars_inzee_gat = New System.Windows.Forms.PictureBox()
        Me.pb_rechts_inzee_gat = New System.Windows.Forms.PictureBox()
        Me.pb_links_inzee_gat = New System.Windows.Forms.PictureBox()
        Me.pb_bottom_inzee_gat = New System.Windows.Forms.PictureBox()
        Me.pb_top_inzee_gat = New System.Windows.Forms.PictureBox()
        Me.pb_midden_inzee_gat = New System.Windows.Forms.PictureBox()
        Me.pb_plons = New System.Windows.Forms.PictureBox()
        CType(Me.pb_deksel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_bottom_inzee_hit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_links_inzee_hit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_dwars_inzee_hit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_top_inzee_hit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_midden_inzee_hit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_bottom_inzee_sunk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_links_inzee_sunk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_dwars_inzee_sunk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_top_inzee_sunk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_midden_inzee_sunk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_crosshair, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_rechts_inzee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_links_inzee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_bottom_inzee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_top_inzee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_midden_inzee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_dwars_inzee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_random_enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_random_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_random_disabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_rechts_inzee_sunk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_rechts_inzee_hit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_crosshair31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_zee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_newgame_enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_newgame_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_human, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_pc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_zee_ongekaderd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_seagull_with_shadow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_seagull_shadow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_single_seagull, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_dwars_inzee_gat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_rechts_inzee_gat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_links_inzee_gat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_bottom_inzee_gat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_top_inzee_gat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_midden_inzee_gat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_plons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_deksel
        '
        Me.pb_deksel.AccessibleDescription = ""
        Me.pb_deksel.BackColor = System.Drawing.Color.Transparent
        Me.pb_deksel.Image = CType(resources.GetObject("pb_deksel.Image"), System.Drawing.Image)
        Me.pb_deksel.Location = New System.Drawing.Point(307, 192)
        Me.pb_deksel.Name = "pb_deksel"
        Me.pb_deksel.Size = New System.Drawing.Size(37, 37)
        Me.pb_deksel.TabIndex = 507
        Me.pb_deksel.TabStop = False
        Me.pb_deksel.Tag = ""
        '
        'pb_bottom_inzee_hit
        '
        Me.pb_bottom_inzee_hit.AccessibleDescription = ""
        Me.pb_bottom_inzee_hit.BackColor = System.Drawing.Color.Transparent
        Me.pb_bottom_inzee_hit.Image = CType(resources.GetObject("pb_bottom_inzee_hit.Image"), System.Drawing.Image)
        Me.pb_bottom_inzee_hit.Location = New System.Drawing.Point(201, 73)
        Me.pb_bottom_inzee_hit.Name = "pb_bottom_inzee_hit"
        Me.pb_bottom_inzee_hit.Size = New System.Drawing.Size(37, 37)
        Me.pb_bottom_inzee_hit.TabIndex = 517
        Me.pb_bottom_inzee_hit.TabStop = False
        Me.pb_bottom_inzee_hit.Tag = ""
        '
        'pb_links_inzee_hit
        '
        Me.pb_links_inzee_hit.AccessibleDescription = ""
        Me.pb_links_inzee_hit.BackColor = System.Drawing.Color.Transparent
        Me.pb_links_inzee_hit.Image = CType(resources.GetObject("pb_links_inzee_hit.Image"), System.Drawing.Image)
        Me.pb_links_inzee_hit.InitialImage = CType(resources.GetObject("pb_links_inzee_hit.InitialImage"), System.Drawing.Image)
        Me.pb_links_inzee_hit.Location = New System.Drawing.Point(158, 73)
        Me.pb_links_inzee_hit.Name = "pb_links_inzee_hit"
        Me.pb_links_inzee_hit.Size = New System.Drawing.Size(37, 37)
        Me.pb_links_inzee_hit.TabIndex = 516
        Me.pb_links_inzee_hit.TabStop = False
        Me.pb_links_inzee_hit.Tag = ""
        '
        'pb_dwars_inzee_hit
        '
        Me.pb_dwars_inzee_hit.AccessibleDescription = ""
        Me.pb_dwars_inzee_hit.BackColor = System.Drawing.Color.Transparent
        Me.pb_dwars_inzee_hit.Image = CType(resources.GetObject("pb_dwars_inzee_hit.Image"), System.Drawing.Image)
        Me.pb_dwars_inzee_hit.InitialImage = CType(resources.GetObject("pb_dwars_inzee_hit.InitialImage"), System.Drawing.Image)
        Me.pb_dwars_inzee_hit.Location = New System.Drawing.Point(115, 73)
        Me.pb_dwars_inzee_hit.Name = "pb_dwars_inzee_hit"
        Me.pb_dwars_inzee_hit.Size = New System.Drawing.Size(37, 37)
        Me.pb_dwars_inzee_hit.TabIndex = 515
        Me.pb_dwars_inzee_hit.TabStop = False
        Me.pb_dwars_inzee_hit.Tag = ""
        '
        'pb_top_inzee_hit
        '
        Me.pb_top_inzee_hit.AccessibleDescription = ""
        Me.pb_top_inzee_hit.BackColor = System.Drawing.Color.Transparent
        Me.pb_top_inzee_hit.Image = CType(resources.GetObject("pb_top_inzee_hit.Image"), System.Drawing.Image)
        Me.pb_top_inzee_hit.Location = New System.Drawing.Point(27, 73)
        Me.pb_top_inzee_hit.Name = "pb_top_inzee_hit"
        Me.pb_top_inzee_hit.Size = New System.Drawing.Size(37, 37)
        Me.pb_top_inzee_hit.TabIndex = 514
        Me.pb_top_inzee_hit.TabStop = False
        Me.pb_top_inzee_hit.Tag = ""
        '
        'pb_midden_inzee_hit
        '
        Me.pb_midden_inzee_hit.AccessibleDescription = ""
        Me.pb_midden_inzee_hit.BackColor = System.Drawing.Color.Transparent
        Me.pb_midden_inzee_hit.Image = CType(resources.GetObject("pb_midden_inzee_hit.Image"), System.Drawing.Image)
        Me.pb_midden_inzee_hit.Location = New System.Drawing.Point(70, 73)
        Me.pb_midden_inzee_hit.Name = "pb_midden_inzee_hit"
        Me.pb_midden_inzee_hit.Size = New System.Drawing.Size(37, 37)
        Me.pb_midden_inzee_hit.TabIndex = 513
        Me.pb_midden_inzee_hit.TabStop = False
        Me.pb_midden_inzee_hit.Tag = ""
        '
        'pb_bottom_inzee_sunk
        '
        Me.pb_bottom_inzee_sunk.AccessibleDescription = ""
        Me.pb_bottom_inzee_sunk.BackColor = System.Drawing.Color.Transparent
        Me.pb_bottom_inzee_sunk.Image = CType(resources.GetObject("pb_bottom_inzee_sunk.Image"), System.Drawing.Image)
        Me.pb_bottom_inzee_sunk.Location = New System.Drawing.Point(201, 125)
        Me.pb_bottom_inzee_sunk.Name = "pb_bottom_inzee_sunk"
        Me.pb_bottom_inzee_sunk.Size = New System.Drawing.Size(37, 37)
        Me.pb_bottom_inzee_sunk.TabIndex = 522
        Me.pb_bottom_inzee_sunk.TabStop = False
        Me.pb_bottom_inzee_sunk.Tag = ""
        '
        'pb_links_inzee_sunk
        '
        Me.pb_links_inzee_sunk.AccessibleDescription = ""
        Me.pb_links_inzee_sunk.BackColor = System.Drawing.Color.Transparent
        Me.pb_links_inzee_sunk.Image = CType(resources.GetObject("pb_links_inzee_sunk.Image"), System.Drawing.Image)
        Me.pb_links_inzee_sunk.InitialImage = Nothing
        Me.pb_links_inzee_sunk.Location = New System.Drawing.Point(158, 125)
        Me.pb_links_inzee_sunk.Name = "pb_links_inzee_sunk"
        Me.pb_links_inzee_sunk.Size = New System.Drawing.Size(37, 37)
        Me.pb_links_inzee_sunk.TabIndex = 521
        Me.pb_links_inzee_sunk.TabStop = False
        Me.pb_links_inzee_sunk.Tag = ""
        '
        'pb_dwars_inzee_sunk
        '
        Me.pb_dwars_inzee_sunk.AccessibleDescription = ""
        Me.pb_dwars_inzee_sunk.BackColor = System.Drawing.Color.Transparent
        Me.pb_dwars_inzee_sunk.Image = CType(resources.GetObject("pb_dwars_inzee_sunk.Image"), System.Drawing.Image)
        Me.pb_dwars_inzee_sunk.InitialImage = CType(resources.GetObject("pb_dwars_inzee_sunk.InitialImage"), System.Drawing.Image)
        Me.pb_dwars_inzee_sunk.Location = New System.Drawing.Point(115, 125)
        Me.pb_dwars_inzee_sunk.Name = "pb_dwars_inzee_sunk"
        Me.pb_dwars_inzee_sunk.Size = New System.Drawing.Size(37, 37)
        Me.pb_dwars_inzee_sunk.TabIndex = 520
        Me.pb_dwars_inzee_sunk.TabStop = False
        Me.pb_dwars_inzee_sunk.Tag = ""
        '
        'pb_top_inzee_sunk
        '
        Me.pb_top_inzee_sunk.AccessibleDescription = ""
        Me.pb_top_inzee_sunk.BackColor = System.Drawing.Color.Transparent
        Me.pb_top_inzee_sunk.Image = CType(resources.GetObject("pb_top_inzee_sunk.Image"), System.Drawing.Image)
        Me.pb_top_inzee_sunk.Location = New System.Drawing.Point(27, 125)
        Me.pb_top_inzee_sunk.Name = "pb_top_inzee_sunk"
        Me.pb_top_inzee_sunk.Size = New System.Drawing.Size(37, 37)
        Me.pb_top_inzee_sunk.TabIndex = 519
        Me.pb_top_inzee_sunk.TabStop = False
        Me.pb_top_inzee_sunk.Tag = ""
        '
        'pb_midden_inzee_sunk
        '
        Me.pb_midden_inzee_sunk.AccessibleDescription = ""
        Me.pb_midden_inzee_sunk.BackColor = System.Drawing.Color.Transparent
        Me.pb_midden_inzee_sunk.Image = CType(resources.GetObject("pb_midden_inzee_sunk.Image"), System.Drawing.Image)
        Me.pb_midden_inzee_sunk.Location = New System.Drawing.Point(70, 125)
        Me.pb_midden_inzee_sunk.Name = "pb_midden_inzee_sunk"
        Me.pb_midden_inzee_sunk.Size = New System.Drawing.Size(37, 37)
        Me.pb_midden_inzee_sunk.TabIndex = 518
        Me.pb_midden_inzee_sunk.TabStop = False
        Me.pb_midden_inzee_sunk.Tag = ""
        '
        'pb_crosshair
        '
        Me.pb_crosshair.AccessibleDescription = ""
        Me.pb_crosshair.BackColor = System.Drawing.Color.Transparent
        Me.pb_crosshair.Image = CType(resources.GetObject("pb_crosshair.Image"), System.Drawing.Image)
        Me.pb_crosshair.Location = New System.Drawing.Point(260, 23)
        Me.pb_crosshair.Name = "pb_crosshair"
        Me.pb_crosshair.Size = New System.Drawing.Size(37, 37)
        Me.pb_crosshair.TabIndex = 523
        Me.pb_crosshair.TabStop = False
        Me.pb_crosshair.Tag = ""
        '
        'pb_rechts_inzee
        '
        Me.pb_rechts_inzee.AccessibleDescription = ""
        Me.pb_rechts_inzee.BackColor = System.Drawing.Color.Transparent
        Me.pb_rechts_inzee.Image = CType(resources.GetObject("pb_rechts_inzee.Image"), System.Drawing.Image)
        Me.pb_rechts_inzee.Location = New System.Drawing.Point(253, 192)
        Me.pb_rechts_inzee.Name = "pb_rechts_inzee"
        Me.pb_rechts_inzee.Size = New System.Drawing.Size(37, 37)
        Me.pb_rechts_inzee.TabIndex = 532
        Me.pb_rechts_inzee.TabStop = False
        Me.pb_rechts_inzee.Tag = ""
        '
        'pb_links_inzee
        '
        Me.pb_links_inzee.AccessibleDescription = ""
        Me.pb_links_inzee.BackColor = System.Drawing.Color.Transparent
        Me.pb_links_inzee.Image = CType(resources.GetObject("pb_links_inzee.Image"), System.Drawing.Image)
        Me.pb_links_inzee.Location = New System.Drawing.Point(167, 192)
        Me.pb_links_inzee.Name = "pb_links_inzee"
        Me.pb_links_inzee.Size = New System.Drawing.Size(37, 37)
        Me.pb_links_inzee.TabIndex = 531
        Me.pb_links_inzee.TabStop = False
        Me.pb_links_inzee.Tag = ""
        '
        'pb_bottom_inzee
        '
        Me.pb_bottom_inzee.AccessibleDescription = ""
        Me.pb_bottom_inzee.BackColor = System.Drawing.Color.Transparent
        Me.pb_bottom_inzee.Image = CType(resources.GetObject("pb_bottom_inzee.Image"), System.Drawing.Image)
        Me.pb_bottom_inzee.Location = New System.Drawing.Point(210, 192)
        Me.pb_bottom_inzee.Name = "pb_bottom_inzee"
        Me.pb_bottom_inzee.Size = New System.Drawing.Size(37, 37)
        Me.pb_bottom_inzee.TabIndex = 530
        Me.pb_bottom_inzee.TabStop = False
        Me.pb_bottom_inzee.Tag = ""
        '
        'pb_top_inzee
        '
        Me.pb_top_inzee.AccessibleDescription = ""
        Me.pb_top_inzee.BackColor = System.Drawing.Color.Transparent
        Me.pb_top_inzee.Image = CType(resources.GetObject("pb_top_inzee.Image"), System.Drawing.Image)
        Me.pb_top_inzee.Location = New System.Drawing.Point(27, 192)
        Me.pb_top_inzee.Name = "pb_top_inzee"
        Me.pb_top_inzee.Size = New System.Drawing.Size(37, 37)
        Me.pb_top_inzee.TabIndex = 529
        Me.pb_top_inzee.TabStop = False
        Me.pb_top_inzee.Tag = ""
        '
        'pb_midden_inzee
        '
        Me.pb_midden_inzee.AccessibleDescription = ""
        Me.pb_midden_inzee.BackColor = System.Drawing.Color.Transparent
        Me.pb_midden_inzee.Image = CType(resources.GetObject("pb_midden_inzee.Image"), System.Drawing.Image)
        Me.pb_midden_inzee.Location = New System.Drawing.Point(70, 192)
        Me.pb_midden_inzee.Name = "pb_midden_inzee"
        Me.pb_midden_inzee.Size = New System.Drawing.Size(37, 37)
        Me.pb_midden_inzee.TabIndex = 528
        Me.pb_midden_inzee.TabStop = False
        Me.pb_midden_inzee.Tag = ""
        '
        'pb_dwars_inzee
        '
        Me.pb_dwars_inzee.AccessibleDescription = ""
        Me.pb_dwars_inzee.BackColor = System.Drawing.Color.Transparent
        Me.pb_dwars_inzee.Image = CType(resources.GetObject("pb_dwars_inzee.Image"), System.Drawing.Image)
        Me.pb_dwars_inzee.Location = New System.Drawing.Point(115, 192)
        Me.pb_dwars_inzee.Name = "pb_dwars_inzee"
        Me.pb_dwars_inzee.Size = New System.Drawing.Size(37, 37)
        Me.pb_dwars_inzee.TabIndex = 533
        Me.pb_dwars_inzee.TabStop = False
        Me.pb_dwars_inzee.Tag = ""
        '
        'pb_random_enabled
        '
        Me.pb_random_enabled.AccessibleDescription = ""
        Me.pb_random_enabled.BackColor = System.Drawing.Color.Transparent
        Me.pb_random_enabled.Image = CType(resources.GetObject("pb_random_enabled.Image"), System.Drawing.Image)
        Me.pb_random_enabled.Location = New System.Drawing.Point(363, 205)
        Me.pb_random_enabled.Name = "pb_random_enabled"
        Me.pb_random_enabled.Size = New System.Drawing.Size(120, 30)
        Me.pb_random_enabled.TabIndex = 534
        Me.pb_random_enabled.TabStop = False
        Me.pb_random_enabled.Tag = ""
        '
        'pb_random_gotfocus
        '
        Me.pb_random_gotfocus.AccessibleDescription = ""
        Me.pb_random_gotfocus.BackColor = System.Drawing.Color.Transparent
        Me.pb_random_gotfocus.Image = CType(resources.GetObject("pb_random_gotfocus.Image"), System.Drawing.Image)
        Me.pb_random_gotfocus.Location = New System.Drawing.Point(363, 173)
        Me.pb_random_gotfocus.Name = "pb_random_gotfocus"
        Me.pb_random_gotfocus.Size = New System.Drawing.Size(120, 30)
        Me.pb_random_gotfocus.TabIndex = 535
        Me.pb_random_gotfocus.TabStop = False
        Me.pb_random_gotfocus.Tag = ""
        '
        'pb_random_disabled
        '
        Me.pb_random_disabled.AccessibleDescription = ""
        Me.pb_random_disabled.BackColor = System.Drawing.Color.Transparent
        Me.pb_random_disabled.Image = CType(resources.GetObject("pb_random_disabled.Image"), System.Drawing.Image)
        Me.pb_random_disabled.Location = New System.Drawing.Point(363, 143)
        Me.pb_random_disabled.Name = "pb_random_disabled"
        Me.pb_random_disabled.Size = New System.Drawing.Size(120, 30)
        Me.pb_random_disabled.TabIndex = 536
        Me.pb_random_disabled.TabStop = False
        Me.pb_random_disabled.Tag = ""
        '
        'pb_rechts_inzee_sunk
        '
        Me.pb_rechts_inzee_sunk.AccessibleDescription = ""
        Me.pb_rechts_inzee_sunk.BackColor = System.Drawing.Color.Transparent
        Me.pb_rechts_inzee_sunk.Image = CType(resources.GetObject("pb_rechts_inzee_sunk.Image"), System.Drawing.Image)
        Me.pb_rechts_inzee_sunk.Location = New System.Drawing.Point(253, 125)
        Me.pb_rechts_inzee_sunk.Name = "pb_rechts_inzee_sunk"
        Me.pb_rechts_inzee_sunk.Size = New System.Drawing.Size(37, 37)
        Me.pb_rechts_inzee_sunk.TabIndex = 538
        Me.pb_rechts_inzee_sunk.TabStop = False
        Me.pb_rechts_inzee_sunk.Tag = ""
        '
        'pb_rechts_inzee_hit
        '
        Me.pb_rechts_inzee_hit.AccessibleDescription = ""
        Me.pb_rechts_inzee_hit.BackColor = System.Drawing.Color.Transparent
        Me.pb_rechts_inzee_hit.Image = CType(resources.GetObject("pb_rechts_inzee_hit.Image"), System.Drawing.Image)
        Me.pb_rechts_inzee_hit.Location = New System.Drawing.Point(253, 73)
        Me.pb_rechts_inzee_hit.Name = "pb_rechts_inzee_hit"
        Me.pb_rechts_inzee_hit.Size = New System.Drawing.Size(37, 37)
        Me.pb_rechts_inzee_hit.TabIndex = 537
        Me.pb_rechts_inzee_hit.TabStop = False
        Me.pb_rechts_inzee_hit.Tag = ""
        '
        'pb_crosshair31
        '
        Me.pb_crosshair31.AccessibleDescription = ""
        Me.pb_crosshair31.BackColor = System.Drawing.Color.Transparent
        Me.pb_crosshair31.Image = CType(resources.GetObject("pb_crosshair31.Image"), System.Drawing.Image)
        Me.pb_crosshair31.Location = New System.Drawing.Point(185, 23)
        Me.pb_crosshair31.Name = "pb_crosshair31"
        Me.pb_crosshair31.Size = New System.Drawing.Size(31, 31)
        Me.pb_crosshair31.TabIndex = 539
        Me.pb_crosshair31.TabStop = False
        Me.pb_crosshair31.Tag = ""
        '
        'pb_zee
        '
        Me.pb_zee.AccessibleDescription = ""
        Me.pb_zee.BackColor = System.Drawing.Color.Transparent
        Me.pb_zee.Image = CType(resources.GetObject("pb_zee.Image"), System.Drawing.Image)
        Me.pb_zee.Location = New System.Drawing.Point(100, 23)
        Me.pb_zee.Name = "pb_zee"
        Me.pb_zee.Size = New System.Drawing.Size(37, 37)
        Me.pb_zee.TabIndex = 540
        Me.pb_zee.TabStop = False
        Me.pb_zee.Tag = ""
        '
        'pb_newgame_enabled
        '
        Me.pb_newgame_enabled.AccessibleDescription = ""
        Me.pb_newgame_enabled.BackColor = System.Drawing.Color.Transparent
        Me.pb_newgame_enabled.Image = CType(resources.GetObject("pb_newgame_enabled.Image"), System.Drawing.Image)
        Me.pb_newgame_enabled.Location = New System.Drawing.Point(363, 23)
        Me.pb_newgame_enabled.Name = "pb_newgame_enabled"
        Me.pb_newgame_enabled.Size = New System.Drawing.Size(107, 26)
        Me.pb_newgame_enabled.TabIndex = 541
        Me.pb_newgame_enabled.TabStop = False
        Me.pb_newgame_enabled.Tag = ""
        '
        'pb_newgame_gotfocus
        '
        Me.pb_newgame_gotfocus.AccessibleDescription = ""
        Me.pb_newgame_gotfocus.BackColor = System.Drawing.Color.Transparent
        Me.pb_newgame_gotfocus.Image = CType(resources.GetObject("pb_newgame_gotfocus.Image"), System.Drawing.Image)
        Me.pb_newgame_gotfocus.Location = New System.Drawing.Point(363, 55)
        Me.pb_newgame_gotfocus.Name = "pb_newgame_gotfocus"
        Me.pb_newgame_gotfocus.Size = New System.Drawing.Size(107, 26)
        Me.pb_newgame_gotfocus.TabIndex = 542
        Me.pb_newgame_gotfocus.TabStop = False
        Me.pb_newgame_gotfocus.Tag = ""
        '
        'pb_human
        '
        Me.pb_human.AccessibleDescription = ""
        Me.pb_human.BackColor = System.Drawing.Color.Transparent
        Me.pb_human.Image = CType(resources.GetObject("pb_human.Image"), System.Drawing.Image)
        Me.pb_human.Location = New System.Drawing.Point(544, 23)
        Me.pb_human.Name = "pb_human"
        Me.pb_human.Size = New System.Drawing.Size(80, 80)
        Me.pb_human.TabIndex = 543
        Me.pb_human.TabStop = False
        Me.pb_human.Tag = ""
        '
        'pb_pc
        '
        Me.pb_pc.AccessibleDescription = ""
        Me.pb_pc.BackColor = System.Drawing.Color.Transparent
        Me.pb_pc.Image = CType(resources.GetObject("pb_pc.Image"), System.Drawing.Image)
        Me.pb_pc.Location = New System.Drawing.Point(647, 23)
        Me.pb_pc.Name = "pb_pc"
        Me.pb_pc.Size = New System.Drawing.Size(80, 80)
        Me.pb_pc.TabIndex = 544
        Me.pb_pc.TabStop = False
        Me.pb_pc.Tag = ""
        '
        'pb_zee_ongekaderd
        '
        Me.pb_zee_ongekaderd.BackColor = System.Drawing.Color.Transparent
        Me.pb_zee_ongekaderd.Image = CType(resources.GetObject("pb_zee_ongekaderd.Image"), System.Drawing.Image)
        Me.pb_zee_ongekaderd.Location = New System.Drawing.Point(143, 23)
        Me.pb_zee_ongekaderd.Name = "pb_zee_ongekaderd"
        Me.pb_zee_ongekaderd.Size = New System.Drawing.Size(37, 37)
        Me.pb_zee_ongekaderd.TabIndex = 854
        Me.pb_zee_ongekaderd.TabStop = False
        Me.pb_zee_ongekaderd.Tag = ""
        '
        'pb_seagull_with_shadow
        '
        Me.pb_seagull_with_shadow.BackColor = System.Drawing.Color.Transparent
        Me.pb_seagull_with_shadow.Image = CType(resources.GetObject("pb_seagull_with_shadow.Image"), System.Drawing.Image)
        Me.pb_seagull_with_shadow.Location = New System.Drawing.Point(647, 125)
        Me.pb_seagull_with_shadow.Name = "pb_seagull_with_shadow"
        Me.pb_seagull_with_shadow.Size = New System.Drawing.Size(37, 37)
        Me.pb_seagull_with_shadow.TabIndex = 855
        Me.pb_seagull_with_shadow.TabStop = False
        Me.pb_seagull_with_shadow.Tag = ""
        '
        'pb_seagull_shadow
        '
        Me.pb_seagull_shadow.BackColor = System.Drawing.Color.Transparent
        Me.pb_seagull_shadow.Image = CType(resources.GetObject("pb_seagull_shadow.Image"), System.Drawing.Image)
        Me.pb_seagull_shadow.Location = New System.Drawing.Point(647, 166)
        Me.pb_seagull_shadow.Name = "pb_seagull_shadow"
        Me.pb_seagull_shadow.Size = New System.Drawing.Size(37, 37)
        Me.pb_seagull_shadow.TabIndex = 856
        Me.pb_seagull_shadow.TabStop = False
        Me.pb_seagull_shadow.Tag = ""
        '
        'pb_single_seagull
        '
        Me.pb_single_seagull.BackColor = System.Drawing.Color.Transparent
        Me.pb_single_seagull.Image = CType(resources.GetObject("pb_single_seagull.Image"), System.Drawing.Image)
        Me.pb_single_seagull.Location = New System.Drawing.Point(544, 125)
        Me.pb_single_seagull.Name = "pb_single_seagull"
        Me.pb_single_seagull.Size = New System.Drawing.Size(37, 37)
        Me.pb_single_seagull.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_single_seagull.TabIndex = 857
        Me.pb_single_seagull.TabStop = False
        Me.pb_single_seagull.Tag = ""
        '
        'pb_dwars_inzee_gat
        '
        Me.pb_dwars_inzee_gat.AccessibleDescription = ""
        Me.pb_dwars_inzee_gat.BackColor = System.Drawing.Color.Transparent
        Me.pb_dwars_inzee_gat.Image = CType(resources.GetObject("pb_dwars_inzee_gat.Image"), System.Drawing.Image)
        Me.pb_dwars_inzee_gat.Location = New System.Drawing.Point(115, 250)
        Me.pb_dwars_inzee_gat.Name = "pb_dwars_inzee_gat"
        Me.pb_dwars_inzee_gat.Size = New System.Drawing.Size(37, 37)
        Me.pb_dwars_inzee_gat.TabIndex = 863
        Me.pb_dwars_inzee_gat.TabStop = False
        Me.pb_dwars_inzee_gat.Tag = ""
        '
        'pb_rechts_inzee_gat
        '
        Me.pb_rechts_inzee_gat.AccessibleDescription = ""
        Me.pb_rechts_inzee_gat.BackColor = System.Drawing.Color.Transparent
        Me.pb_rechts_inzee_gat.Image = CType(resources.GetObject("pb_rechts_inzee_gat.Image"), System.Drawing.Image)
        Me.pb_rechts_inzee_gat.Location = New System.Drawing.Point(253, 250)
        Me.pb_rechts_inzee_gat.Name = "pb_rechts_inzee_gat"
        Me.pb_rechts_inzee_gat.Size = New System.Drawing.Size(37, 37)
        Me.pb_rechts_inzee_gat.TabIndex = 862
        Me.pb_rechts_inzee_gat.TabStop = False
        Me.pb_rechts_inzee_gat.Tag = ""
        '
        'pb_links_inzee_gat
        '
        Me.pb_links_inzee_gat.AccessibleDescription = ""
        Me.pb_links_inzee_gat.BackColor = System.Drawing.Color.Transparent
        Me.pb_links_inzee_gat.Image = CType(resources.GetObject("pb_links_inzee_gat.Image"), System.Drawing.Image)
        Me.pb_links_inzee_gat.Location = New System.Drawing.Point(167, 250)
        Me.pb_links_inzee_gat.Name = "pb_links_inzee_gat"
        Me.pb_links_inzee_gat.Size = New System.Drawing.Size(37, 37)
        Me.pb_links_inzee_gat.TabIndex = 861
        Me.pb_links_inzee_gat.TabStop = False
        Me.pb_links_inzee_gat.Tag = ""
        '
        'pb_bottom_inzee_gat
        '
        Me.pb_bottom_inzee_gat.AccessibleDescription = ""
        Me.pb_bottom_inzee_gat.BackColor = System.Drawing.Color.Transparent
        Me.pb_bottom_inzee_gat.Image = CType(resources.GetObject("pb_bottom_inzee_gat.Image"), System.Drawing.Image)
        Me.pb_bottom_inzee_gat.Location = New System.Drawing.Point(210, 250)
        Me.pb_bottom_inzee_gat.Name = "pb_bottom_inzee_gat"
        Me.pb_bottom_inzee_gat.Size = New System.Drawing.Size(37, 37)
        Me.pb_bottom_inzee_gat.TabIndex = 860
        Me.pb_bottom_inzee_gat.TabStop = False
        Me.pb_bottom_inzee_gat.Tag = ""
        '
        'pb_top_inzee_gat
        '
        Me.pb_top_inzee_gat.AccessibleDescription = ""
        Me.pb_top_inzee_gat.BackColor = System.Drawing.Color.Transparent
        Me.pb_top_inzee_gat.Image = CType(resources.GetObject("pb_top_inzee_gat.Image"), System.Drawing.Image)
        Me.pb_top_inzee_gat.Location = New System.Drawing.Point(27, 250)
        Me.pb_top_inzee_gat.Name = "pb_top_inzee_gat"
        Me.pb_top_inzee_gat.Size = New System.Drawing.Size(37, 37)
        Me.pb_top_inzee_gat.TabIndex = 859
        Me.pb_top_inzee_gat.TabStop = False
        Me.pb_top_inzee_gat.Tag = ""
        '
        'pb_midden_inzee_gat
        '
        Me.pb_midden_inzee_gat.AccessibleDescription = ""
        Me.pb_midden_inzee_gat.BackColor = System.Drawing.Color.Transparent
        Me.pb_midden_inzee_gat.Image = CType(resources.GetObject("pb_midden_inzee_gat.Image"), System.Drawing.Image)
        Me.pb_midden_inzee_gat.Location = New System.Drawing.Point(70, 250)
        Me.pb_midden_inzee_gat.Name = "pb_midden_inzee_gat"
        Me.pb_midden_inzee_gat.Size = New System.Drawing.Size(37, 37)
        Me.pb_midden_inzee_gat.TabIndex = 858
        Me.pb_midden_inzee_gat.TabStop = False
        Me.pb_midden_inzee_gat.Tag = ""
        '
        'pb_plons
        '
        Me.pb_plons.BackColor = System.Drawing.Color.Transparent
        Me.pb_plons.Image = CType(resources.GetObject("pb_plons.Image"), System.Drawing.Image)
        Me.pb_plons.Location = New System.Drawing.Point(48, 23)
        Me.pb_plons.Name = "pb_plons"
        Me.pb_plons.Size = New System.Drawing.Size(37, 37)
        Me.pb_plons.TabIndex = 864
        Me.pb_plons.TabStop = False
        Me.pb_plons.Tag = ""
        '
        'graphics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 334)
        Me.Controls.Add(Me.pb_plons)
        Me.Controls.Add(Me.pb_dwars_inzee_gat)
        Me.Controls.Add(Me.pb_rechts_inzee_gat)
        Me.Controls.Add(Me.pb_links_inzee_gat)
        Me.Controls.Add(Me.pb_bottom_inzee_gat)
        Me.Controls.Add(Me.pb_top_inzee_gat)
        Me.Controls.Add(Me.pb_midden_inzee_gat)
        Me.Controls.Add(Me.pb_single_seagull)
        Me.Controls.Add(Me.pb_seagull_shadow)
        Me.Controls.Add(Me.pb_seagull_with_shadow)
        Me.Controls.Add(Me.pb_zee_ongekaderd)
        Me.Controls.Add(Me.pb_pc)
        Me.Controls.Add(Me.pb_human)
        Me.Controls.Add(Me.pb_newgame_gotfocus)
        Me.Controls.Add(Me.pb_newgame_enabled)
        Me.Controls.Add(Me.pb_zee)
        Me.Controls.Add(Me.pb_crosshair31)
        Me.Controls.Add(Me.pb_rechts_inzee_sunk)
        Me.Controls.Add(Me.pb_rechts_inzee_hit)
        Me.Controls.Add(Me.pb_random_disabled)
        Me.Controls.Add(Me.pb_random_gotfocus)
        Me.Controls.Add(Me.pb_random_enabled)
        Me.Controls.Add(Me.pb_dwars_inzee)
        Me.Controls.Add(Me.pb_rechts_inzee)
        Me.Controls.Add(Me.pb_links_inzee)
        Me.Controls.Add(Me.pb_bottom_inzee)
        Me.Controls.Add(Me.pb_top_inzee)
        Me.Controls.Add(Me.pb_midden_inzee)
        Me.Controls.Add(Me.pb_crosshair)
        Me.Controls.Add(Me.pb_bottom_inzee_sunk)
        Me.Controls.Add(Me.pb_links_inzee_sunk)
        Me.Controls.Add(Me.pb_dwars_inzee_sunk)
        Me.Controls.Add(Me.pb_top_inzee_sunk)
        Me.Controls.Add(Me.pb_midden_inzee_sunk)
        Me.Controls.Add(Me.pb_bottom_inzee_hit)
        Me.Controls.Add(Me.pb_links_inzee_hit)
        Me.Controls.Add(Me.pb_dwars_inzee_hit)
        Me.Controls.Add(Me.pb_top_inzee_hit)
        Me.Controls.Add(Me.pb_midden_inzee_hit)
        Me.Controls.Add(Me.pb_deksel)
        Me.Name = "graphics"
        Me.Text = "graphics"
        CType(Me.pb_deksel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_bottom_inzee_hit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_links_inzee_hit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_dwars_inzee_hit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_top_inzee_hit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_midden_inzee_hit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_bottom_inzee_sunk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_links_inzee_sunk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_dwars_inzee_sunk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_top_inzee_sunk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_midden_inzee_sunk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_crosshair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_rechts_inzee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_links_inzee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_bottom_inzee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_top_inzee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_midden_inzee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_dwars_inzee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_random_enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_random_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_random_disabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_rechts_inzee_sunk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_rechts_inzee_hit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_crosshair31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_zee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_newgame_enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_newgame_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_human, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_pc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_zee_ongekaderd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_seagull_with_shadow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_seagull_shadow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_single_seagull, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_dwars_inzee_gat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_rechts_inzee_gat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_links_inzee_gat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_bottom_inzee_gat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_top_inzee_gat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_midden_inzee_gat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_plons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pb_deksel As PictureBox
    Friend WithEvents pb_bottom_inzee_hit As PictureBox
    Friend WithEvents pb_links_inzee_hit As PictureBox
    Friend WithEvents pb_dwars_inzee_hit As PictureBox
    Friend WithEvents pb_top_inzee_hit As PictureBox
    Friend WithEvents pb_midden_inzee_hit As PictureBox
    Friend WithEvents pb_bottom_inzee_sunk As PictureBox
    Friend WithEvents pb_links_inzee_sunk As PictureBox
    Friend WithEvents pb_dwars_inzee_sunk As PictureBox
    Friend WithEvents pb_top_inzee_sunk As PictureBox
    Friend WithEvents pb_midden_inzee_sunk As PictureBox
    Friend WithEvents pb_crosshair As PictureBox
    Friend WithEvents pb_rechts_inzee As PictureBox
    Friend WithEvents pb_links_inzee As PictureBox
    Friend WithEvents pb_bottom_inzee As PictureBox
    Friend WithEvents pb_top_inzee As PictureBox
    Friend WithEvents pb_midden_inzee As PictureBox
    Friend WithEvents pb_dwars_inzee As PictureBox
    Friend WithEvents pb_random_enabled As PictureBox
    Friend WithEvents pb_random_gotfocus As PictureBox
    Friend WithEvents pb_random_disabled As PictureBox
    Friend WithEvents pb_rechts_inzee_sunk As PictureBox
    Friend WithEvents pb_rechts_inzee_hit As PictureBox
    Friend WithEvents pb_crosshair31 As PictureBox
    Friend WithEvents pb_zee As PictureBox
    Friend WithEvents pb_newgame_enabled As PictureBox
    Friend WithEvents pb_newgame_gotfocus As PictureBox
    Friend WithEvents pb_human As PictureBox
    Friend WithEvents pb_pc As PictureBox
    Friend WithEvents pb_zee_ongekaderd As PictureBox
    Friend WithEvents pb_seagull_with_shadow As PictureBox
    Friend WithEvents pb_seagull_shadow As PictureBox
    Friend WithEvents pb_single_seagull As PictureBox
    Friend WithEvents pb_dwars_inzee_gat As PictureBox
    Friend WithEvents pb_rechts_inzee_gat As PictureBox
    Friend WithEvents pb_links_inzee_gat As PictureBox
    Friend WithEvents pb_bottom_inzee_gat As PictureBox
    Friend WithEvents pb_top_inzee_gat As PictureBox
    Friend WithEvents pb_midden_inzee_gat As PictureBox
    Friend WithEvents pb_plons As PictureBox
End Class
End Namespace
