Namespace Battleship
Partial Class MainFrm
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainFrm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutBattleshipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pb_RA02 = New System.Windows.Forms.PictureBox()
        Me.pb_RA03 = New System.Windows.Forms.PictureBox()
        Me.pb_RA04 = New System.Windows.Forms.PictureBox()
        Me.pb_RA05 = New System.Windows.Forms.PictureBox()
        Me.pb_RA06 = New System.Windows.Forms.PictureBox()
        Me.pb_RA07 = New System.Windows.Forms.PictureBox()
        Me.pb_RA08 = New System.Windows.Forms.PictureBox()
        Me.pb_RA09 = New System.Windows.Forms.PictureBox()
        Me.pb_RA10 = New System.Windows.Forms.PictureBox()
        Me.pb_RA01 = New System.Windows.Forms.PictureBox()
        Me.pb_RB02 = New System.Windows.Forms.PictureBox()
        Me.pb_RB03 = New System.Windows.Forms.PictureBox()
        Me.pb_RB04 = New System.Windows.Forms.PictureBox()
        Me.pb_RB05 = New System.Windows.Forms.PictureBox()
        Me.pb_RB06 = New System.Windows.Forms.PictureBox()
        Me.pb_RB07 = New System.Windows.Forms.PictureBox()
        Me.pb_RB08 = New System.Windows.Forms.PictureBox()
        Me.pb_RB09 = New System.Windows.Forms.PictureBox()
        Me.pb_RB10 = New System.Windows.Forms.PictureBox()
        Me.pb_RB01 = New System.Windows.Forms.PictureBox()
        Me.pb_RD02 = New System.Windows.Forms.PictureBox()
        Me.pb_RD03 = New System.Windows.Forms.PictureBox()
        Me.pb_RD04 = New System.Windows.Forms.PictureBox()
        Me.pb_RD05 = New System.Windows.Forms.PictureBox()
        Me.pb_RD06 = New System.Windows.Forms.PictureBox()
        Me.pb_RD07 = New System.Windows.Forms.PictureBox()
        Me.pb_RD08 = New System.Windows.Forms.PictureBox()
        Me.pb_RD09 = New System.Windows.Forms.PictureBox()
        Me.pb_RD10 = New System.Windows.Forms.PictureBox()
        Me.pb_RD01 = New System.Windows.Forms.PictureBox()
        Me.pb_RC02 = New System.Windows.Forms.PictureBox()
        Me.pb_RC03 = New System.Windows.Forms.PictureBox()
        Me.pb_RC04 = New System.Windows.Forms.PictureBox()
        Me.pb_RC05 = New System.Windows.Forms.PictureBox()
        Me.pb_RC06 = New System.Windows.Forms.PictureBox()
        Me.pb_RC07 = New System.Windows.Forms.PictureBox()
        Me.pb_RC08 = New System.Windows.Forms.PictureBox()
        Me.pb_RC09 = New System.Windows.Forms.PictureBox()
        Me.pb_RC10 = New System.Windows.Forms.PictureBox()
        Me.pb_RC01 = New System.Windows.Forms.PictureBox()
        Me.pb_RF02 = New System.Windows.Forms.PictureBox()
        Me.pb_RF03 = New System.Windows.Forms.PictureBox()
        Me.pb_RF04 = New System.Windows.Forms.PictureBox()
        Me.pb_RF05 = New System.Windows.Forms.PictureBox()
        Me.pb_RF06 = New System.Windows.Forms.PictureBox()
        Me.pb_RF07 = New System.Windows.Forms.PictureBox()
        Me.pb_RF08 = New System.Windows.Forms.PictureBox()
        Me.pb_RF09 = New System.Windows.Forms.PictureBox()
        Me.pb_RF10 = New System.Windows.Forms.PictureBox()
        Me.pb_RF01 = New System.Windows.Forms.PictureBox()
        Me.pb_RE02 = New System.Windows.Forms.PictureBox()
        Me.pb_RE03 = New System.Windows.Forms.PictureBox()
        Me.pb_RE04 = New System.Windows.Forms.PictureBox()
        Me.pb_RE05 = New System.Windows.Forms.PictureBox()
        Me.pb_RE06 = New System.Windows.Forms.PictureBox()
        Me.pb_RE07 = New System.Windows.Forms.PictureBox()
        Me.pb_RE08 = New System.Windows.Forms.PictureBox()
        Me.pb_RE09 = New System.Windows.Forms.PictureBox()
        Me.pb_RE10 = New System.Windows.Forms.PictureBox()
        Me.pb_RE01 = New System.Windows.Forms.PictureBox()
        Me.pb_RH02 = New System.Windows.Forms.PictureBox()
        Me.pb_RH03 = New System.Windows.Forms.PictureBox()
        Me.pb_RH04 = New System.Windows.Forms.PictureBox()
        Me.pb_RH05 = New System.Windows.Forms.PictureBox()
        Me.pb_RH06 = New System.Windows.Forms.PictureBox()
        Me.pb_RH07 = New System.Windows.Forms.PictureBox()
        Me.pb_RH08 = New System.Windows.Forms.PictureBox()
        Me.pb_RH09 = New System.Windows.Forms.PictureBox()
        Me.pb_RH10 = New System.Windows.Forms.PictureBox()
        Me.pb_RH01 = New System.Windows.Forms.PictureBox()
        Me.pb_RG02 = New System.Windows.Forms.PictureBox()
        Me.pb_RG03 = New System.Windows.Forms.PictureBox()
        Me.pb_RG04 = New System.Windows.Forms.PictureBox()
        Me.pb_RG05 = New System.Windows.Forms.PictureBox()
        Me.pb_RG06 = New System.Windows.Forms.PictureBox()
        Me.pb_RG07 = New System.Windows.Forms.PictureBox()
        Me.pb_RG08 = New System.Windows.Forms.PictureBox()
        Me.pb_RG09 = New System.Windows.Forms.PictureBox()
        Me.pb_RG10 = New System.Windows.Forms.PictureBox()
        Me.pb_RG01 = New System.Windows.Forms.PictureBox()
        Me.pb_RJ02 = New System.Windows.Forms.PictureBox()
        Me.pb_RJ03 = New System.Windows.Forms.PictureBox()
        Me.pb_RJ04 = New System.Windows.Forms.PictureBox()
        Me.pb_RJ05 = New System.Windows.Forms.PictureBox()
        Me.pb_RJ06 = New System.Windows.Forms.PictureBox()
        Me.pb_RJ07 = New System.Windows.Forms.PictureBox()
        Me.pb_RJ08 = New System.Windows.Forms.PictureBox()
        Me.pb_RJ09 = New System.Windows.Forms.PictureBox()
        Me.pb_RJ10 = New System.Windows.Forms.PictureBox()
        Me.pb_RJ01 = New System.Windows.Forms.PictureBox()
        Me.pb_RI02 = New System.Windows.Forms.PictureBox()
        Me.pb_RI03 = New System.Windows.Forms.PictureBox()
        Me.pb_RI04 = New System.Windows.Forms.PictureBox()
        Me.pb_RI05 = New System.Windows.Forms.PictureBox()
        Me.pb_RI06 = New System.Windows.Forms.PictureBox()
        Me.pb_RI07 = New System.Windows.Forms.PictureBox()
        Me.pb_RI08 = New System.Windows.Forms.PictureBox()
        Me.pb_RI09 = New System.Windows.Forms.PictureBox()
        Me.pb_RI10 = New System.Windows.Forms.PictureBox()
        Me.pb_RI01 = New System.Windows.Forms.PictureBox()
        Me.pb_LJ02 = New System.Windows.Forms.PictureBox()
        Me.pb_LJ03 = New System.Windows.Forms.PictureBox()
        Me.pb_LJ04 = New System.Windows.Forms.PictureBox()
        Me.pb_LJ05 = New System.Windows.Forms.PictureBox()
        Me.pb_LJ06 = New System.Windows.Forms.PictureBox()
        Me.pb_LJ07 = New System.Windows.Forms.PictureBox()
        Me.pb_LJ08 = New System.Windows.Forms.PictureBox()
        Me.pb_LJ09 = New System.Windows.Forms.PictureBox()
        Me.pb_LJ10 = New System.Windows.Forms.PictureBox()
        Me.pb_LJ01 = New System.Windows.Forms.PictureBox()
        Me.pb_LI02 = New System.Windows.Forms.PictureBox()
        Me.pb_LI03 = New System.Windows.Forms.PictureBox()
        Me.pb_LI04 = New System.Windows.Forms.PictureBox()
        Me.pb_LI05 = New System.Windows.Forms.PictureBox()
        Me.pb_LI06 = New System.Windows.Forms.PictureBox()
        Me.pb_LI07 = New System.Windows.Forms.PictureBox()
        Me.pb_LI08 = New System.Windows.Forms.PictureBox()
        Me.pb_LI09 = New System.Windows.Forms.PictureBox()
        Me.pb_LI10 = New System.Windows.Forms.PictureBox()
        Me.pb_LI01 = New System.Windows.Forms.PictureBox()
        Me.pb_LH02 = New System.Windows.Forms.PictureBox()
        Me.pb_LH03 = New System.Windows.Forms.PictureBox()
        Me.pb_LH04 = New System.Windows.Forms.PictureBox()
        Me.pb_LH05 = New System.Windows.Forms.PictureBox()
        Me.pb_LH06 = New System.Windows.Forms.PictureBox()
        Me.pb_LH07 = New System.Windows.Forms.PictureBox()
        Me.pb_LH08 = New System.Windows.Forms.PictureBox()
        Me.pb_LH09 = New System.Windows.Forms.PictureBox()
        Me.pb_LH10 = New System.Windows.Forms.PictureBox()
        Me.pb_LH01 = New System.Windows.Forms.PictureBox()
        Me.pb_LG02 = New System.Windows.Forms.PictureBox()
        Me.pb_LG03 = New System.Windows.Forms.PictureBox()
        Me.pb_LG04 = New System.Windows.Forms.PictureBox()
        Me.pb_LG05 = New System.Windows.Forms.PictureBox()
        Me.pb_LG06 = New System.Windows.Forms.PictureBox()
        Me.pb_LG07 = New System.Windows.Forms.PictureBox()
        Me.pb_LG08 = New System.Windows.Forms.PictureBox()
        Me.pb_LG09 = New System.Windows.Forms.PictureBox()
        Me.pb_LG10 = New System.Windows.Forms.PictureBox()
        Me.pb_LG01 = New System.Windows.Forms.PictureBox()
        Me.pb_LF02 = New System.Windows.Forms.PictureBox()
        Me.pb_LF03 = New System.Windows.Forms.PictureBox()
        Me.pb_LF04 = New System.Windows.Forms.PictureBox()
        Me.pb_LF05 = New System.Windows.Forms.PictureBox()
        Me.pb_LF06 = New System.Windows.Forms.PictureBox()
        Me.pb_LF07 = New System.Windows.Forms.PictureBox()
        Me.pb_LF08 = New System.Windows.Forms.PictureBox()
        Me.pb_LF09 = New System.Windows.Forms.PictureBox()
        Me.pb_LF10 = New System.Windows.Forms.PictureBox()
        Me.pb_LF01 = New System.Windows.Forms.PictureBox()
        Me.pb_LE02 = New System.Windows.Forms.PictureBox()
        Me.pb_LE03 = New System.Windows.Forms.PictureBox()
        Me.pb_LE04 = New System.Windows.Forms.PictureBox()
        Me.pb_LE05 = New System.Windows.Forms.PictureBox()
        Me.pb_LE06 = New System.Windows.Forms.PictureBox()
        Me.pb_LE07 = New System.Windows.Forms.PictureBox()
        Me.pb_LE08 = New System.Windows.Forms.PictureBox()
        Me.pb_LE09 = New System.Windows.Forms.PictureBox()
        Me.pb_LE10 = New System.Windows.Forms.PictureBox()
        Me.pb_LE01 = New System.Windows.Forms.PictureBox()
        Me.pb_LD02 = New System.Windows.Forms.PictureBox()
        Me.pb_LD03 = New System.Windows.Forms.PictureBox()
        Me.pb_LD04 = New System.Windows.Forms.PictureBox()
        Me.pb_LD05 = New System.Windows.Forms.PictureBox()
        Me.pb_LD06 = New System.Windows.Forms.PictureBox()
        Me.pb_LD07 = New System.Windows.Forms.PictureBox()
        Me.pb_LD08 = New System.Windows.Forms.PictureBox()
        Me.pb_LD09 = New System.Windows.Forms.PictureBox()
        Me.pb_LD10 = New System.Windows.Forms.PictureBox()
        Me.pb_LD01 = New System.Windows.Forms.PictureBox()
        Me.pb_LC02 = New System.Windows.Forms.PictureBox()
        Me.pb_LC03 = New System.Windows.Forms.PictureBox()
        Me.pb_LC04 = New System.Windows.Forms.PictureBox()
        Me.pb_LC05 = New System.Windows.Forms.PictureBox()
        Me.pb_LC06 = New System.Windows.Forms.PictureBox()
        Me.pb_LC07 = New System.Windows.Forms.PictureBox()
        Me.pb_LC08 = New System.Windows.Forms.PictureBox()
        Me.pb_LC09 = New System.Windows.Forms.PictureBox()
        Me.pb_LC10 = New System.Windows.Forms.PictureBox()
        Me.pb_LC01 = New System.Windows.Forms.PictureBox()
        Me.pb_LB02 = New System.Windows.Forms.PictureBox()
        Me.pb_LB03 = New System.Windows.Forms.PictureBox()
        Me.pb_LB04 = New System.Windows.Forms.PictureBox()
        Me.pb_LB05 = New System.Windows.Forms.PictureBox()
        Me.pb_LB06 = New System.Windows.Forms.PictureBox()
        Me.pb_LB07 = New System.Windows.Forms.PictureBox()
        Me.pb_LB08 = New System.Windows.Forms.PictureBox()
        Me.pb_LB09 = New System.Windows.Forms.PictureBox()
        Me.pb_LB10 = New System.Windows.Forms.PictureBox()
        Me.pb_LB01 = New System.Windows.Forms.PictureBox()
        Me.pb_LA02 = New System.Windows.Forms.PictureBox()
        Me.pb_LA03 = New System.Windows.Forms.PictureBox()
        Me.pb_LA04 = New System.Windows.Forms.PictureBox()
        Me.pb_LA05 = New System.Windows.Forms.PictureBox()
        Me.pb_LA06 = New System.Windows.Forms.PictureBox()
        Me.pb_LA07 = New System.Windows.Forms.PictureBox()
        Me.pb_LA08 = New System.Windows.Forms.PictureBox()
        Me.pb_LA09 = New System.Windows.Forms.PictureBox()
        Me.pb_LA10 = New System.Windows.Forms.PictureBox()
        Me.pb_LA01 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btn_place_at_random = New System.Windows.Forms.PictureBox()
        Me.focuskader = New System.Windows.Forms.PictureBox()
        Me.lst_log = New System.Windows.Forms.ListBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_clear = New System.Windows.Forms.Button()
        Me.btn_start = New System.Windows.Forms.Button()
        Me.btn_new_game = New System.Windows.Forms.Button()
        Me.pb_curr_player = New System.Windows.Forms.PictureBox()
        Me.txt_info = New System.Windows.Forms.TextBox()
        Me.btn_random = New System.Windows.Forms.Button()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.pb_crosshair = New System.Windows.Forms.PictureBox()
        Me.pb_park = New System.Windows.Forms.PictureBox()
        Me.cmb_bestof = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_you = New System.Windows.Forms.TextBox()
        Me.txt_pc = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pb_RA02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RA03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RA04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RA05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RA06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RA07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RA08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RA09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RA01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RB02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RB03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RB04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RB05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RB06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RB07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RB08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RB09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RB01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RD02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RD03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RD04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RD05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RD06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RD07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RD08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RD09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RD10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RD01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RC02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RC03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RC04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RC05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RC06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RC07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RC08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RC09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RC10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RC01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RF02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RF03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RF04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RF05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RF06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RF07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RF08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RF09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RF10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RF01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RE02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RE03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RE04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RE05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RE06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RE07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RE08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RE09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RE10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RE01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RH02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RH03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RH04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RH05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RH06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RH07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RH08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RH09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RH10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RH01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RG02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RG03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RG04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RG05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RG06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RG07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RG08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RG09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RG01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RJ02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RJ03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RJ04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RJ05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RJ06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RJ07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RJ08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RJ09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RJ10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RJ01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RI02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RI03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RI04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RI05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RI06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RI07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RI08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RI09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RI10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_RI01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LJ02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LJ03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LJ04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LJ05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LJ06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LJ07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LJ08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LJ09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LJ10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LJ01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LI02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LI03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LI04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LI05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LI06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LI07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LI08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LI09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LI10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LI01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LH02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LH03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LH04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LH05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LH06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LH07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LH08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LH09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LH10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LH01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LG02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LG03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LG04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LG05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LG06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LG07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LG08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LG09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LG01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LF02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LF03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LF04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LF05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LF06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LF07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LF08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LF09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LF10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LF01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LE02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LE03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LE04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LE05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LE06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LE07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LE08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LE09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LE10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LE01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LD02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LD03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LD04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LD05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LD06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LD07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LD08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LD09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LD10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LD01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LC02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LC03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LC04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LC05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LC06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LC07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LC08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LC09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LC10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LC01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LB02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LB03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LB04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LB05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LB06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LB07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LB08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LB09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LB01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LA02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LA03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LA04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LA05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LA06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LA07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LA08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LA09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_LA01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_place_at_random, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.focuskader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_curr_player, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_crosshair, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_park, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1274, 24)
        Me.MenuStrip1.TabIndex = 596
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExitGameToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewGameToolStripMenuItem
        '
        Me.NewGameToolStripMenuItem.Name = "NewGameToolStripMenuItem"
        Me.NewGameToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.NewGameToolStripMenuItem.Text = "New Game..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(138, 6)
        '
        'ExitGameToolStripMenuItem
        '
        Me.ExitGameToolStripMenuItem.Name = "ExitGameToolStripMenuItem"
        Me.ExitGameToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.ExitGameToolStripMenuItem.Text = "Exit Game"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutBattleshipToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutBattleshipToolStripMenuItem
        '
        Me.AboutBattleshipToolStripMenuItem.Name = "AboutBattleshipToolStripMenuItem"
        Me.AboutBattleshipToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AboutBattleshipToolStripMenuItem.Text = "About Battleship..."
        '
        'pb_RA02
        '
        Me.pb_RA02.BackColor = System.Drawing.Color.Transparent
        Me.pb_RA02.Image = CType(resources.GetObject("pb_RA02.Image"), System.Drawing.Image)
        Me.pb_RA02.Location = New System.Drawing.Point(517, 128)
        Me.pb_RA02.Name = "pb_RA02"
        Me.pb_RA02.Size = New System.Drawing.Size(37, 37)
        Me.pb_RA02.TabIndex = 697
        Me.pb_RA02.TabStop = False
        Me.pb_RA02.Tag = ""
        '
        'pb_RA03
        '
        Me.pb_RA03.BackColor = System.Drawing.Color.Transparent
        Me.pb_RA03.Image = CType(resources.GetObject("pb_RA03.Image"), System.Drawing.Image)
        Me.pb_RA03.Location = New System.Drawing.Point(517, 165)
        Me.pb_RA03.Name = "pb_RA03"
        Me.pb_RA03.Size = New System.Drawing.Size(37, 37)
        Me.pb_RA03.TabIndex = 696
        Me.pb_RA03.TabStop = False
        Me.pb_RA03.Tag = ""
        '
        'pb_RA04
        '
        Me.pb_RA04.AccessibleDescription = "Double Letter Score"
        Me.pb_RA04.BackColor = System.Drawing.Color.Transparent
        Me.pb_RA04.Image = CType(resources.GetObject("pb_RA04.Image"), System.Drawing.Image)
        Me.pb_RA04.Location = New System.Drawing.Point(517, 202)
        Me.pb_RA04.Name = "pb_RA04"
        Me.pb_RA04.Size = New System.Drawing.Size(37, 37)
        Me.pb_RA04.TabIndex = 695
        Me.pb_RA04.TabStop = False
        Me.pb_RA04.Tag = ""
        '
        'pb_RA05
        '
        Me.pb_RA05.BackColor = System.Drawing.Color.Transparent
        Me.pb_RA05.Image = CType(resources.GetObject("pb_RA05.Image"), System.Drawing.Image)
        Me.pb_RA05.Location = New System.Drawing.Point(517, 239)
        Me.pb_RA05.Name = "pb_RA05"
        Me.pb_RA05.Size = New System.Drawing.Size(37, 37)
        Me.pb_RA05.TabIndex = 694
        Me.pb_RA05.TabStop = False
        Me.pb_RA05.Tag = ""
        '
        'pb_RA06
        '
        Me.pb_RA06.BackColor = System.Drawing.Color.Transparent
        Me.pb_RA06.Image = CType(resources.GetObject("pb_RA06.Image"), System.Drawing.Image)
        Me.pb_RA06.Location = New System.Drawing.Point(517, 276)
        Me.pb_RA06.Name = "pb_RA06"
        Me.pb_RA06.Size = New System.Drawing.Size(37, 37)
        Me.pb_RA06.TabIndex = 693
        Me.pb_RA06.TabStop = False
        Me.pb_RA06.Tag = ""
        '
        'pb_RA07
        '
        Me.pb_RA07.BackColor = System.Drawing.Color.Transparent
        Me.pb_RA07.Image = CType(resources.GetObject("pb_RA07.Image"), System.Drawing.Image)
        Me.pb_RA07.Location = New System.Drawing.Point(517, 313)
        Me.pb_RA07.Name = "pb_RA07"
        Me.pb_RA07.Size = New System.Drawing.Size(37, 37)
        Me.pb_RA07.TabIndex = 692
        Me.pb_RA07.TabStop = False
        Me.pb_RA07.Tag = ""
        '
        'pb_RA08
        '
        Me.pb_RA08.AccessibleDescription = ""
        Me.pb_RA08.BackColor = System.Drawing.Color.Transparent
        Me.pb_RA08.Image = CType(resources.GetObject("pb_RA08.Image"), System.Drawing.Image)
        Me.pb_RA08.Location = New System.Drawing.Point(517, 350)
        Me.pb_RA08.Name = "pb_RA08"
        Me.pb_RA08.Size = New System.Drawing.Size(37, 37)
        Me.pb_RA08.TabIndex = 691
        Me.pb_RA08.TabStop = False
        Me.pb_RA08.Tag = ""
        '
        'pb_RA09
        '
        Me.pb_RA09.BackColor = System.Drawing.Color.Transparent
        Me.pb_RA09.Image = CType(resources.GetObject("pb_RA09.Image"), System.Drawing.Image)
        Me.pb_RA09.Location = New System.Drawing.Point(517, 387)
        Me.pb_RA09.Name = "pb_RA09"
        Me.pb_RA09.Size = New System.Drawing.Size(37, 37)
        Me.pb_RA09.TabIndex = 690
        Me.pb_RA09.TabStop = False
        Me.pb_RA09.Tag = ""
        '
        'pb_RA10
        '
        Me.pb_RA10.BackColor = System.Drawing.Color.Transparent
        Me.pb_RA10.Image = CType(resources.GetObject("pb_RA10.Image"), System.Drawing.Image)
        Me.pb_RA10.Location = New System.Drawing.Point(517, 424)
        Me.pb_RA10.Name = "pb_RA10"
        Me.pb_RA10.Size = New System.Drawing.Size(37, 37)
        Me.pb_RA10.TabIndex = 689
        Me.pb_RA10.TabStop = False
        Me.pb_RA10.Tag = ""
        '
        'pb_RA01
        '
        Me.pb_RA01.AccessibleDescription = ""
        Me.pb_RA01.BackColor = System.Drawing.Color.Transparent
        Me.pb_RA01.Image = CType(resources.GetObject("pb_RA01.Image"), System.Drawing.Image)
        Me.pb_RA01.Location = New System.Drawing.Point(517, 91)
        Me.pb_RA01.Name = "pb_RA01"
        Me.pb_RA01.Size = New System.Drawing.Size(37, 37)
        Me.pb_RA01.TabIndex = 688
        Me.pb_RA01.TabStop = False
        Me.pb_RA01.Tag = ""
        '
        'pb_RB02
        '
        Me.pb_RB02.BackColor = System.Drawing.Color.Transparent
        Me.pb_RB02.Image = CType(resources.GetObject("pb_RB02.Image"), System.Drawing.Image)
        Me.pb_RB02.Location = New System.Drawing.Point(554, 128)
        Me.pb_RB02.Name = "pb_RB02"
        Me.pb_RB02.Size = New System.Drawing.Size(37, 37)
        Me.pb_RB02.TabIndex = 707
        Me.pb_RB02.TabStop = False
        Me.pb_RB02.Tag = ""
        '
        'pb_RB03
        '
        Me.pb_RB03.BackColor = System.Drawing.Color.Transparent
        Me.pb_RB03.Image = CType(resources.GetObject("pb_RB03.Image"), System.Drawing.Image)
        Me.pb_RB03.Location = New System.Drawing.Point(554, 165)
        Me.pb_RB03.Name = "pb_RB03"
        Me.pb_RB03.Size = New System.Drawing.Size(37, 37)
        Me.pb_RB03.TabIndex = 706
        Me.pb_RB03.TabStop = False
        Me.pb_RB03.Tag = ""
        '
        'pb_RB04
        '
        Me.pb_RB04.AccessibleDescription = "Double Letter Score"
        Me.pb_RB04.BackColor = System.Drawing.Color.Transparent
        Me.pb_RB04.Image = CType(resources.GetObject("pb_RB04.Image"), System.Drawing.Image)
        Me.pb_RB04.Location = New System.Drawing.Point(554, 202)
        Me.pb_RB04.Name = "pb_RB04"
        Me.pb_RB04.Size = New System.Drawing.Size(37, 37)
        Me.pb_RB04.TabIndex = 705
        Me.pb_RB04.TabStop = False
        Me.pb_RB04.Tag = ""
        '
        'pb_RB05
        '
        Me.pb_RB05.BackColor = System.Drawing.Color.Transparent
        Me.pb_RB05.Image = CType(resources.GetObject("pb_RB05.Image"), System.Drawing.Image)
        Me.pb_RB05.Location = New System.Drawing.Point(554, 239)
        Me.pb_RB05.Name = "pb_RB05"
        Me.pb_RB05.Size = New System.Drawing.Size(37, 37)
        Me.pb_RB05.TabIndex = 704
        Me.pb_RB05.TabStop = False
        Me.pb_RB05.Tag = ""
        '
        'pb_RB06
        '
        Me.pb_RB06.BackColor = System.Drawing.Color.Transparent
        Me.pb_RB06.Image = CType(resources.GetObject("pb_RB06.Image"), System.Drawing.Image)
        Me.pb_RB06.Location = New System.Drawing.Point(554, 276)
        Me.pb_RB06.Name = "pb_RB06"
        Me.pb_RB06.Size = New System.Drawing.Size(37, 37)
        Me.pb_RB06.TabIndex = 703
        Me.pb_RB06.TabStop = False
        Me.pb_RB06.Tag = ""
        '
        'pb_RB07
        '
        Me.pb_RB07.BackColor = System.Drawing.Color.Transparent
        Me.pb_RB07.Image = CType(resources.GetObject("pb_RB07.Image"), System.Drawing.Image)
        Me.pb_RB07.Location = New System.Drawing.Point(554, 313)
        Me.pb_RB07.Name = "pb_RB07"
        Me.pb_RB07.Size = New System.Drawing.Size(37, 37)
        Me.pb_RB07.TabIndex = 702
        Me.pb_RB07.TabStop = False
        Me.pb_RB07.Tag = ""
        '
        'pb_RB08
        '
        Me.pb_RB08.AccessibleDescription = ""
        Me.pb_RB08.BackColor = System.Drawing.Color.Transparent
        Me.pb_RB08.Image = CType(resources.GetObject("pb_RB08.Image"), System.Drawing.Image)
        Me.pb_RB08.Location = New System.Drawing.Point(554, 350)
        Me.pb_RB08.Name = "pb_RB08"
        Me.pb_RB08.Size = New System.Drawing.Size(37, 37)
        Me.pb_RB08.TabIndex = 701
        Me.pb_RB08.TabStop = False
        Me.pb_RB08.Tag = ""
        '
        'pb_RB09
        '
        Me.pb_RB09.BackColor = System.Drawing.Color.Transparent
        Me.pb_RB09.Image = CType(resources.GetObject("pb_RB09.Image"), System.Drawing.Image)
        Me.pb_RB09.Location = New System.Drawing.Point(554, 387)
        Me.pb_RB09.Name = "pb_RB09"
        Me.pb_RB09.Size = New System.Drawing.Size(37, 37)
        Me.pb_RB09.TabIndex = 700
        Me.pb_RB09.TabStop = False
        Me.pb_RB09.Tag = ""
        '
        'pb_RB10
        '
        Me.pb_RB10.BackColor = System.Drawing.Color.Transparent
        Me.pb_RB10.Image = CType(resources.GetObject("pb_RB10.Image"), System.Drawing.Image)
        Me.pb_RB10.Location = New System.Drawing.Point(554, 424)
        Me.pb_RB10.Name = "pb_RB10"
        Me.pb_RB10.Size = New System.Drawing.Size(37, 37)
        Me.pb_RB10.TabIndex = 699
        Me.pb_RB10.TabStop = False
        Me.pb_RB10.Tag = ""
        '
        'pb_RB01
        '
        Me.pb_RB01.AccessibleDescription = ""
        Me.pb_RB01.BackColor = System.Drawing.Color.Transparent
        Me.pb_RB01.Image = CType(resources.GetObject("pb_RB01.Image"), System.Drawing.Image)
        Me.pb_RB01.Location = New System.Drawing.Point(554, 91)
        Me.pb_RB01.Name = "pb_RB01"
        Me.pb_RB01.Size = New System.Drawing.Size(37, 37)
        Me.pb_RB01.TabIndex = 698
        Me.pb_RB01.TabStop = False
        Me.pb_RB01.Tag = ""
        '
        'pb_RD02
        '
        Me.pb_RD02.BackColor = System.Drawing.Color.Transparent
        Me.pb_RD02.Image = CType(resources.GetObject("pb_RD02.Image"), System.Drawing.Image)
        Me.pb_RD02.Location = New System.Drawing.Point(628, 128)
        Me.pb_RD02.Name = "pb_RD02"
        Me.pb_RD02.Size = New System.Drawing.Size(37, 37)
        Me.pb_RD02.TabIndex = 727
        Me.pb_RD02.TabStop = False
        Me.pb_RD02.Tag = ""
        '
        'pb_RD03
        '
        Me.pb_RD03.BackColor = System.Drawing.Color.Transparent
        Me.pb_RD03.Image = CType(resources.GetObject("pb_RD03.Image"), System.Drawing.Image)
        Me.pb_RD03.Location = New System.Drawing.Point(628, 165)
        Me.pb_RD03.Name = "pb_RD03"
        Me.pb_RD03.Size = New System.Drawing.Size(37, 37)
        Me.pb_RD03.TabIndex = 726
        Me.pb_RD03.TabStop = False
        Me.pb_RD03.Tag = ""
        '
        'pb_RD04
        '
        Me.pb_RD04.AccessibleDescription = "Double Letter Score"
        Me.pb_RD04.BackColor = System.Drawing.Color.Transparent
        Me.pb_RD04.Image = CType(resources.GetObject("pb_RD04.Image"), System.Drawing.Image)
        Me.pb_RD04.Location = New System.Drawing.Point(628, 202)
        Me.pb_RD04.Name = "pb_RD04"
        Me.pb_RD04.Size = New System.Drawing.Size(37, 37)
        Me.pb_RD04.TabIndex = 725
        Me.pb_RD04.TabStop = False
        Me.pb_RD04.Tag = ""
        '
        'pb_RD05
        '
        Me.pb_RD05.BackColor = System.Drawing.Color.Transparent
        Me.pb_RD05.Image = CType(resources.GetObject("pb_RD05.Image"), System.Drawing.Image)
        Me.pb_RD05.Location = New System.Drawing.Point(628, 239)
        Me.pb_RD05.Name = "pb_RD05"
        Me.pb_RD05.Size = New System.Drawing.Size(37, 37)
        Me.pb_RD05.TabIndex = 724
        Me.pb_RD05.TabStop = False
        Me.pb_RD05.Tag = ""
        '
        'pb_RD06
        '
        Me.pb_RD06.BackColor = System.Drawing.Color.Transparent
        Me.pb_RD06.Image = CType(resources.GetObject("pb_RD06.Image"), System.Drawing.Image)
        Me.pb_RD06.Location = New System.Drawing.Point(628, 276)
        Me.pb_RD06.Name = "pb_RD06"
        Me.pb_RD06.Size = New System.Drawing.Size(37, 37)
        Me.pb_RD06.TabIndex = 723
        Me.pb_RD06.TabStop = False
        Me.pb_RD06.Tag = ""
        '
        'pb_RD07
        '
        Me.pb_RD07.BackColor = System.Drawing.Color.Transparent
        Me.pb_RD07.Image = CType(resources.GetObject("pb_RD07.Image"), System.Drawing.Image)
        Me.pb_RD07.Location = New System.Drawing.Point(628, 313)
        Me.pb_RD07.Name = "pb_RD07"
        Me.pb_RD07.Size = New System.Drawing.Size(37, 37)
        Me.pb_RD07.TabIndex = 722
        Me.pb_RD07.TabStop = False
        Me.pb_RD07.Tag = ""
        '
        'pb_RD08
        '
        Me.pb_RD08.AccessibleDescription = ""
        Me.pb_RD08.BackColor = System.Drawing.Color.Transparent
        Me.pb_RD08.Image = CType(resources.GetObject("pb_RD08.Image"), System.Drawing.Image)
        Me.pb_RD08.Location = New System.Drawing.Point(628, 350)
        Me.pb_RD08.Name = "pb_RD08"
        Me.pb_RD08.Size = New System.Drawing.Size(37, 37)
        Me.pb_RD08.TabIndex = 721
        Me.pb_RD08.TabStop = False
        Me.pb_RD08.Tag = ""
        '
        'pb_RD09
        '
        Me.pb_RD09.BackColor = System.Drawing.Color.Transparent
        Me.pb_RD09.Image = CType(resources.GetObject("pb_RD09.Image"), System.Drawing.Image)
        Me.pb_RD09.Location = New System.Drawing.Point(628, 387)
        Me.pb_RD09.Name = "pb_RD09"
        Me.pb_RD09.Size = New System.Drawing.Size(37, 37)
        Me.pb_RD09.TabIndex = 720
        Me.pb_RD09.TabStop = False
        Me.pb_RD09.Tag = ""
        '
        'pb_RD10
        '
        Me.pb_RD10.BackColor = System.Drawing.Color.Transparent
        Me.pb_RD10.Image = CType(resources.GetObject("pb_RD10.Image"), System.Drawing.Image)
        Me.pb_RD10.Location = New System.Drawing.Point(628, 424)
        Me.pb_RD10.Name = "pb_RD10"
        Me.pb_RD10.Size = New System.Drawing.Size(37, 37)
        Me.pb_RD10.TabIndex = 719
        Me.pb_RD10.TabStop = False
        Me.pb_RD10.Tag = ""
        '
        'pb_RD01
        '
        Me.pb_RD01.AccessibleDescription = ""
        Me.pb_RD01.BackColor = System.Drawing.Color.Transparent
        Me.pb_RD01.Image = CType(resources.GetObject("pb_RD01.Image"), System.Drawing.Image)
        Me.pb_RD01.Location = New System.Drawing.Point(628, 91)
        Me.pb_RD01.Name = "pb_RD01"
        Me.pb_RD01.Size = New System.Drawing.Size(37, 37)
        Me.pb_RD01.TabIndex = 718
        Me.pb_RD01.TabStop = False
        Me.pb_RD01.Tag = ""
        '
        'pb_RC02
        '
        Me.pb_RC02.BackColor = System.Drawing.Color.Transparent
        Me.pb_RC02.Image = CType(resources.GetObject("pb_RC02.Image"), System.Drawing.Image)
        Me.pb_RC02.Location = New System.Drawing.Point(591, 128)
        Me.pb_RC02.Name = "pb_RC02"
        Me.pb_RC02.Size = New System.Drawing.Size(37, 37)
        Me.pb_RC02.TabIndex = 717
        Me.pb_RC02.TabStop = False
        Me.pb_RC02.Tag = ""
        '
        'pb_RC03
        '
        Me.pb_RC03.BackColor = System.Drawing.Color.Transparent
        Me.pb_RC03.Image = CType(resources.GetObject("pb_RC03.Image"), System.Drawing.Image)
        Me.pb_RC03.Location = New System.Drawing.Point(591, 165)
        Me.pb_RC03.Name = "pb_RC03"
        Me.pb_RC03.Size = New System.Drawing.Size(37, 37)
        Me.pb_RC03.TabIndex = 716
        Me.pb_RC03.TabStop = False
        Me.pb_RC03.Tag = ""
        '
        'pb_RC04
        '
        Me.pb_RC04.AccessibleDescription = "Double Letter Score"
        Me.pb_RC04.BackColor = System.Drawing.Color.Transparent
        Me.pb_RC04.Image = CType(resources.GetObject("pb_RC04.Image"), System.Drawing.Image)
        Me.pb_RC04.Location = New System.Drawing.Point(591, 202)
        Me.pb_RC04.Name = "pb_RC04"
        Me.pb_RC04.Size = New System.Drawing.Size(37, 37)
        Me.pb_RC04.TabIndex = 715
        Me.pb_RC04.TabStop = False
        Me.pb_RC04.Tag = ""
        '
        'pb_RC05
        '
        Me.pb_RC05.BackColor = System.Drawing.Color.Transparent
        Me.pb_RC05.Image = CType(resources.GetObject("pb_RC05.Image"), System.Drawing.Image)
        Me.pb_RC05.Location = New System.Drawing.Point(591, 239)
        Me.pb_RC05.Name = "pb_RC05"
        Me.pb_RC05.Size = New System.Drawing.Size(37, 37)
        Me.pb_RC05.TabIndex = 714
        Me.pb_RC05.TabStop = False
        Me.pb_RC05.Tag = ""
        '
        'pb_RC06
        '
        Me.pb_RC06.BackColor = System.Drawing.Color.Transparent
        Me.pb_RC06.Image = CType(resources.GetObject("pb_RC06.Image"), System.Drawing.Image)
        Me.pb_RC06.Location = New System.Drawing.Point(591, 276)
        Me.pb_RC06.Name = "pb_RC06"
        Me.pb_RC06.Size = New System.Drawing.Size(37, 37)
        Me.pb_RC06.TabIndex = 713
        Me.pb_RC06.TabStop = False
        Me.pb_RC06.Tag = ""
        '
        'pb_RC07
        '
        Me.pb_RC07.BackColor = System.Drawing.Color.Transparent
        Me.pb_RC07.Image = CType(resources.GetObject("pb_RC07.Image"), System.Drawing.Image)
        Me.pb_RC07.Location = New System.Drawing.Point(591, 313)
        Me.pb_RC07.Name = "pb_RC07"
        Me.pb_RC07.Size = New System.Drawing.Size(37, 37)
        Me.pb_RC07.TabIndex = 712
        Me.pb_RC07.TabStop = False
        Me.pb_RC07.Tag = ""
        '
        'pb_RC08
        '
        Me.pb_RC08.AccessibleDescription = ""
        Me.pb_RC08.BackColor = System.Drawing.Color.Transparent
        Me.pb_RC08.Image = CType(resources.GetObject("pb_RC08.Image"), System.Drawing.Image)
        Me.pb_RC08.Location = New System.Drawing.Point(591, 350)
        Me.pb_RC08.Name = "pb_RC08"
        Me.pb_RC08.Size = New System.Drawing.Size(37, 37)
        Me.pb_RC08.TabIndex = 711
        Me.pb_RC08.TabStop = False
        Me.pb_RC08.Tag = ""
        '
        'pb_RC09
        '
        Me.pb_RC09.BackColor = System.Drawing.Color.Transparent
        Me.pb_RC09.Image = CType(resources.GetObject("pb_RC09.Image"), System.Drawing.Image)
        Me.pb_RC09.Location = New System.Drawing.Point(591, 387)
        Me.pb_RC09.Name = "pb_RC09"
        Me.pb_RC09.Size = New System.Drawing.Size(37, 37)
        Me.pb_RC09.TabIndex = 710
        Me.pb_RC09.TabStop = False
        Me.pb_RC09.Tag = ""
        '
        'pb_RC10
        '
        Me.pb_RC10.BackColor = System.Drawing.Color.Transparent
        Me.pb_RC10.Image = CType(resources.GetObject("pb_RC10.Image"), System.Drawing.Image)
        Me.pb_RC10.Location = New System.Drawing.Point(591, 424)
        Me.pb_RC10.Name = "pb_RC10"
        Me.pb_RC10.Size = New System.Drawing.Size(37, 37)
        Me.pb_RC10.TabIndex = 709
        Me.pb_RC10.TabStop = False
        Me.pb_RC10.Tag = ""
        '
        'pb_RC01
        '
        Me.pb_RC01.AccessibleDescription = ""
        Me.pb_RC01.BackColor = System.Drawing.Color.Transparent
        Me.pb_RC01.Image = CType(resources.GetObject("pb_RC01.Image"), System.Drawing.Image)
        Me.pb_RC01.Location = New System.Drawing.Point(591, 91)
        Me.pb_RC01.Name = "pb_RC01"
        Me.pb_RC01.Size = New System.Drawing.Size(37, 37)
        Me.pb_RC01.TabIndex = 708
        Me.pb_RC01.TabStop = False
        Me.pb_RC01.Tag = ""
        '
        'pb_RF02
        '
        Me.pb_RF02.BackColor = System.Drawing.Color.Transparent
        Me.pb_RF02.Image = CType(resources.GetObject("pb_RF02.Image"), System.Drawing.Image)
        Me.pb_RF02.Location = New System.Drawing.Point(702, 128)
        Me.pb_RF02.Name = "pb_RF02"
        Me.pb_RF02.Size = New System.Drawing.Size(37, 37)
        Me.pb_RF02.TabIndex = 747
        Me.pb_RF02.TabStop = False
        Me.pb_RF02.Tag = ""
        '
        'pb_RF03
        '
        Me.pb_RF03.BackColor = System.Drawing.Color.Transparent
        Me.pb_RF03.Image = CType(resources.GetObject("pb_RF03.Image"), System.Drawing.Image)
        Me.pb_RF03.Location = New System.Drawing.Point(702, 165)
        Me.pb_RF03.Name = "pb_RF03"
        Me.pb_RF03.Size = New System.Drawing.Size(37, 37)
        Me.pb_RF03.TabIndex = 746
        Me.pb_RF03.TabStop = False
        Me.pb_RF03.Tag = ""
        '
        'pb_RF04
        '
        Me.pb_RF04.AccessibleDescription = "Double Letter Score"
        Me.pb_RF04.BackColor = System.Drawing.Color.Transparent
        Me.pb_RF04.Image = CType(resources.GetObject("pb_RF04.Image"), System.Drawing.Image)
        Me.pb_RF04.Location = New System.Drawing.Point(702, 202)
        Me.pb_RF04.Name = "pb_RF04"
        Me.pb_RF04.Size = New System.Drawing.Size(37, 37)
        Me.pb_RF04.TabIndex = 745
        Me.pb_RF04.TabStop = False
        Me.pb_RF04.Tag = ""
        '
        'pb_RF05
        '
        Me.pb_RF05.BackColor = System.Drawing.Color.Transparent
        Me.pb_RF05.Image = CType(resources.GetObject("pb_RF05.Image"), System.Drawing.Image)
        Me.pb_RF05.Location = New System.Drawing.Point(702, 239)
        Me.pb_RF05.Name = "pb_RF05"
        Me.pb_RF05.Size = New System.Drawing.Size(37, 37)
        Me.pb_RF05.TabIndex = 744
        Me.pb_RF05.TabStop = False
        Me.pb_RF05.Tag = ""
        '
        'pb_RF06
        '
        Me.pb_RF06.BackColor = System.Drawing.Color.Transparent
        Me.pb_RF06.Image = CType(resources.GetObject("pb_RF06.Image"), System.Drawing.Image)
        Me.pb_RF06.Location = New System.Drawing.Point(702, 276)
        Me.pb_RF06.Name = "pb_RF06"
        Me.pb_RF06.Size = New System.Drawing.Size(37, 37)
        Me.pb_RF06.TabIndex = 743
        Me.pb_RF06.TabStop = False
        Me.pb_RF06.Tag = ""
        '
        'pb_RF07
        '
        Me.pb_RF07.BackColor = System.Drawing.Color.Transparent
        Me.pb_RF07.Image = CType(resources.GetObject("pb_RF07.Image"), System.Drawing.Image)
        Me.pb_RF07.Location = New System.Drawing.Point(702, 313)
        Me.pb_RF07.Name = "pb_RF07"
        Me.pb_RF07.Size = New System.Drawing.Size(37, 37)
        Me.pb_RF07.TabIndex = 742
        Me.pb_RF07.TabStop = False
        Me.pb_RF07.Tag = ""
        '
        'pb_RF08
        '
        Me.pb_RF08.AccessibleDescription = ""
        Me.pb_RF08.BackColor = System.Drawing.Color.Transparent
        Me.pb_RF08.Image = CType(resources.GetObject("pb_RF08.Image"), System.Drawing.Image)
        Me.pb_RF08.Location = New System.Drawing.Point(702, 350)
        Me.pb_RF08.Name = "pb_RF08"
        Me.pb_RF08.Size = New System.Drawing.Size(37, 37)
        Me.pb_RF08.TabIndex = 741
        Me.pb_RF08.TabStop = False
        Me.pb_RF08.Tag = ""
        '
        'pb_RF09
        '
        Me.pb_RF09.BackColor = System.Drawing.Color.Transparent
        Me.pb_RF09.Image = CType(resources.GetObject("pb_RF09.Image"), System.Drawing.Image)
        Me.pb_RF09.Location = New System.Drawing.Point(702, 387)
        Me.pb_RF09.Name = "pb_RF09"
        Me.pb_RF09.Size = New System.Drawing.Size(37, 37)
        Me.pb_RF09.TabIndex = 740
        Me.pb_RF09.TabStop = False
        Me.pb_RF09.Tag = ""
        '
        'pb_RF10
        '
        Me.pb_RF10.BackColor = System.Drawing.Color.Transparent
        Me.pb_RF10.Image = CType(resources.GetObject("pb_RF10.Image"), System.Drawing.Image)
        Me.pb_RF10.Location = New System.Drawing.Point(702, 424)
        Me.pb_RF10.Name = "pb_RF10"
        Me.pb_RF10.Size = New System.Drawing.Size(37, 37)
        Me.pb_RF10.TabIndex = 739
        Me.pb_RF10.TabStop = False
        Me.pb_RF10.Tag = ""
        '
        'pb_RF01
        '
        Me.pb_RF01.AccessibleDescription = ""
        Me.pb_RF01.BackColor = System.Drawing.Color.Transparent
        Me.pb_RF01.Image = CType(resources.GetObject("pb_RF01.Image"), System.Drawing.Image)
        Me.pb_RF01.Location = New System.Drawing.Point(702, 91)
        Me.pb_RF01.Name = "pb_RF01"
        Me.pb_RF01.Size = New System.Drawing.Size(37, 37)
        Me.pb_RF01.TabIndex = 738
        Me.pb_RF01.TabStop = False
        Me.pb_RF01.Tag = ""
        '
        'pb_RE02
        '
        Me.pb_RE02.BackColor = System.Drawing.Color.Transparent
        Me.pb_RE02.Image = CType(resources.GetObject("pb_RE02.Image"), System.Drawing.Image)
        Me.pb_RE02.Location = New System.Drawing.Point(665, 128)
        Me.pb_RE02.Name = "pb_RE02"
        Me.pb_RE02.Size = New System.Drawing.Size(37, 37)
        Me.pb_RE02.TabIndex = 737
        Me.pb_RE02.TabStop = False
        Me.pb_RE02.Tag = ""
        '
        'pb_RE03
        '
        Me.pb_RE03.BackColor = System.Drawing.Color.Transparent
        Me.pb_RE03.Image = CType(resources.GetObject("pb_RE03.Image"), System.Drawing.Image)
        Me.pb_RE03.Location = New System.Drawing.Point(665, 165)
        Me.pb_RE03.Name = "pb_RE03"
        Me.pb_RE03.Size = New System.Drawing.Size(37, 37)
        Me.pb_RE03.TabIndex = 736
        Me.pb_RE03.TabStop = False
        Me.pb_RE03.Tag = ""
        '
        'pb_RE04
        '
        Me.pb_RE04.AccessibleDescription = "Double Letter Score"
        Me.pb_RE04.BackColor = System.Drawing.Color.Transparent
        Me.pb_RE04.Image = CType(resources.GetObject("pb_RE04.Image"), System.Drawing.Image)
        Me.pb_RE04.Location = New System.Drawing.Point(665, 202)
        Me.pb_RE04.Name = "pb_RE04"
        Me.pb_RE04.Size = New System.Drawing.Size(37, 37)
        Me.pb_RE04.TabIndex = 735
        Me.pb_RE04.TabStop = False
        Me.pb_RE04.Tag = ""
        '
        'pb_RE05
        '
        Me.pb_RE05.BackColor = System.Drawing.Color.Transparent
        Me.pb_RE05.Image = CType(resources.GetObject("pb_RE05.Image"), System.Drawing.Image)
        Me.pb_RE05.Location = New System.Drawing.Point(665, 239)
        Me.pb_RE05.Name = "pb_RE05"
        Me.pb_RE05.Size = New System.Drawing.Size(37, 37)
        Me.pb_RE05.TabIndex = 734
        Me.pb_RE05.TabStop = False
        Me.pb_RE05.Tag = ""
        '
        'pb_RE06
        '
        Me.pb_RE06.BackColor = System.Drawing.Color.Transparent
        Me.pb_RE06.Image = CType(resources.GetObject("pb_RE06.Image"), System.Drawing.Image)
        Me.pb_RE06.Location = New System.Drawing.Point(665, 276)
        Me.pb_RE06.Name = "pb_RE06"
        Me.pb_RE06.Size = New System.Drawing.Size(37, 37)
        Me.pb_RE06.TabIndex = 733
        Me.pb_RE06.TabStop = False
        Me.pb_RE06.Tag = ""
        '
        'pb_RE07
        '
        Me.pb_RE07.BackColor = System.Drawing.Color.Transparent
        Me.pb_RE07.Image = CType(resources.GetObject("pb_RE07.Image"), System.Drawing.Image)
        Me.pb_RE07.Location = New System.Drawing.Point(665, 313)
        Me.pb_RE07.Name = "pb_RE07"
        Me.pb_RE07.Size = New System.Drawing.Size(37, 37)
        Me.pb_RE07.TabIndex = 732
        Me.pb_RE07.TabStop = False
        Me.pb_RE07.Tag = ""
        '
        'pb_RE08
        '
        Me.pb_RE08.AccessibleDescription = ""
        Me.pb_RE08.BackColor = System.Drawing.Color.Transparent
        Me.pb_RE08.Image = CType(resources.GetObject("pb_RE08.Image"), System.Drawing.Image)
        Me.pb_RE08.Location = New System.Drawing.Point(665, 350)
        Me.pb_RE08.Name = "pb_RE08"
        Me.pb_RE08.Size = New System.Drawing.Size(37, 37)
        Me.pb_RE08.TabIndex = 731
        Me.pb_RE08.TabStop = False
        Me.pb_RE08.Tag = ""
        '
        'pb_RE09
        '
        Me.pb_RE09.BackColor = System.Drawing.Color.Transparent
        Me.pb_RE09.Image = CType(resources.GetObject("pb_RE09.Image"), System.Drawing.Image)
        Me.pb_RE09.Location = New System.Drawing.Point(665, 387)
        Me.pb_RE09.Name = "pb_RE09"
        Me.pb_RE09.Size = New System.Drawing.Size(37, 37)
        Me.pb_RE09.TabIndex = 730
        Me.pb_RE09.TabStop = False
        Me.pb_RE09.Tag = ""
        '
        'pb_RE10
        '
        Me.pb_RE10.BackColor = System.Drawing.Color.Transparent
        Me.pb_RE10.Image = CType(resources.GetObject("pb_RE10.Image"), System.Drawing.Image)
        Me.pb_RE10.Location = New System.Drawing.Point(665, 424)
        Me.pb_RE10.Name = "pb_RE10"
        Me.pb_RE10.Size = New System.Drawing.Size(37, 37)
        Me.pb_RE10.TabIndex = 729
        Me.pb_RE10.TabStop = False
        Me.pb_RE10.Tag = ""
        '
        'pb_RE01
        '
        Me.pb_RE01.AccessibleDescription = ""
        Me.pb_RE01.BackColor = System.Drawing.Color.Transparent
        Me.pb_RE01.Image = CType(resources.GetObject("pb_RE01.Image"), System.Drawing.Image)
        Me.pb_RE01.Location = New System.Drawing.Point(665, 91)
        Me.pb_RE01.Name = "pb_RE01"
        Me.pb_RE01.Size = New System.Drawing.Size(37, 37)
        Me.pb_RE01.TabIndex = 728
        Me.pb_RE01.TabStop = False
        Me.pb_RE01.Tag = ""
        '
        'pb_RH02
        '
        Me.pb_RH02.BackColor = System.Drawing.Color.Transparent
        Me.pb_RH02.Image = CType(resources.GetObject("pb_RH02.Image"), System.Drawing.Image)
        Me.pb_RH02.Location = New System.Drawing.Point(776, 128)
        Me.pb_RH02.Name = "pb_RH02"
        Me.pb_RH02.Size = New System.Drawing.Size(37, 37)
        Me.pb_RH02.TabIndex = 767
        Me.pb_RH02.TabStop = False
        Me.pb_RH02.Tag = ""
        '
        'pb_RH03
        '
        Me.pb_RH03.BackColor = System.Drawing.Color.Transparent
        Me.pb_RH03.Image = CType(resources.GetObject("pb_RH03.Image"), System.Drawing.Image)
        Me.pb_RH03.Location = New System.Drawing.Point(776, 165)
        Me.pb_RH03.Name = "pb_RH03"
        Me.pb_RH03.Size = New System.Drawing.Size(37, 37)
        Me.pb_RH03.TabIndex = 766
        Me.pb_RH03.TabStop = False
        Me.pb_RH03.Tag = ""
        '
        'pb_RH04
        '
        Me.pb_RH04.AccessibleDescription = "Double Letter Score"
        Me.pb_RH04.BackColor = System.Drawing.Color.Transparent
        Me.pb_RH04.Image = CType(resources.GetObject("pb_RH04.Image"), System.Drawing.Image)
        Me.pb_RH04.Location = New System.Drawing.Point(776, 202)
        Me.pb_RH04.Name = "pb_RH04"
        Me.pb_RH04.Size = New System.Drawing.Size(37, 37)
        Me.pb_RH04.TabIndex = 765
        Me.pb_RH04.TabStop = False
        Me.pb_RH04.Tag = ""
        '
        'pb_RH05
        '
        Me.pb_RH05.BackColor = System.Drawing.Color.Transparent
        Me.pb_RH05.Image = CType(resources.GetObject("pb_RH05.Image"), System.Drawing.Image)
        Me.pb_RH05.Location = New System.Drawing.Point(776, 239)
        Me.pb_RH05.Name = "pb_RH05"
        Me.pb_RH05.Size = New System.Drawing.Size(37, 37)
        Me.pb_RH05.TabIndex = 764
        Me.pb_RH05.TabStop = False
        Me.pb_RH05.Tag = ""
        '
        'pb_RH06
        '
        Me.pb_RH06.BackColor = System.Drawing.Color.Transparent
        Me.pb_RH06.Image = CType(resources.GetObject("pb_RH06.Image"), System.Drawing.Image)
        Me.pb_RH06.Location = New System.Drawing.Point(776, 276)
        Me.pb_RH06.Name = "pb_RH06"
        Me.pb_RH06.Size = New System.Drawing.Size(37, 37)
        Me.pb_RH06.TabIndex = 763
        Me.pb_RH06.TabStop = False
        Me.pb_RH06.Tag = ""
        '
        'pb_RH07
        '
        Me.pb_RH07.BackColor = System.Drawing.Color.Transparent
        Me.pb_RH07.Image = CType(resources.GetObject("pb_RH07.Image"), System.Drawing.Image)
        Me.pb_RH07.Location = New System.Drawing.Point(776, 313)
        Me.pb_RH07.Name = "pb_RH07"
        Me.pb_RH07.Size = New System.Drawing.Size(37, 37)
        Me.pb_RH07.TabIndex = 762
        Me.pb_RH07.TabStop = False
        Me.pb_RH07.Tag = ""
        '
        'pb_RH08
        '
        Me.pb_RH08.AccessibleDescription = ""
        Me.pb_RH08.BackColor = System.Drawing.Color.Transparent
        Me.pb_RH08.Image = CType(resources.GetObject("pb_RH08.Image"), System.Drawing.Image)
        Me.pb_RH08.Location = New System.Drawing.Point(776, 350)
        Me.pb_RH08.Name = "pb_RH08"
        Me.pb_RH08.Size = New System.Drawing.Size(37, 37)
        Me.pb_RH08.TabIndex = 761
        Me.pb_RH08.TabStop = False
        Me.pb_RH08.Tag = ""
        '
        'pb_RH09
        '
        Me.pb_RH09.BackColor = System.Drawing.Color.Transparent
        Me.pb_RH09.Image = CType(resources.GetObject("pb_RH09.Image"), System.Drawing.Image)
        Me.pb_RH09.Location = New System.Drawing.Point(776, 387)
        Me.pb_RH09.Name = "pb_RH09"
        Me.pb_RH09.Size = New System.Drawing.Size(37, 37)
        Me.pb_RH09.TabIndex = 760
        Me.pb_RH09.TabStop = False
        Me.pb_RH09.Tag = ""
        '
        'pb_RH10
        '
        Me.pb_RH10.BackColor = System.Drawing.Color.Transparent
        Me.pb_RH10.Image = CType(resources.GetObject("pb_RH10.Image"), System.Drawing.Image)
        Me.pb_RH10.Location = New System.Drawing.Point(776, 424)
        Me.pb_RH10.Name = "pb_RH10"
        Me.pb_RH10.Size = New System.Drawing.Size(37, 37)
        Me.pb_RH10.TabIndex = 759
        Me.pb_RH10.TabStop = False
        Me.pb_RH10.Tag = ""
        '
        'pb_RH01
        '
        Me.pb_RH01.AccessibleDescription = ""
        Me.pb_RH01.BackColor = System.Drawing.Color.Transparent
        Me.pb_RH01.Image = CType(resources.GetObject("pb_RH01.Image"), System.Drawing.Image)
        Me.pb_RH01.Location = New System.Drawing.Point(776, 91)
        Me.pb_RH01.Name = "pb_RH01"
        Me.pb_RH01.Size = New System.Drawing.Size(37, 37)
        Me.pb_RH01.TabIndex = 758
        Me.pb_RH01.TabStop = False
        Me.pb_RH01.Tag = ""
        '
        'pb_RG02
        '
        Me.pb_RG02.BackColor = System.Drawing.Color.Transparent
        Me.pb_RG02.Image = CType(resources.GetObject("pb_RG02.Image"), System.Drawing.Image)
        Me.pb_RG02.Location = New System.Drawing.Point(739, 128)
        Me.pb_RG02.Name = "pb_RG02"
        Me.pb_RG02.Size = New System.Drawing.Size(37, 37)
        Me.pb_RG02.TabIndex = 757
        Me.pb_RG02.TabStop = False
        Me.pb_RG02.Tag = ""
        '
        'pb_RG03
        '
        Me.pb_RG03.BackColor = System.Drawing.Color.Transparent
        Me.pb_RG03.Image = CType(resources.GetObject("pb_RG03.Image"), System.Drawing.Image)
        Me.pb_RG03.Location = New System.Drawing.Point(739, 165)
        Me.pb_RG03.Name = "pb_RG03"
        Me.pb_RG03.Size = New System.Drawing.Size(37, 37)
        Me.pb_RG03.TabIndex = 756
        Me.pb_RG03.TabStop = False
        Me.pb_RG03.Tag = ""
        '
        'pb_RG04
        '
        Me.pb_RG04.AccessibleDescription = "Double Letter Score"
        Me.pb_RG04.BackColor = System.Drawing.Color.Transparent
        Me.pb_RG04.Image = CType(resources.GetObject("pb_RG04.Image"), System.Drawing.Image)
        Me.pb_RG04.Location = New System.Drawing.Point(739, 202)
        Me.pb_RG04.Name = "pb_RG04"
        Me.pb_RG04.Size = New System.Drawing.Size(37, 37)
        Me.pb_RG04.TabIndex = 755
        Me.pb_RG04.TabStop = False
        Me.pb_RG04.Tag = ""
        '
        'pb_RG05
        '
        Me.pb_RG05.BackColor = System.Drawing.Color.Transparent
        Me.pb_RG05.Image = CType(resources.GetObject("pb_RG05.Image"), System.Drawing.Image)
        Me.pb_RG05.Location = New System.Drawing.Point(739, 239)
        Me.pb_RG05.Name = "pb_RG05"
        Me.pb_RG05.Size = New System.Drawing.Size(37, 37)
        Me.pb_RG05.TabIndex = 754
        Me.pb_RG05.TabStop = False
        Me.pb_RG05.Tag = ""
        '
        'pb_RG06
        '
        Me.pb_RG06.BackColor = System.Drawing.Color.Transparent
        Me.pb_RG06.Image = CType(resources.GetObject("pb_RG06.Image"), System.Drawing.Image)
        Me.pb_RG06.Location = New System.Drawing.Point(739, 276)
        Me.pb_RG06.Name = "pb_RG06"
        Me.pb_RG06.Size = New System.Drawing.Size(37, 37)
        Me.pb_RG06.TabIndex = 753
        Me.pb_RG06.TabStop = False
        Me.pb_RG06.Tag = ""
        '
        'pb_RG07
        '
        Me.pb_RG07.BackColor = System.Drawing.Color.Transparent
        Me.pb_RG07.Image = CType(resources.GetObject("pb_RG07.Image"), System.Drawing.Image)
        Me.pb_RG07.Location = New System.Drawing.Point(739, 313)
        Me.pb_RG07.Name = "pb_RG07"
        Me.pb_RG07.Size = New System.Drawing.Size(37, 37)
        Me.pb_RG07.TabIndex = 752
        Me.pb_RG07.TabStop = False
        Me.pb_RG07.Tag = ""
        '
        'pb_RG08
        '
        Me.pb_RG08.AccessibleDescription = ""
        Me.pb_RG08.BackColor = System.Drawing.Color.Transparent
        Me.pb_RG08.Image = CType(resources.GetObject("pb_RG08.Image"), System.Drawing.Image)
        Me.pb_RG08.Location = New System.Drawing.Point(739, 350)
        Me.pb_RG08.Name = "pb_RG08"
        Me.pb_RG08.Size = New System.Drawing.Size(37, 37)
        Me.pb_RG08.TabIndex = 751
        Me.pb_RG08.TabStop = False
        Me.pb_RG08.Tag = ""
        '
        'pb_RG09
        '
        Me.pb_RG09.BackColor = System.Drawing.Color.Transparent
        Me.pb_RG09.Image = CType(resources.GetObject("pb_RG09.Image"), System.Drawing.Image)
        Me.pb_RG09.Location = New System.Drawing.Point(739, 387)
        Me.pb_RG09.Name = "pb_RG09"
        Me.pb_RG09.Size = New System.Drawing.Size(37, 37)
        Me.pb_RG09.TabIndex = 750
        Me.pb_RG09.TabStop = False
        Me.pb_RG09.Tag = ""
        '
        'pb_RG10
        '
        Me.pb_RG10.BackColor = System.Drawing.Color.Transparent
        Me.pb_RG10.Image = CType(resources.GetObject("pb_RG10.Image"), System.Drawing.Image)
        Me.pb_RG10.Location = New System.Drawing.Point(739, 424)
        Me.pb_RG10.Name = "pb_RG10"
        Me.pb_RG10.Size = New System.Drawing.Size(37, 37)
        Me.pb_RG10.TabIndex = 749
        Me.pb_RG10.TabStop = False
        Me.pb_RG10.Tag = ""
        '
        'pb_RG01
        '
        Me.pb_RG01.AccessibleDescription = ""
        Me.pb_RG01.BackColor = System.Drawing.Color.Transparent
        Me.pb_RG01.Image = CType(resources.GetObject("pb_RG01.Image"), System.Drawing.Image)
        Me.pb_RG01.Location = New System.Drawing.Point(739, 91)
        Me.pb_RG01.Name = "pb_RG01"
        Me.pb_RG01.Size = New System.Drawing.Size(37, 37)
        Me.pb_RG01.TabIndex = 748
        Me.pb_RG01.TabStop = False
        Me.pb_RG01.Tag = ""
        '
        'pb_RJ02
        '
        Me.pb_RJ02.BackColor = System.Drawing.Color.Transparent
        Me.pb_RJ02.Image = CType(resources.GetObject("pb_RJ02.Image"), System.Drawing.Image)
        Me.pb_RJ02.Location = New System.Drawing.Point(850, 128)
        Me.pb_RJ02.Name = "pb_RJ02"
        Me.pb_RJ02.Size = New System.Drawing.Size(37, 37)
        Me.pb_RJ02.TabIndex = 787
        Me.pb_RJ02.TabStop = False
        Me.pb_RJ02.Tag = ""
        '
        'pb_RJ03
        '
        Me.pb_RJ03.BackColor = System.Drawing.Color.Transparent
        Me.pb_RJ03.Image = CType(resources.GetObject("pb_RJ03.Image"), System.Drawing.Image)
        Me.pb_RJ03.Location = New System.Drawing.Point(850, 165)
        Me.pb_RJ03.Name = "pb_RJ03"
        Me.pb_RJ03.Size = New System.Drawing.Size(37, 37)
        Me.pb_RJ03.TabIndex = 786
        Me.pb_RJ03.TabStop = False
        Me.pb_RJ03.Tag = ""
        '
        'pb_RJ04
        '
        Me.pb_RJ04.AccessibleDescription = "Double Letter Score"
        Me.pb_RJ04.BackColor = System.Drawing.Color.Transparent
        Me.pb_RJ04.Image = CType(resources.GetObject("pb_RJ04.Image"), System.Drawing.Image)
        Me.pb_RJ04.Location = New System.Drawing.Point(850, 202)
        Me.pb_RJ04.Name = "pb_RJ04"
        Me.pb_RJ04.Size = New System.Drawing.Size(37, 37)
        Me.pb_RJ04.TabIndex = 785
        Me.pb_RJ04.TabStop = False
        Me.pb_RJ04.Tag = ""
        '
        'pb_RJ05
        '
        Me.pb_RJ05.BackColor = System.Drawing.Color.Transparent
        Me.pb_RJ05.Image = CType(resources.GetObject("pb_RJ05.Image"), System.Drawing.Image)
        Me.pb_RJ05.Location = New System.Drawing.Point(850, 239)
        Me.pb_RJ05.Name = "pb_RJ05"
        Me.pb_RJ05.Size = New System.Drawing.Size(37, 37)
        Me.pb_RJ05.TabIndex = 784
        Me.pb_RJ05.TabStop = False
        Me.pb_RJ05.Tag = ""
        '
        'pb_RJ06
        '
        Me.pb_RJ06.BackColor = System.Drawing.Color.Transparent
        Me.pb_RJ06.Image = CType(resources.GetObject("pb_RJ06.Image"), System.Drawing.Image)
        Me.pb_RJ06.Location = New System.Drawing.Point(850, 276)
        Me.pb_RJ06.Name = "pb_RJ06"
        Me.pb_RJ06.Size = New System.Drawing.Size(37, 37)
        Me.pb_RJ06.TabIndex = 783
        Me.pb_RJ06.TabStop = False
        Me.pb_RJ06.Tag = ""
        '
        'pb_RJ07
        '
        Me.pb_RJ07.BackColor = System.Drawing.Color.Transparent
        Me.pb_RJ07.Image = CType(resources.GetObject("pb_RJ07.Image"), System.Drawing.Image)
        Me.pb_RJ07.Location = New System.Drawing.Point(850, 313)
        Me.pb_RJ07.Name = "pb_RJ07"
        Me.pb_RJ07.Size = New System.Drawing.Size(37, 37)
        Me.pb_RJ07.TabIndex = 782
        Me.pb_RJ07.TabStop = False
        Me.pb_RJ07.Tag = ""
        '
        'pb_RJ08
        '
        Me.pb_RJ08.AccessibleDescription = ""
        Me.pb_RJ08.BackColor = System.Drawing.Color.Transparent
        Me.pb_RJ08.Image = CType(resources.GetObject("pb_RJ08.Image"), System.Drawing.Image)
        Me.pb_RJ08.Location = New System.Drawing.Point(850, 350)
        Me.pb_RJ08.Name = "pb_RJ08"
        Me.pb_RJ08.Size = New System.Drawing.Size(37, 37)
        Me.pb_RJ08.TabIndex = 781
        Me.pb_RJ08.TabStop = False
        Me.pb_RJ08.Tag = ""
        '
        'pb_RJ09
        '
        Me.pb_RJ09.BackColor = System.Drawing.Color.Transparent
        Me.pb_RJ09.Image = CType(resources.GetObject("pb_RJ09.Image"), System.Drawing.Image)
        Me.pb_RJ09.Location = New System.Drawing.Point(850, 387)
        Me.pb_RJ09.Name = "pb_RJ09"
        Me.pb_RJ09.Size = New System.Drawing.Size(37, 37)
        Me.pb_RJ09.TabIndex = 780
        Me.pb_RJ09.TabStop = False
        Me.pb_RJ09.Tag = ""
        '
        'pb_RJ10
        '
        Me.pb_RJ10.BackColor = System.Drawing.Color.Transparent
        Me.pb_RJ10.Image = CType(resources.GetObject("pb_RJ10.Image"), System.Drawing.Image)
        Me.pb_RJ10.Location = New System.Drawing.Point(850, 424)
        Me.pb_RJ10.Name = "pb_RJ10"
        Me.pb_RJ10.Size = New System.Drawing.Size(37, 37)
        Me.pb_RJ10.TabIndex = 779
        Me.pb_RJ10.TabStop = False
        Me.pb_RJ10.Tag = ""
        '
        'pb_RJ01
        '
        Me.pb_RJ01.AccessibleDescription = ""
        Me.pb_RJ01.BackColor = System.Drawing.Color.Transparent
        Me.pb_RJ01.Image = CType(resources.GetObject("pb_RJ01.Image"), System.Drawing.Image)
        Me.pb_RJ01.Location = New System.Drawing.Point(850, 91)
        Me.pb_RJ01.Name = "pb_RJ01"
        Me.pb_RJ01.Size = New System.Drawing.Size(37, 37)
        Me.pb_RJ01.TabIndex = 778
        Me.pb_RJ01.TabStop = False
        Me.pb_RJ01.Tag = ""
        '
        'pb_RI02
        '
        Me.pb_RI02.BackColor = System.Drawing.Color.Transparent
        Me.pb_RI02.Image = CType(resources.GetObject("pb_RI02.Image"), System.Drawing.Image)
        Me.pb_RI02.Location = New System.Drawing.Point(813, 128)
        Me.pb_RI02.Name = "pb_RI02"
        Me.pb_RI02.Size = New System.Drawing.Size(37, 37)
        Me.pb_RI02.TabIndex = 777
        Me.pb_RI02.TabStop = False
        Me.pb_RI02.Tag = ""
        '
        'pb_RI03
        '
        Me.pb_RI03.BackColor = System.Drawing.Color.Transparent
        Me.pb_RI03.Image = CType(resources.GetObject("pb_RI03.Image"), System.Drawing.Image)
        Me.pb_RI03.Location = New System.Drawing.Point(813, 165)
        Me.pb_RI03.Name = "pb_RI03"
        Me.pb_RI03.Size = New System.Drawing.Size(37, 37)
        Me.pb_RI03.TabIndex = 776
        Me.pb_RI03.TabStop = False
        Me.pb_RI03.Tag = ""
        '
        'pb_RI04
        '
        Me.pb_RI04.AccessibleDescription = "Double Letter Score"
        Me.pb_RI04.BackColor = System.Drawing.Color.Transparent
        Me.pb_RI04.Image = CType(resources.GetObject("pb_RI04.Image"), System.Drawing.Image)
        Me.pb_RI04.Location = New System.Drawing.Point(813, 202)
        Me.pb_RI04.Name = "pb_RI04"
        Me.pb_RI04.Size = New System.Drawing.Size(37, 37)
        Me.pb_RI04.TabIndex = 775
        Me.pb_RI04.TabStop = False
        Me.pb_RI04.Tag = ""
        '
        'pb_RI05
        '
        Me.pb_RI05.BackColor = System.Drawing.Color.Transparent
        Me.pb_RI05.Image = CType(resources.GetObject("pb_RI05.Image"), System.Drawing.Image)
        Me.pb_RI05.Location = New System.Drawing.Point(813, 239)
        Me.pb_RI05.Name = "pb_RI05"
        Me.pb_RI05.Size = New System.Drawing.Size(37, 37)
        Me.pb_RI05.TabIndex = 774
        Me.pb_RI05.TabStop = False
        Me.pb_RI05.Tag = ""
        '
        'pb_RI06
        '
        Me.pb_RI06.BackColor = System.Drawing.Color.Transparent
        Me.pb_RI06.Image = CType(resources.GetObject("pb_RI06.Image"), System.Drawing.Image)
        Me.pb_RI06.Location = New System.Drawing.Point(813, 276)
        Me.pb_RI06.Name = "pb_RI06"
        Me.pb_RI06.Size = New System.Drawing.Size(37, 37)
        Me.pb_RI06.TabIndex = 773
        Me.pb_RI06.TabStop = False
        Me.pb_RI06.Tag = ""
        '
        'pb_RI07
        '
        Me.pb_RI07.BackColor = System.Drawing.Color.Transparent
        Me.pb_RI07.Image = CType(resources.GetObject("pb_RI07.Image"), System.Drawing.Image)
        Me.pb_RI07.Location = New System.Drawing.Point(813, 313)
        Me.pb_RI07.Name = "pb_RI07"
        Me.pb_RI07.Size = New System.Drawing.Size(37, 37)
        Me.pb_RI07.TabIndex = 772
        Me.pb_RI07.TabStop = False
        Me.pb_RI07.Tag = ""
        '
        'pb_RI08
        '
        Me.pb_RI08.AccessibleDescription = ""
        Me.pb_RI08.BackColor = System.Drawing.Color.Transparent
        Me.pb_RI08.Image = CType(resources.GetObject("pb_RI08.Image"), System.Drawing.Image)
        Me.pb_RI08.Location = New System.Drawing.Point(813, 350)
        Me.pb_RI08.Name = "pb_RI08"
        Me.pb_RI08.Size = New System.Drawing.Size(37, 37)
        Me.pb_RI08.TabIndex = 771
        Me.pb_RI08.TabStop = False
        Me.pb_RI08.Tag = ""
        '
        'pb_RI09
        '
        Me.pb_RI09.BackColor = System.Drawing.Color.Transparent
        Me.pb_RI09.Image = CType(resources.GetObject("pb_RI09.Image"), System.Drawing.Image)
        Me.pb_RI09.Location = New System.Drawing.Point(813, 387)
        Me.pb_RI09.Name = "pb_RI09"
        Me.pb_RI09.Size = New System.Drawing.Size(37, 37)
        Me.pb_RI09.TabIndex = 770
        Me.pb_RI09.TabStop = False
        Me.pb_RI09.Tag = ""
        '
        'pb_RI10
        '
        Me.pb_RI10.BackColor = System.Drawing.Color.Transparent
        Me.pb_RI10.Image = CType(resources.GetObject("pb_RI10.Image"), System.Drawing.Image)
        Me.pb_RI10.Location = New System.Drawing.Point(813, 424)
        Me.pb_RI10.Name = "pb_RI10"
        Me.pb_RI10.Size = New System.Drawing.Size(37, 37)
        Me.pb_RI10.TabIndex = 769
        Me.pb_RI10.TabStop = False
        Me.pb_RI10.Tag = ""
        '
        'pb_RI01
        '
        Me.pb_RI01.AccessibleDescription = ""
        Me.pb_RI01.BackColor = System.Drawing.Color.Transparent
        Me.pb_RI01.Image = CType(resources.GetObject("pb_RI01.Image"), System.Drawing.Image)
        Me.pb_RI01.Location = New System.Drawing.Point(813, 91)
        Me.pb_RI01.Name = "pb_RI01"
        Me.pb_RI01.Size = New System.Drawing.Size(37, 37)
        Me.pb_RI01.TabIndex = 768
        Me.pb_RI01.TabStop = False
        Me.pb_RI01.Tag = ""
        '
        'pb_LJ02
        '
        Me.pb_LJ02.BackColor = System.Drawing.Color.Transparent
        Me.pb_LJ02.Location = New System.Drawing.Point(396, 128)
        Me.pb_LJ02.Name = "pb_LJ02"
        Me.pb_LJ02.Size = New System.Drawing.Size(37, 37)
        Me.pb_LJ02.TabIndex = 887
        Me.pb_LJ02.TabStop = False
        Me.pb_LJ02.Tag = ""
        '
        'pb_LJ03
        '
        Me.pb_LJ03.BackColor = System.Drawing.Color.Transparent
        Me.pb_LJ03.Location = New System.Drawing.Point(396, 165)
        Me.pb_LJ03.Name = "pb_LJ03"
        Me.pb_LJ03.Size = New System.Drawing.Size(37, 37)
        Me.pb_LJ03.TabIndex = 886
        Me.pb_LJ03.TabStop = False
        Me.pb_LJ03.Tag = ""
        '
        'pb_LJ04
        '
        Me.pb_LJ04.AccessibleDescription = "Double Letter Score"
        Me.pb_LJ04.BackColor = System.Drawing.Color.Transparent
        Me.pb_LJ04.Location = New System.Drawing.Point(396, 202)
        Me.pb_LJ04.Name = "pb_LJ04"
        Me.pb_LJ04.Size = New System.Drawing.Size(37, 37)
        Me.pb_LJ04.TabIndex = 885
        Me.pb_LJ04.TabStop = False
        Me.pb_LJ04.Tag = ""
        '
        'pb_LJ05
        '
        Me.pb_LJ05.BackColor = System.Drawing.Color.Transparent
        Me.pb_LJ05.Location = New System.Drawing.Point(396, 239)
        Me.pb_LJ05.Name = "pb_LJ05"
        Me.pb_LJ05.Size = New System.Drawing.Size(37, 37)
        Me.pb_LJ05.TabIndex = 884
        Me.pb_LJ05.TabStop = False
        Me.pb_LJ05.Tag = ""
        '
        'pb_LJ06
        '
        Me.pb_LJ06.BackColor = System.Drawing.Color.Transparent
        Me.pb_LJ06.Location = New System.Drawing.Point(396, 276)
        Me.pb_LJ06.Name = "pb_LJ06"
        Me.pb_LJ06.Size = New System.Drawing.Size(37, 37)
        Me.pb_LJ06.TabIndex = 883
        Me.pb_LJ06.TabStop = False
        Me.pb_LJ06.Tag = ""
        '
        'pb_LJ07
        '
        Me.pb_LJ07.BackColor = System.Drawing.Color.Transparent
        Me.pb_LJ07.Location = New System.Drawing.Point(396, 313)
        Me.pb_LJ07.Name = "pb_LJ07"
        Me.pb_LJ07.Size = New System.Drawing.Size(37, 37)
        Me.pb_LJ07.TabIndex = 882
        Me.pb_LJ07.TabStop = False
        Me.pb_LJ07.Tag = ""
        '
        'pb_LJ08
        '
        Me.pb_LJ08.AccessibleDescription = ""
        Me.pb_LJ08.BackColor = System.Drawing.Color.Transparent
        Me.pb_LJ08.Location = New System.Drawing.Point(396, 350)
        Me.pb_LJ08.Name = "pb_LJ08"
        Me.pb_LJ08.Size = New System.Drawing.Size(37, 37)
        Me.pb_LJ08.TabIndex = 881
        Me.pb_LJ08.TabStop = False
        Me.pb_LJ08.Tag = ""
        '
        'pb_LJ09
        '
        Me.pb_LJ09.BackColor = System.Drawing.Color.Transparent
        Me.pb_LJ09.Location = New System.Drawing.Point(396, 387)
        Me.pb_LJ09.Name = "pb_LJ09"
        Me.pb_LJ09.Size = New System.Drawing.Size(37, 37)
        Me.pb_LJ09.TabIndex = 880
        Me.pb_LJ09.TabStop = False
        Me.pb_LJ09.Tag = ""
        '
        'pb_LJ10
        '
        Me.pb_LJ10.BackColor = System.Drawing.Color.Transparent
        Me.pb_LJ10.Location = New System.Drawing.Point(396, 424)
        Me.pb_LJ10.Name = "pb_LJ10"
        Me.pb_LJ10.Size = New System.Drawing.Size(37, 37)
        Me.pb_LJ10.TabIndex = 879
        Me.pb_LJ10.TabStop = False
        Me.pb_LJ10.Tag = ""
        '
        'pb_LJ01
        '
        Me.pb_LJ01.AccessibleDescription = ""
        Me.pb_LJ01.BackColor = System.Drawing.Color.Transparent
        Me.pb_LJ01.Location = New System.Drawing.Point(396, 91)
        Me.pb_LJ01.Name = "pb_LJ01"
        Me.pb_LJ01.Size = New System.Drawing.Size(37, 37)
        Me.pb_LJ01.TabIndex = 878
        Me.pb_LJ01.TabStop = False
        Me.pb_LJ01.Tag = ""
        '
        'pb_LI02
        '
        Me.pb_LI02.BackColor = System.Drawing.Color.Transparent
        Me.pb_LI02.Location = New System.Drawing.Point(359, 128)
        Me.pb_LI02.Name = "pb_LI02"
        Me.pb_LI02.Size = New System.Drawing.Size(37, 37)
        Me.pb_LI02.TabIndex = 877
        Me.pb_LI02.TabStop = False
        Me.pb_LI02.Tag = ""
        '
        'pb_LI03
        '
        Me.pb_LI03.BackColor = System.Drawing.Color.Transparent
        Me.pb_LI03.Location = New System.Drawing.Point(359, 165)
        Me.pb_LI03.Name = "pb_LI03"
        Me.pb_LI03.Size = New System.Drawing.Size(37, 37)
        Me.pb_LI03.TabIndex = 876
        Me.pb_LI03.TabStop = False
        Me.pb_LI03.Tag = ""
        '
        'pb_LI04
        '
        Me.pb_LI04.AccessibleDescription = "Double Letter Score"
        Me.pb_LI04.BackColor = System.Drawing.Color.Transparent
        Me.pb_LI04.Location = New System.Drawing.Point(359, 202)
        Me.pb_LI04.Name = "pb_LI04"
        Me.pb_LI04.Size = New System.Drawing.Size(37, 37)
        Me.pb_LI04.TabIndex = 875
        Me.pb_LI04.TabStop = False
        Me.pb_LI04.Tag = ""
        '
        'pb_LI05
        '
        Me.pb_LI05.BackColor = System.Drawing.Color.Transparent
        Me.pb_LI05.Location = New System.Drawing.Point(359, 239)
        Me.pb_LI05.Name = "pb_LI05"
        Me.pb_LI05.Size = New System.Drawing.Size(37, 37)
        Me.pb_LI05.TabIndex = 874
        Me.pb_LI05.TabStop = False
        Me.pb_LI05.Tag = ""
        '
        'pb_LI06
        '
        Me.pb_LI06.BackColor = System.Drawing.Color.Transparent
        Me.pb_LI06.Location = New System.Drawing.Point(359, 276)
        Me.pb_LI06.Name = "pb_LI06"
        Me.pb_LI06.Size = New System.Drawing.Size(37, 37)
        Me.pb_LI06.TabIndex = 873
        Me.pb_LI06.TabStop = False
        Me.pb_LI06.Tag = ""
        '
        'pb_LI07
        '
        Me.pb_LI07.BackColor = System.Drawing.Color.Transparent
        Me.pb_LI07.Location = New System.Drawing.Point(359, 313)
        Me.pb_LI07.Name = "pb_LI07"
        Me.pb_LI07.Size = New System.Drawing.Size(37, 37)
        Me.pb_LI07.TabIndex = 872
        Me.pb_LI07.TabStop = False
        Me.pb_LI07.Tag = ""
        '
        'pb_LI08
        '
        Me.pb_LI08.AccessibleDescription = ""
        Me.pb_LI08.BackColor = System.Drawing.Color.Transparent
        Me.pb_LI08.Location = New System.Drawing.Point(359, 350)
        Me.pb_LI08.Name = "pb_LI08"
        Me.pb_LI08.Size = New System.Drawing.Size(37, 37)
        Me.pb_LI08.TabIndex = 871
        Me.pb_LI08.TabStop = False
        Me.pb_LI08.Tag = ""
        '
        'pb_LI09
        '
        Me.pb_LI09.BackColor = System.Drawing.Color.Transparent
        Me.pb_LI09.Location = New System.Drawing.Point(359, 387)
        Me.pb_LI09.Name = "pb_LI09"
        Me.pb_LI09.Size = New System.Drawing.Size(37, 37)
        Me.pb_LI09.TabIndex = 870
        Me.pb_LI09.TabStop = False
        Me.pb_LI09.Tag = ""
        '
        'pb_LI10
        '
        Me.pb_LI10.BackColor = System.Drawing.Color.Transparent
        Me.pb_LI10.Location = New System.Drawing.Point(359, 424)
        Me.pb_LI10.Name = "pb_LI10"
        Me.pb_LI10.Size = New System.Drawing.Size(37, 37)
        Me.pb_LI10.TabIndex = 869
        Me.pb_LI10.TabStop = False
        Me.pb_LI10.Tag = ""
        '
        'pb_LI01
        '
        Me.pb_LI01.AccessibleDescription = ""
        Me.pb_LI01.BackColor = System.Drawing.Color.Transparent
        Me.pb_LI01.Location = New System.Drawing.Point(359, 91)
        Me.pb_LI01.Name = "pb_LI01"
        Me.pb_LI01.Size = New System.Drawing.Size(37, 37)
        Me.pb_LI01.TabIndex = 868
        Me.pb_LI01.TabStop = False
        Me.pb_LI01.Tag = ""
        '
        'pb_LH02
        '
        Me.pb_LH02.BackColor = System.Drawing.Color.Transparent
        Me.pb_LH02.Location = New System.Drawing.Point(322, 128)
        Me.pb_LH02.Name = "pb_LH02"
        Me.pb_LH02.Size = New System.Drawing.Size(37, 37)
        Me.pb_LH02.TabIndex = 867
        Me.pb_LH02.TabStop = False
        Me.pb_LH02.Tag = ""
        '
        'pb_LH03
        '
        Me.pb_LH03.BackColor = System.Drawing.Color.Transparent
        Me.pb_LH03.Location = New System.Drawing.Point(322, 165)
        Me.pb_LH03.Name = "pb_LH03"
        Me.pb_LH03.Size = New System.Drawing.Size(37, 37)
        Me.pb_LH03.TabIndex = 866
        Me.pb_LH03.TabStop = False
        Me.pb_LH03.Tag = ""
        '
        'pb_LH04
        '
        Me.pb_LH04.AccessibleDescription = "Double Letter Score"
        Me.pb_LH04.BackColor = System.Drawing.Color.Transparent
        Me.pb_LH04.Location = New System.Drawing.Point(322, 202)
        Me.pb_LH04.Name = "pb_LH04"
        Me.pb_LH04.Size = New System.Drawing.Size(37, 37)
        Me.pb_LH04.TabIndex = 865
        Me.pb_LH04.TabStop = False
        Me.pb_LH04.Tag = ""
        '
        'pb_LH05
        '
        Me.pb_LH05.BackColor = System.Drawing.Color.Transparent
        Me.pb_LH05.Location = New System.Drawing.Point(322, 239)
        Me.pb_LH05.Name = "pb_LH05"
        Me.pb_LH05.Size = New System.Drawing.Size(37, 37)
        Me.pb_LH05.TabIndex = 864
        Me.pb_LH05.TabStop = False
        Me.pb_LH05.Tag = ""
        '
        'pb_LH06
        '
        Me.pb_LH06.BackColor = System.Drawing.Color.Transparent
        Me.pb_LH06.Location = New System.Drawing.Point(322, 276)
        Me.pb_LH06.Name = "pb_LH06"
        Me.pb_LH06.Size = New System.Drawing.Size(37, 37)
        Me.pb_LH06.TabIndex = 863
        Me.pb_LH06.TabStop = False
        Me.pb_LH06.Tag = ""
        '
        'pb_LH07
        '
        Me.pb_LH07.BackColor = System.Drawing.Color.Transparent
        Me.pb_LH07.Location = New System.Drawing.Point(322, 313)
        Me.pb_LH07.Name = "pb_LH07"
        Me.pb_LH07.Size = New System.Drawing.Size(37, 37)
        Me.pb_LH07.TabIndex = 862
        Me.pb_LH07.TabStop = False
        Me.pb_LH07.Tag = ""
        '
        'pb_LH08
        '
        Me.pb_LH08.AccessibleDescription = ""
        Me.pb_LH08.BackColor = System.Drawing.Color.Transparent
        Me.pb_LH08.Location = New System.Drawing.Point(322, 350)
        Me.pb_LH08.Name = "pb_LH08"
        Me.pb_LH08.Size = New System.Drawing.Size(37, 37)
        Me.pb_LH08.TabIndex = 861
        Me.pb_LH08.TabStop = False
        Me.pb_LH08.Tag = ""
        '
        'pb_LH09
        '
        Me.pb_LH09.BackColor = System.Drawing.Color.Transparent
        Me.pb_LH09.Location = New System.Drawing.Point(322, 387)
        Me.pb_LH09.Name = "pb_LH09"
        Me.pb_LH09.Size = New System.Drawing.Size(37, 37)
        Me.pb_LH09.TabIndex = 860
        Me.pb_LH09.TabStop = False
        Me.pb_LH09.Tag = ""
        '
        'pb_LH10
        '
        Me.pb_LH10.BackColor = System.Drawing.Color.Transparent
        Me.pb_LH10.Location = New System.Drawing.Point(322, 424)
        Me.pb_LH10.Name = "pb_LH10"
        Me.pb_LH10.Size = New System.Drawing.Size(37, 37)
        Me.pb_LH10.TabIndex = 859
        Me.pb_LH10.TabStop = False
        Me.pb_LH10.Tag = ""
        '
        'pb_LH01
        '
        Me.pb_LH01.AccessibleDescription = ""
        Me.pb_LH01.BackColor = System.Drawing.Color.Transparent
        Me.pb_LH01.Location = New System.Drawing.Point(322, 91)
        Me.pb_LH01.Name = "pb_LH01"
        Me.pb_LH01.Size = New System.Drawing.Size(37, 37)
        Me.pb_LH01.TabIndex = 858
        Me.pb_LH01.TabStop = False
        Me.pb_LH01.Tag = ""
        '
        'pb_LG02
        '
        Me.pb_LG02.BackColor = System.Drawing.Color.Transparent
        Me.pb_LG02.Location = New System.Drawing.Point(285, 128)
        Me.pb_LG02.Name = "pb_LG02"
        Me.pb_LG02.Size = New System.Drawing.Size(37, 37)
        Me.pb_LG02.TabIndex = 857
        Me.pb_LG02.TabStop = False
        Me.pb_LG02.Tag = ""
        '
        'pb_LG03
        '
        Me.pb_LG03.BackColor = System.Drawing.Color.Transparent
        Me.pb_LG03.Location = New System.Drawing.Point(285, 165)
        Me.pb_LG03.Name = "pb_LG03"
        Me.pb_LG03.Size = New System.Drawing.Size(37, 37)
        Me.pb_LG03.TabIndex = 856
        Me.pb_LG03.TabStop = False
        Me.pb_LG03.Tag = ""
        '
        'pb_LG04
        '
        Me.pb_LG04.AccessibleDescription = "Double Letter Score"
        Me.pb_LG04.BackColor = System.Drawing.Color.Transparent
        Me.pb_LG04.Location = New System.Drawing.Point(285, 202)
        Me.pb_LG04.Name = "pb_LG04"
        Me.pb_LG04.Size = New System.Drawing.Size(37, 37)
        Me.pb_LG04.TabIndex = 855
        Me.pb_LG04.TabStop = False
        Me.pb_LG04.Tag = ""
        '
        'pb_LG05
        '
        Me.pb_LG05.BackColor = System.Drawing.Color.Transparent
        Me.pb_LG05.Location = New System.Drawing.Point(285, 239)
        Me.pb_LG05.Name = "pb_LG05"
        Me.pb_LG05.Size = New System.Drawing.Size(37, 37)
        Me.pb_LG05.TabIndex = 854
        Me.pb_LG05.TabStop = False
        Me.pb_LG05.Tag = ""
        '
        'pb_LG06
        '
        Me.pb_LG06.BackColor = System.Drawing.Color.Transparent
        Me.pb_LG06.Location = New System.Drawing.Point(285, 276)
        Me.pb_LG06.Name = "pb_LG06"
        Me.pb_LG06.Size = New System.Drawing.Size(37, 37)
        Me.pb_LG06.TabIndex = 853
        Me.pb_LG06.TabStop = False
        Me.pb_LG06.Tag = ""
        '
        'pb_LG07
        '
        Me.pb_LG07.BackColor = System.Drawing.Color.Transparent
        Me.pb_LG07.Location = New System.Drawing.Point(285, 313)
        Me.pb_LG07.Name = "pb_LG07"
        Me.pb_LG07.Size = New System.Drawing.Size(37, 37)
        Me.pb_LG07.TabIndex = 852
        Me.pb_LG07.TabStop = False
        Me.pb_LG07.Tag = ""
        '
        'pb_LG08
        '
        Me.pb_LG08.AccessibleDescription = ""
        Me.pb_LG08.BackColor = System.Drawing.Color.Transparent
        Me.pb_LG08.Location = New System.Drawing.Point(285, 350)
        Me.pb_LG08.Name = "pb_LG08"
        Me.pb_LG08.Size = New System.Drawing.Size(37, 37)
        Me.pb_LG08.TabIndex = 851
        Me.pb_LG08.TabStop = False
        Me.pb_LG08.Tag = ""
        '
        'pb_LG09
        '
        Me.pb_LG09.BackColor = System.Drawing.Color.Transparent
        Me.pb_LG09.Location = New System.Drawing.Point(285, 387)
        Me.pb_LG09.Name = "pb_LG09"
        Me.pb_LG09.Size = New System.Drawing.Size(37, 37)
        Me.pb_LG09.TabIndex = 850
        Me.pb_LG09.TabStop = False
        Me.pb_LG09.Tag = ""
        '
        'pb_LG10
        '
        Me.pb_LG10.BackColor = System.Drawing.Color.Transparent
        Me.pb_LG10.Location = New System.Drawing.Point(285, 424)
        Me.pb_LG10.Name = "pb_LG10"
        Me.pb_LG10.Size = New System.Drawing.Size(37, 37)
        Me.pb_LG10.TabIndex = 849
        Me.pb_LG10.TabStop = False
        Me.pb_LG10.Tag = ""
        '
        'pb_LG01
        '
        Me.pb_LG01.AccessibleDescription = ""
        Me.pb_LG01.BackColor = System.Drawing.Color.Transparent
        Me.pb_LG01.Location = New System.Drawing.Point(285, 91)
        Me.pb_LG01.Name = "pb_LG01"
        Me.pb_LG01.Size = New System.Drawing.Size(37, 37)
        Me.pb_LG01.TabIndex = 848
        Me.pb_LG01.TabStop = False
        Me.pb_LG01.Tag = ""
        '
        'pb_LF02
        '
        Me.pb_LF02.BackColor = System.Drawing.Color.Transparent
        Me.pb_LF02.Image = CType(resources.GetObject("pb_LF02.Image"), System.Drawing.Image)
        Me.pb_LF02.Location = New System.Drawing.Point(248, 128)
        Me.pb_LF02.Name = "pb_LF02"
        Me.pb_LF02.Size = New System.Drawing.Size(37, 37)
        Me.pb_LF02.TabIndex = 847
        Me.pb_LF02.TabStop = False
        Me.pb_LF02.Tag = ""
        '
        'pb_LF03
        '
        Me.pb_LF03.BackColor = System.Drawing.Color.Transparent
        Me.pb_LF03.Image = CType(resources.GetObject("pb_LF03.Image"), System.Drawing.Image)
        Me.pb_LF03.Location = New System.Drawing.Point(248, 165)
        Me.pb_LF03.Name = "pb_LF03"
        Me.pb_LF03.Size = New System.Drawing.Size(37, 37)
        Me.pb_LF03.TabIndex = 846
        Me.pb_LF03.TabStop = False
        Me.pb_LF03.Tag = ""
        '
        'pb_LF04
        '
        Me.pb_LF04.AccessibleDescription = "Double Letter Score"
        Me.pb_LF04.BackColor = System.Drawing.Color.Transparent
        Me.pb_LF04.Location = New System.Drawing.Point(248, 202)
        Me.pb_LF04.Name = "pb_LF04"
        Me.pb_LF04.Size = New System.Drawing.Size(37, 37)
        Me.pb_LF04.TabIndex = 845
        Me.pb_LF04.TabStop = False
        Me.pb_LF04.Tag = ""
        '
        'pb_LF05
        '
        Me.pb_LF05.BackColor = System.Drawing.Color.Transparent
        Me.pb_LF05.Location = New System.Drawing.Point(248, 239)
        Me.pb_LF05.Name = "pb_LF05"
        Me.pb_LF05.Size = New System.Drawing.Size(37, 37)
        Me.pb_LF05.TabIndex = 844
        Me.pb_LF05.TabStop = False
        Me.pb_LF05.Tag = ""
        '
        'pb_LF06
        '
        Me.pb_LF06.BackColor = System.Drawing.Color.Transparent
        Me.pb_LF06.Location = New System.Drawing.Point(248, 276)
        Me.pb_LF06.Name = "pb_LF06"
        Me.pb_LF06.Size = New System.Drawing.Size(37, 37)
        Me.pb_LF06.TabIndex = 843
        Me.pb_LF06.TabStop = False
        Me.pb_LF06.Tag = ""
        '
        'pb_LF07
        '
        Me.pb_LF07.BackColor = System.Drawing.Color.Transparent
        Me.pb_LF07.Location = New System.Drawing.Point(248, 313)
        Me.pb_LF07.Name = "pb_LF07"
        Me.pb_LF07.Size = New System.Drawing.Size(37, 37)
        Me.pb_LF07.TabIndex = 842
        Me.pb_LF07.TabStop = False
        Me.pb_LF07.Tag = ""
        '
        'pb_LF08
        '
        Me.pb_LF08.AccessibleDescription = ""
        Me.pb_LF08.BackColor = System.Drawing.Color.Transparent
        Me.pb_LF08.Location = New System.Drawing.Point(248, 350)
        Me.pb_LF08.Name = "pb_LF08"
        Me.pb_LF08.Size = New System.Drawing.Size(37, 37)
        Me.pb_LF08.TabIndex = 841
        Me.pb_LF08.TabStop = False
        Me.pb_LF08.Tag = ""
        '
        'pb_LF09
        '
        Me.pb_LF09.BackColor = System.Drawing.Color.Transparent
        Me.pb_LF09.Location = New System.Drawing.Point(248, 387)
        Me.pb_LF09.Name = "pb_LF09"
        Me.pb_LF09.Size = New System.Drawing.Size(37, 37)
        Me.pb_LF09.TabIndex = 840
        Me.pb_LF09.TabStop = False
        Me.pb_LF09.Tag = ""
        '
        'pb_LF10
        '
        Me.pb_LF10.BackColor = System.Drawing.Color.Transparent
        Me.pb_LF10.Location = New System.Drawing.Point(248, 424)
        Me.pb_LF10.Name = "pb_LF10"
        Me.pb_LF10.Size = New System.Drawing.Size(37, 37)
        Me.pb_LF10.TabIndex = 839
        Me.pb_LF10.TabStop = False
        Me.pb_LF10.Tag = ""
        '
        'pb_LF01
        '
        Me.pb_LF01.AccessibleDescription = ""
        Me.pb_LF01.BackColor = System.Drawing.Color.Transparent
        Me.pb_LF01.Location = New System.Drawing.Point(248, 91)
        Me.pb_LF01.Name = "pb_LF01"
        Me.pb_LF01.Size = New System.Drawing.Size(37, 37)
        Me.pb_LF01.TabIndex = 838
        Me.pb_LF01.TabStop = False
        Me.pb_LF01.Tag = ""
        '
        'pb_LE02
        '
        Me.pb_LE02.BackColor = System.Drawing.Color.Transparent
        Me.pb_LE02.Location = New System.Drawing.Point(211, 128)
        Me.pb_LE02.Name = "pb_LE02"
        Me.pb_LE02.Size = New System.Drawing.Size(37, 37)
        Me.pb_LE02.TabIndex = 837
        Me.pb_LE02.TabStop = False
        Me.pb_LE02.Tag = ""
        '
        'pb_LE03
        '
        Me.pb_LE03.BackColor = System.Drawing.Color.Transparent
        Me.pb_LE03.Location = New System.Drawing.Point(211, 165)
        Me.pb_LE03.Name = "pb_LE03"
        Me.pb_LE03.Size = New System.Drawing.Size(37, 37)
        Me.pb_LE03.TabIndex = 836
        Me.pb_LE03.TabStop = False
        Me.pb_LE03.Tag = ""
        '
        'pb_LE04
        '
        Me.pb_LE04.AccessibleDescription = "Double Letter Score"
        Me.pb_LE04.BackColor = System.Drawing.Color.Transparent
        Me.pb_LE04.Location = New System.Drawing.Point(211, 202)
        Me.pb_LE04.Name = "pb_LE04"
        Me.pb_LE04.Size = New System.Drawing.Size(37, 37)
        Me.pb_LE04.TabIndex = 835
        Me.pb_LE04.TabStop = False
        Me.pb_LE04.Tag = ""
        '
        'pb_LE05
        '
        Me.pb_LE05.BackColor = System.Drawing.Color.Transparent
        Me.pb_LE05.Location = New System.Drawing.Point(211, 239)
        Me.pb_LE05.Name = "pb_LE05"
        Me.pb_LE05.Size = New System.Drawing.Size(37, 37)
        Me.pb_LE05.TabIndex = 834
        Me.pb_LE05.TabStop = False
        Me.pb_LE05.Tag = ""
        '
        'pb_LE06
        '
        Me.pb_LE06.BackColor = System.Drawing.Color.Transparent
        Me.pb_LE06.Location = New System.Drawing.Point(211, 276)
        Me.pb_LE06.Name = "pb_LE06"
        Me.pb_LE06.Size = New System.Drawing.Size(37, 37)
        Me.pb_LE06.TabIndex = 833
        Me.pb_LE06.TabStop = False
        Me.pb_LE06.Tag = ""
        '
        'pb_LE07
        '
        Me.pb_LE07.BackColor = System.Drawing.Color.Transparent
        Me.pb_LE07.Location = New System.Drawing.Point(211, 313)
        Me.pb_LE07.Name = "pb_LE07"
        Me.pb_LE07.Size = New System.Drawing.Size(37, 37)
        Me.pb_LE07.TabIndex = 832
        Me.pb_LE07.TabStop = False
        Me.pb_LE07.Tag = ""
        '
        'pb_LE08
        '
        Me.pb_LE08.AccessibleDescription = ""
        Me.pb_LE08.BackColor = System.Drawing.Color.Transparent
        Me.pb_LE08.Location = New System.Drawing.Point(211, 350)
        Me.pb_LE08.Name = "pb_LE08"
        Me.pb_LE08.Size = New System.Drawing.Size(37, 37)
        Me.pb_LE08.TabIndex = 831
        Me.pb_LE08.TabStop = False
        Me.pb_LE08.Tag = ""
        '
        'pb_LE09
        '
        Me.pb_LE09.BackColor = System.Drawing.Color.Transparent
        Me.pb_LE09.Location = New System.Drawing.Point(211, 387)
        Me.pb_LE09.Name = "pb_LE09"
        Me.pb_LE09.Size = New System.Drawing.Size(37, 37)
        Me.pb_LE09.TabIndex = 830
        Me.pb_LE09.TabStop = False
        Me.pb_LE09.Tag = ""
        '
        'pb_LE10
        '
        Me.pb_LE10.BackColor = System.Drawing.Color.Transparent
        Me.pb_LE10.Location = New System.Drawing.Point(211, 424)
        Me.pb_LE10.Name = "pb_LE10"
        Me.pb_LE10.Size = New System.Drawing.Size(37, 37)
        Me.pb_LE10.TabIndex = 829
        Me.pb_LE10.TabStop = False
        Me.pb_LE10.Tag = ""
        '
        'pb_LE01
        '
        Me.pb_LE01.AccessibleDescription = ""
        Me.pb_LE01.BackColor = System.Drawing.Color.Transparent
        Me.pb_LE01.Location = New System.Drawing.Point(211, 91)
        Me.pb_LE01.Name = "pb_LE01"
        Me.pb_LE01.Size = New System.Drawing.Size(37, 37)
        Me.pb_LE01.TabIndex = 828
        Me.pb_LE01.TabStop = False
        Me.pb_LE01.Tag = ""
        '
        'pb_LD02
        '
        Me.pb_LD02.BackColor = System.Drawing.Color.Transparent
        Me.pb_LD02.Location = New System.Drawing.Point(174, 128)
        Me.pb_LD02.Name = "pb_LD02"
        Me.pb_LD02.Size = New System.Drawing.Size(37, 37)
        Me.pb_LD02.TabIndex = 827
        Me.pb_LD02.TabStop = False
        Me.pb_LD02.Tag = ""
        '
        'pb_LD03
        '
        Me.pb_LD03.BackColor = System.Drawing.Color.Transparent
        Me.pb_LD03.Location = New System.Drawing.Point(174, 165)
        Me.pb_LD03.Name = "pb_LD03"
        Me.pb_LD03.Size = New System.Drawing.Size(37, 37)
        Me.pb_LD03.TabIndex = 826
        Me.pb_LD03.TabStop = False
        Me.pb_LD03.Tag = ""
        '
        'pb_LD04
        '
        Me.pb_LD04.AccessibleDescription = "Double Letter Score"
        Me.pb_LD04.BackColor = System.Drawing.Color.Transparent
        Me.pb_LD04.Location = New System.Drawing.Point(174, 202)
        Me.pb_LD04.Name = "pb_LD04"
        Me.pb_LD04.Size = New System.Drawing.Size(37, 37)
        Me.pb_LD04.TabIndex = 825
        Me.pb_LD04.TabStop = False
        Me.pb_LD04.Tag = ""
        '
        'pb_LD05
        '
        Me.pb_LD05.BackColor = System.Drawing.Color.Transparent
        Me.pb_LD05.Location = New System.Drawing.Point(174, 239)
        Me.pb_LD05.Name = "pb_LD05"
        Me.pb_LD05.Size = New System.Drawing.Size(37, 37)
        Me.pb_LD05.TabIndex = 824
        Me.pb_LD05.TabStop = False
        Me.pb_LD05.Tag = ""
        '
        'pb_LD06
        '
        Me.pb_LD06.BackColor = System.Drawing.Color.Transparent
        Me.pb_LD06.Location = New System.Drawing.Point(174, 276)
        Me.pb_LD06.Name = "pb_LD06"
        Me.pb_LD06.Size = New System.Drawing.Size(37, 37)
        Me.pb_LD06.TabIndex = 823
        Me.pb_LD06.TabStop = False
        Me.pb_LD06.Tag = ""
        '
        'pb_LD07
        '
        Me.pb_LD07.BackColor = System.Drawing.Color.Transparent
        Me.pb_LD07.Location = New System.Drawing.Point(174, 313)
        Me.pb_LD07.Name = "pb_LD07"
        Me.pb_LD07.Size = New System.Drawing.Size(37, 37)
        Me.pb_LD07.TabIndex = 822
        Me.pb_LD07.TabStop = False
        Me.pb_LD07.Tag = ""
        '
        'pb_LD08
        '
        Me.pb_LD08.AccessibleDescription = ""
        Me.pb_LD08.BackColor = System.Drawing.Color.Transparent
        Me.pb_LD08.Location = New System.Drawing.Point(174, 350)
        Me.pb_LD08.Name = "pb_LD08"
        Me.pb_LD08.Size = New System.Drawing.Size(37, 37)
        Me.pb_LD08.TabIndex = 821
        Me.pb_LD08.TabStop = False
        Me.pb_LD08.Tag = ""
        '
        'pb_LD09
        '
        Me.pb_LD09.BackColor = System.Drawing.Color.Transparent
        Me.pb_LD09.Location = New System.Drawing.Point(174, 387)
        Me.pb_LD09.Name = "pb_LD09"
        Me.pb_LD09.Size = New System.Drawing.Size(37, 37)
        Me.pb_LD09.TabIndex = 820
        Me.pb_LD09.TabStop = False
        Me.pb_LD09.Tag = ""
        '
        'pb_LD10
        '
        Me.pb_LD10.BackColor = System.Drawing.Color.Transparent
        Me.pb_LD10.Location = New System.Drawing.Point(174, 424)
        Me.pb_LD10.Name = "pb_LD10"
        Me.pb_LD10.Size = New System.Drawing.Size(37, 37)
        Me.pb_LD10.TabIndex = 819
        Me.pb_LD10.TabStop = False
        Me.pb_LD10.Tag = ""
        '
        'pb_LD01
        '
        Me.pb_LD01.AccessibleDescription = ""
        Me.pb_LD01.BackColor = System.Drawing.Color.Transparent
        Me.pb_LD01.Location = New System.Drawing.Point(174, 91)
        Me.pb_LD01.Name = "pb_LD01"
        Me.pb_LD01.Size = New System.Drawing.Size(37, 37)
        Me.pb_LD01.TabIndex = 818
        Me.pb_LD01.TabStop = False
        Me.pb_LD01.Tag = ""
        '
        'pb_LC02
        '
        Me.pb_LC02.BackColor = System.Drawing.Color.Transparent
        Me.pb_LC02.Image = CType(resources.GetObject("pb_LC02.Image"), System.Drawing.Image)
        Me.pb_LC02.Location = New System.Drawing.Point(137, 128)
        Me.pb_LC02.Name = "pb_LC02"
        Me.pb_LC02.Size = New System.Drawing.Size(37, 37)
        Me.pb_LC02.TabIndex = 817
        Me.pb_LC02.TabStop = False
        Me.pb_LC02.Tag = ""
        '
        'pb_LC03
        '
        Me.pb_LC03.BackColor = System.Drawing.Color.Transparent
        Me.pb_LC03.Location = New System.Drawing.Point(137, 165)
        Me.pb_LC03.Name = "pb_LC03"
        Me.pb_LC03.Size = New System.Drawing.Size(37, 37)
        Me.pb_LC03.TabIndex = 816
        Me.pb_LC03.TabStop = False
        Me.pb_LC03.Tag = ""
        '
        'pb_LC04
        '
        Me.pb_LC04.AccessibleDescription = "Double Letter Score"
        Me.pb_LC04.BackColor = System.Drawing.Color.Transparent
        Me.pb_LC04.Location = New System.Drawing.Point(137, 202)
        Me.pb_LC04.Name = "pb_LC04"
        Me.pb_LC04.Size = New System.Drawing.Size(37, 37)
        Me.pb_LC04.TabIndex = 815
        Me.pb_LC04.TabStop = False
        Me.pb_LC04.Tag = ""
        '
        'pb_LC05
        '
        Me.pb_LC05.BackColor = System.Drawing.Color.Transparent
        Me.pb_LC05.Location = New System.Drawing.Point(137, 239)
        Me.pb_LC05.Name = "pb_LC05"
        Me.pb_LC05.Size = New System.Drawing.Size(37, 37)
        Me.pb_LC05.TabIndex = 814
        Me.pb_LC05.TabStop = False
        Me.pb_LC05.Tag = ""
        '
        'pb_LC06
        '
        Me.pb_LC06.BackColor = System.Drawing.Color.Transparent
        Me.pb_LC06.Location = New System.Drawing.Point(137, 276)
        Me.pb_LC06.Name = "pb_LC06"
        Me.pb_LC06.Size = New System.Drawing.Size(37, 37)
        Me.pb_LC06.TabIndex = 813
        Me.pb_LC06.TabStop = False
        Me.pb_LC06.Tag = ""
        '
        'pb_LC07
        '
        Me.pb_LC07.BackColor = System.Drawing.Color.Transparent
        Me.pb_LC07.Location = New System.Drawing.Point(137, 313)
        Me.pb_LC07.Name = "pb_LC07"
        Me.pb_LC07.Size = New System.Drawing.Size(37, 37)
        Me.pb_LC07.TabIndex = 812
        Me.pb_LC07.TabStop = False
        Me.pb_LC07.Tag = ""
        '
        'pb_LC08
        '
        Me.pb_LC08.AccessibleDescription = ""
        Me.pb_LC08.BackColor = System.Drawing.Color.Transparent
        Me.pb_LC08.Location = New System.Drawing.Point(137, 350)
        Me.pb_LC08.Name = "pb_LC08"
        Me.pb_LC08.Size = New System.Drawing.Size(37, 37)
        Me.pb_LC08.TabIndex = 811
        Me.pb_LC08.TabStop = False
        Me.pb_LC08.Tag = ""
        '
        'pb_LC09
        '
        Me.pb_LC09.BackColor = System.Drawing.Color.Transparent
        Me.pb_LC09.Location = New System.Drawing.Point(137, 387)
        Me.pb_LC09.Name = "pb_LC09"
        Me.pb_LC09.Size = New System.Drawing.Size(37, 37)
        Me.pb_LC09.TabIndex = 810
        Me.pb_LC09.TabStop = False
        Me.pb_LC09.Tag = ""
        '
        'pb_LC10
        '
        Me.pb_LC10.BackColor = System.Drawing.Color.Transparent
        Me.pb_LC10.Location = New System.Drawing.Point(137, 424)
        Me.pb_LC10.Name = "pb_LC10"
        Me.pb_LC10.Size = New System.Drawing.Size(37, 37)
        Me.pb_LC10.TabIndex = 809
        Me.pb_LC10.TabStop = False
        Me.pb_LC10.Tag = ""
        '
        'pb_LC01
        '
        Me.pb_LC01.AccessibleDescription = ""
        Me.pb_LC01.BackColor = System.Drawing.Color.Transparent
        Me.pb_LC01.Location = New System.Drawing.Point(137, 91)
        Me.pb_LC01.Name = "pb_LC01"
        Me.pb_LC01.Size = New System.Drawing.Size(37, 37)
        Me.pb_LC01.TabIndex = 808
        Me.pb_LC01.TabStop = False
        Me.pb_LC01.Tag = ""
        '
        'pb_LB02
        '
        Me.pb_LB02.BackColor = System.Drawing.Color.Transparent
        Me.pb_LB02.Location = New System.Drawing.Point(100, 128)
        Me.pb_LB02.Name = "pb_LB02"
        Me.pb_LB02.Size = New System.Drawing.Size(37, 37)
        Me.pb_LB02.TabIndex = 807
        Me.pb_LB02.TabStop = False
        Me.pb_LB02.Tag = ""
        '
        'pb_LB03
        '
        Me.pb_LB03.BackColor = System.Drawing.Color.Transparent
        Me.pb_LB03.Location = New System.Drawing.Point(100, 165)
        Me.pb_LB03.Name = "pb_LB03"
        Me.pb_LB03.Size = New System.Drawing.Size(37, 37)
        Me.pb_LB03.TabIndex = 806
        Me.pb_LB03.TabStop = False
        Me.pb_LB03.Tag = ""
        '
        'pb_LB04
        '
        Me.pb_LB04.AccessibleDescription = "Double Letter Score"
        Me.pb_LB04.BackColor = System.Drawing.Color.Transparent
        Me.pb_LB04.Location = New System.Drawing.Point(100, 202)
        Me.pb_LB04.Name = "pb_LB04"
        Me.pb_LB04.Size = New System.Drawing.Size(37, 37)
        Me.pb_LB04.TabIndex = 805
        Me.pb_LB04.TabStop = False
        Me.pb_LB04.Tag = ""
        '
        'pb_LB05
        '
        Me.pb_LB05.BackColor = System.Drawing.Color.Transparent
        Me.pb_LB05.Location = New System.Drawing.Point(100, 239)
        Me.pb_LB05.Name = "pb_LB05"
        Me.pb_LB05.Size = New System.Drawing.Size(37, 37)
        Me.pb_LB05.TabIndex = 804
        Me.pb_LB05.TabStop = False
        Me.pb_LB05.Tag = ""
        '
        'pb_LB06
        '
        Me.pb_LB06.BackColor = System.Drawing.Color.Transparent
        Me.pb_LB06.Location = New System.Drawing.Point(100, 276)
        Me.pb_LB06.Name = "pb_LB06"
        Me.pb_LB06.Size = New System.Drawing.Size(37, 37)
        Me.pb_LB06.TabIndex = 803
        Me.pb_LB06.TabStop = False
        Me.pb_LB06.Tag = ""
        '
        'pb_LB07
        '
        Me.pb_LB07.BackColor = System.Drawing.Color.Transparent
        Me.pb_LB07.Location = New System.Drawing.Point(100, 313)
        Me.pb_LB07.Name = "pb_LB07"
        Me.pb_LB07.Size = New System.Drawing.Size(37, 37)
        Me.pb_LB07.TabIndex = 802
        Me.pb_LB07.TabStop = False
        Me.pb_LB07.Tag = ""
        '
        'pb_LB08
        '
        Me.pb_LB08.AccessibleDescription = ""
        Me.pb_LB08.BackColor = System.Drawing.Color.Transparent
        Me.pb_LB08.Location = New System.Drawing.Point(100, 350)
        Me.pb_LB08.Name = "pb_LB08"
        Me.pb_LB08.Size = New System.Drawing.Size(37, 37)
        Me.pb_LB08.TabIndex = 801
        Me.pb_LB08.TabStop = False
        Me.pb_LB08.Tag = ""
        '
        'pb_LB09
        '
        Me.pb_LB09.BackColor = System.Drawing.Color.Transparent
        Me.pb_LB09.Location = New System.Drawing.Point(100, 387)
        Me.pb_LB09.Name = "pb_LB09"
        Me.pb_LB09.Size = New System.Drawing.Size(37, 37)
        Me.pb_LB09.TabIndex = 800
        Me.pb_LB09.TabStop = False
        Me.pb_LB09.Tag = ""
        '
        'pb_LB10
        '
        Me.pb_LB10.BackColor = System.Drawing.Color.Transparent
        Me.pb_LB10.Location = New System.Drawing.Point(100, 424)
        Me.pb_LB10.Name = "pb_LB10"
        Me.pb_LB10.Size = New System.Drawing.Size(37, 37)
        Me.pb_LB10.TabIndex = 799
        Me.pb_LB10.TabStop = False
        Me.pb_LB10.Tag = ""
        '
        'pb_LB01
        '
        Me.pb_LB01.AccessibleDescription = ""
        Me.pb_LB01.BackColor = System.Drawing.Color.Transparent
        Me.pb_LB01.Location = New System.Drawing.Point(100, 91)
        Me.pb_LB01.Name = "pb_LB01"
        Me.pb_LB01.Size = New System.Drawing.Size(37, 37)
        Me.pb_LB01.TabIndex = 798
        Me.pb_LB01.TabStop = False
        Me.pb_LB01.Tag = ""
        '
        'pb_LA02
        '
        Me.pb_LA02.BackColor = System.Drawing.Color.Transparent
        Me.pb_LA02.Location = New System.Drawing.Point(63, 128)
        Me.pb_LA02.Name = "pb_LA02"
        Me.pb_LA02.Size = New System.Drawing.Size(37, 37)
        Me.pb_LA02.TabIndex = 797
        Me.pb_LA02.TabStop = False
        Me.pb_LA02.Tag = ""
        '
        'pb_LA03
        '
        Me.pb_LA03.BackColor = System.Drawing.Color.Transparent
        Me.pb_LA03.Location = New System.Drawing.Point(63, 165)
        Me.pb_LA03.Name = "pb_LA03"
        Me.pb_LA03.Size = New System.Drawing.Size(37, 37)
        Me.pb_LA03.TabIndex = 796
        Me.pb_LA03.TabStop = False
        Me.pb_LA03.Tag = ""
        '
        'pb_LA04
        '
        Me.pb_LA04.AccessibleDescription = "Double Letter Score"
        Me.pb_LA04.BackColor = System.Drawing.Color.Transparent
        Me.pb_LA04.Location = New System.Drawing.Point(63, 202)
        Me.pb_LA04.Name = "pb_LA04"
        Me.pb_LA04.Size = New System.Drawing.Size(37, 37)
        Me.pb_LA04.TabIndex = 795
        Me.pb_LA04.TabStop = False
        Me.pb_LA04.Tag = ""
        '
        'pb_LA05
        '
        Me.pb_LA05.BackColor = System.Drawing.Color.Transparent
        Me.pb_LA05.Location = New System.Drawing.Point(63, 239)
        Me.pb_LA05.Name = "pb_LA05"
        Me.pb_LA05.Size = New System.Drawing.Size(37, 37)
        Me.pb_LA05.TabIndex = 794
        Me.pb_LA05.TabStop = False
        Me.pb_LA05.Tag = ""
        '
        'pb_LA06
        '
        Me.pb_LA06.BackColor = System.Drawing.Color.Transparent
        Me.pb_LA06.Location = New System.Drawing.Point(63, 276)
        Me.pb_LA06.Name = "pb_LA06"
        Me.pb_LA06.Size = New System.Drawing.Size(37, 37)
        Me.pb_LA06.TabIndex = 793
        Me.pb_LA06.TabStop = False
        Me.pb_LA06.Tag = ""
        '
        'pb_LA07
        '
        Me.pb_LA07.BackColor = System.Drawing.Color.Transparent
        Me.pb_LA07.Location = New System.Drawing.Point(63, 313)
        Me.pb_LA07.Name = "pb_LA07"
        Me.pb_LA07.Size = New System.Drawing.Size(37, 37)
        Me.pb_LA07.TabIndex = 792
        Me.pb_LA07.TabStop = False
        Me.pb_LA07.Tag = ""
        '
        'pb_LA08
        '
        Me.pb_LA08.AccessibleDescription = ""
        Me.pb_LA08.BackColor = System.Drawing.Color.Transparent
        Me.pb_LA08.Location = New System.Drawing.Point(63, 350)
        Me.pb_LA08.Name = "pb_LA08"
        Me.pb_LA08.Size = New System.Drawing.Size(37, 37)
        Me.pb_LA08.TabIndex = 791
        Me.pb_LA08.TabStop = False
        Me.pb_LA08.Tag = ""
        '
        'pb_LA09
        '
        Me.pb_LA09.BackColor = System.Drawing.Color.Transparent
        Me.pb_LA09.Location = New System.Drawing.Point(63, 387)
        Me.pb_LA09.Name = "pb_LA09"
        Me.pb_LA09.Size = New System.Drawing.Size(37, 37)
        Me.pb_LA09.TabIndex = 790
        Me.pb_LA09.TabStop = False
        Me.pb_LA09.Tag = ""
        '
        'pb_LA10
        '
        Me.pb_LA10.BackColor = System.Drawing.Color.Transparent
        Me.pb_LA10.Location = New System.Drawing.Point(63, 424)
        Me.pb_LA10.Name = "pb_LA10"
        Me.pb_LA10.Size = New System.Drawing.Size(37, 37)
        Me.pb_LA10.TabIndex = 789
        Me.pb_LA10.TabStop = False
        Me.pb_LA10.Tag = ""
        '
        'pb_LA01
        '
        Me.pb_LA01.AccessibleDescription = ""
        Me.pb_LA01.BackColor = System.Drawing.Color.Transparent
        Me.pb_LA01.Location = New System.Drawing.Point(63, 91)
        Me.pb_LA01.Name = "pb_LA01"
        Me.pb_LA01.Size = New System.Drawing.Size(37, 37)
        Me.pb_LA01.TabIndex = 788
        Me.pb_LA01.TabStop = False
        Me.pb_LA01.Tag = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(306, 540)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(78, 13)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 895
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(393, 540)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 896
        Me.Label1.Text = "Aircraft Carrier"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(355, 625)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(29, 10)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 897
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(337, 598)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(47, 12)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 898
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(321, 568)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(63, 15)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 899
        Me.PictureBox4.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(393, 570)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 900
        Me.Label2.Text = "Battle Ship"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(393, 597)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 901
        Me.Label3.Text = "Submarine"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(393, 622)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 902
        Me.Label4.Text = "Patrol Boat"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(32, 525)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 39)
        Me.Label5.TabIndex = 904
        Me.Label5.Text = "Press 'Place at random' until " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "satisfied with the distribution" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the vess" &
    "els in your fleet:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(303, 508)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 26)
        Me.Label6.TabIndex = 905
        Me.Label6.Text = "Your fleet consists of one of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "each of these types of vessels:"
        '
        'btn_place_at_random
        '
        Me.btn_place_at_random.AccessibleDescription = ""
        Me.btn_place_at_random.BackColor = System.Drawing.Color.Transparent
        Me.btn_place_at_random.Enabled = False
        Me.btn_place_at_random.Image = CType(resources.GetObject("btn_place_at_random.Image"), System.Drawing.Image)
        Me.btn_place_at_random.Location = New System.Drawing.Point(35, 588)
        Me.btn_place_at_random.Name = "btn_place_at_random"
        Me.btn_place_at_random.Size = New System.Drawing.Size(120, 30)
        Me.btn_place_at_random.TabIndex = 908
        Me.btn_place_at_random.TabStop = False
        Me.btn_place_at_random.Tag = ""
        '
        'focuskader
        '
        Me.focuskader.AccessibleDescription = ""
        Me.focuskader.BackColor = System.Drawing.Color.Transparent
        Me.focuskader.Image = CType(resources.GetObject("focuskader.Image"), System.Drawing.Image)
        Me.focuskader.Location = New System.Drawing.Point(461, 41)
        Me.focuskader.Name = "focuskader"
        Me.focuskader.Size = New System.Drawing.Size(37, 37)
        Me.focuskader.TabIndex = 909
        Me.focuskader.TabStop = False
        Me.focuskader.Tag = "crosshair"
        Me.focuskader.Visible = False
        '
        'lst_log
        '
        Me.lst_log.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.lst_log.FormattingEnabled = True
        Me.lst_log.HorizontalScrollbar = True
        Me.lst_log.Items.AddRange(New Object() {"Game idle"})
        Me.lst_log.Location = New System.Drawing.Point(906, 90)
        Me.lst_log.Name = "lst_log"
        Me.lst_log.Size = New System.Drawing.Size(339, 368)
        Me.lst_log.TabIndex = 910
        '
        'btn_clear
        '
        Me.btn_clear.Location = New System.Drawing.Point(1221, 75)
        Me.btn_clear.Name = "btn_clear"
        Me.btn_clear.Size = New System.Drawing.Size(24, 9)
        Me.btn_clear.TabIndex = 911
        Me.ToolTip1.SetToolTip(Me.btn_clear, "Clear Game Info")
        Me.btn_clear.UseVisualStyleBackColor = True
        '
        'btn_start
        '
        Me.btn_start.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_start.Enabled = False
        Me.btn_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_start.Image = CType(resources.GetObject("btn_start.Image"), System.Drawing.Image)
        Me.btn_start.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_start.Location = New System.Drawing.Point(184, 573)
        Me.btn_start.Name = "btn_start"
        Me.btn_start.Size = New System.Drawing.Size(101, 52)
        Me.btn_start.TabIndex = 912
        Me.btn_start.Text = "Start"
        Me.btn_start.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_start.UseVisualStyleBackColor = False
        '
        'btn_new_game
        '
        Me.btn_new_game.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_new_game.Location = New System.Drawing.Point(1077, 54)
        Me.btn_new_game.Name = "btn_new_game"
        Me.btn_new_game.Size = New System.Drawing.Size(70, 24)
        Me.btn_new_game.TabIndex = 914
        Me.btn_new_game.Text = "New Game"
        Me.btn_new_game.UseVisualStyleBackColor = False
        '
        'pb_curr_player
        '
        Me.pb_curr_player.AccessibleDescription = ""
        Me.pb_curr_player.BackColor = System.Drawing.Color.Transparent
        Me.pb_curr_player.Image = CType(resources.GetObject("pb_curr_player.Image"), System.Drawing.Image)
        Me.pb_curr_player.Location = New System.Drawing.Point(544, 527)
        Me.pb_curr_player.Name = "pb_curr_player"
        Me.pb_curr_player.Size = New System.Drawing.Size(80, 80)
        Me.pb_curr_player.TabIndex = 915
        Me.pb_curr_player.TabStop = False
        Me.pb_curr_player.Tag = ""
        '
        'txt_info
        '
        Me.txt_info.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txt_info.Location = New System.Drawing.Point(641, 512)
        Me.txt_info.Multiline = True
        Me.txt_info.Name = "txt_info"
        Me.txt_info.ReadOnly = True
        Me.txt_info.Size = New System.Drawing.Size(440, 106)
        Me.txt_info.TabIndex = 916
        '
        'btn_random
        '
        Me.btn_random.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_random.Enabled = False
        Me.btn_random.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_random.Image = CType(resources.GetObject("btn_random.Image"), System.Drawing.Image)
        Me.btn_random.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_random.Location = New System.Drawing.Point(35, 573)
        Me.btn_random.Name = "btn_random"
        Me.btn_random.Size = New System.Drawing.Size(126, 52)
        Me.btn_random.TabIndex = 917
        Me.btn_random.Text = "Place at random"
        Me.btn_random.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_random.UseVisualStyleBackColor = False
        '
        'Timer
        '
        Me.Timer.Interval = 1500
        '
        'pb_crosshair
        '
        Me.pb_crosshair.AccessibleDescription = ""
        Me.pb_crosshair.BackColor = System.Drawing.Color.Transparent
        Me.pb_crosshair.Image = CType(resources.GetObject("pb_crosshair.Image"), System.Drawing.Image)
        Me.pb_crosshair.Location = New System.Drawing.Point(447, 242)
        Me.pb_crosshair.Name = "pb_crosshair"
        Me.pb_crosshair.Size = New System.Drawing.Size(31, 31)
        Me.pb_crosshair.TabIndex = 918
        Me.pb_crosshair.TabStop = False
        Me.pb_crosshair.Tag = ""
        Me.pb_crosshair.Visible = False
        '
        'pb_park
        '
        Me.pb_park.AccessibleDescription = ""
        Me.pb_park.BackColor = System.Drawing.Color.Transparent
        Me.pb_park.Location = New System.Drawing.Point(447, 242)
        Me.pb_park.Name = "pb_park"
        Me.pb_park.Size = New System.Drawing.Size(31, 31)
        Me.pb_park.TabIndex = 919
        Me.pb_park.TabStop = False
        Me.pb_park.Tag = ""
        Me.pb_park.Visible = False
        '
        'cmb_bestof
        '
        Me.cmb_bestof.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_bestof.FormattingEnabled = True
        Me.cmb_bestof.Items.AddRange(New Object() {"9", "7", "5", "3", "1"})
        Me.cmb_bestof.Location = New System.Drawing.Point(957, 57)
        Me.cmb_bestof.Name = "cmb_bestof"
        Me.cmb_bestof.Size = New System.Drawing.Size(108, 21)
        Me.cmb_bestof.TabIndex = 920
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(957, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 921
        Me.Label7.Text = "Play best of:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(1100, 512)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(137, 106)
        Me.TextBox1.TabIndex = 922
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1117, 529)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 923
        Me.Label8.Text = "Score:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1131, 577)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 924
        Me.Label9.Text = "Pc:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(1131, 555)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 925
        Me.Label10.Text = "You:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_you
        '
        Me.txt_you.Location = New System.Drawing.Point(1170, 548)
        Me.txt_you.Name = "txt_you"
        Me.txt_you.ReadOnly = True
        Me.txt_you.Size = New System.Drawing.Size(46, 20)
        Me.txt_you.TabIndex = 926
        Me.txt_you.Text = "0"
        '
        'txt_pc
        '
        Me.txt_pc.Location = New System.Drawing.Point(1170, 572)
        Me.txt_pc.Name = "txt_pc"
        Me.txt_pc.ReadOnly = True
        Me.txt_pc.Size = New System.Drawing.Size(46, 20)
        Me.txt_pc.TabIndex = 927
        Me.txt_pc.Text = "0"
        '
        'MainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1274, 659)
        Me.Controls.Add(Me.txt_pc)
        Me.Controls.Add(Me.txt_you)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmb_bestof)
        Me.Controls.Add(Me.pb_park)
        Me.Controls.Add(Me.pb_crosshair)
        Me.Controls.Add(Me.btn_random)
        Me.Controls.Add(Me.txt_info)
        Me.Controls.Add(Me.pb_curr_player)
        Me.Controls.Add(Me.btn_new_game)
        Me.Controls.Add(Me.btn_start)
        Me.Controls.Add(Me.btn_clear)
        Me.Controls.Add(Me.lst_log)
        Me.Controls.Add(Me.focuskader)
        Me.Controls.Add(Me.btn_place_at_random)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pb_LJ02)
        Me.Controls.Add(Me.pb_LJ03)
        Me.Controls.Add(Me.pb_LJ04)
        Me.Controls.Add(Me.pb_LJ05)
        Me.Controls.Add(Me.pb_LJ06)
        Me.Controls.Add(Me.pb_LJ07)
        Me.Controls.Add(Me.pb_LJ08)
        Me.Controls.Add(Me.pb_LJ09)
        Me.Controls.Add(Me.pb_LJ10)
        Me.Controls.Add(Me.pb_LJ01)
        Me.Controls.Add(Me.pb_LI02)
        Me.Controls.Add(Me.pb_LI03)
        Me.Controls.Add(Me.pb_LI04)
        Me.Controls.Add(Me.pb_LI05)
        Me.Controls.Add(Me.pb_LI06)
        Me.Controls.Add(Me.pb_LI07)
        Me.Controls.Add(Me.pb_LI08)
        Me.Controls.Add(Me.pb_LI09)
        Me.Controls.Add(Me.pb_LI10)
        Me.Controls.Add(Me.pb_LI01)
        Me.Controls.Add(Me.pb_LH02)
        Me.Controls.Add(Me.pb_LH03)
        Me.Controls.Add(Me.pb_LH04)
        Me.Controls.Add(Me.pb_LH05)
        Me.Controls.Add(Me.pb_LH06)
        Me.Controls.Add(Me.pb_LH07)
        Me.Controls.Add(Me.pb_LH08)
        Me.Controls.Add(Me.pb_LH09)
        Me.Controls.Add(Me.pb_LH10)
        Me.Controls.Add(Me.pb_LH01)
        Me.Controls.Add(Me.pb_LG02)
        Me.Controls.Add(Me.pb_LG03)
        Me.Controls.Add(Me.pb_LG04)
        Me.Controls.Add(Me.pb_LG05)
        Me.Controls.Add(Me.pb_LG06)
        Me.Controls.Add(Me.pb_LG07)
        Me.Controls.Add(Me.pb_LG08)
        Me.Controls.Add(Me.pb_LG09)
        Me.Controls.Add(Me.pb_LG10)
        Me.Controls.Add(Me.pb_LG01)
        Me.Controls.Add(Me.pb_LF02)
        Me.Controls.Add(Me.pb_LF03)
        Me.Controls.Add(Me.pb_LF04)
        Me.Controls.Add(Me.pb_LF05)
        Me.Controls.Add(Me.pb_LF06)
        Me.Controls.Add(Me.pb_LF07)
        Me.Controls.Add(Me.pb_LF08)
        Me.Controls.Add(Me.pb_LF09)
        Me.Controls.Add(Me.pb_LF10)
        Me.Controls.Add(Me.pb_LF01)
        Me.Controls.Add(Me.pb_LE02)
        Me.Controls.Add(Me.pb_LE03)
        Me.Controls.Add(Me.pb_LE04)
        Me.Controls.Add(Me.pb_LE05)
        Me.Controls.Add(Me.pb_LE06)
        Me.Controls.Add(Me.pb_LE07)
        Me.Controls.Add(Me.pb_LE08)
        Me.Controls.Add(Me.pb_LE09)
        Me.Controls.Add(Me.pb_LE10)
        Me.Controls.Add(Me.pb_LE01)
        Me.Controls.Add(Me.pb_LD02)
        Me.Controls.Add(Me.pb_LD03)
        Me.Controls.Add(Me.pb_LD04)
        Me.Controls.Add(Me.pb_LD05)
        Me.Controls.Add(Me.pb_LD06)
        Me.Controls.Add(Me.pb_LD07)
        Me.Controls.Add(Me.pb_LD08)
        Me.Controls.Add(Me.pb_LD09)
        Me.Controls.Add(Me.pb_LD10)
        Me.Controls.Add(Me.pb_LD01)
        Me.Controls.Add(Me.pb_LC02)
        Me.Controls.Add(Me.pb_LC03)
        Me.Controls.Add(Me.pb_LC04)
        Me.Controls.Add(Me.pb_LC05)
        Me.Controls.Add(Me.pb_LC06)
        Me.Controls.Add(Me.pb_LC07)
        Me.Controls.Add(Me.pb_LC08)
        Me.Controls.Add(Me.pb_LC09)
        Me.Controls.Add(Me.pb_LC10)
        Me.Controls.Add(Me.pb_LC01)
        Me.Controls.Add(Me.pb_LB02)
        Me.Controls.Add(Me.pb_LB03)
        Me.Controls.Add(Me.pb_LB04)
        Me.Controls.Add(Me.pb_LB05)
        Me.Controls.Add(Me.pb_LB06)
        Me.Controls.Add(Me.pb_LB07)
        Me.Controls.Add(Me.pb_LB08)
        Me.Controls.Add(Me.pb_LB09)
        Me.Controls.Add(Me.pb_LB10)
        Me.Controls.Add(Me.pb_LB01)
        Me.Controls.Add(Me.pb_LA02)
        Me.Controls.Add(Me.pb_LA03)
        Me.Controls.Add(Me.pb_LA04)
        Me.Controls.Add(Me.pb_LA05)
        Me.Controls.Add(Me.pb_LA06)
        Me.Controls.Add(Me.pb_LA07)
        Me.Controls.Add(Me.pb_LA08)
        Me.Controls.Add(Me.pb_LA09)
        Me.Controls.Add(Me.pb_LA10)
        Me.Controls.Add(Me.pb_LA01)
        Me.Controls.Add(Me.pb_RJ02)
        Me.Controls.Add(Me.pb_RJ03)
        Me.Controls.Add(Me.pb_RJ04)
        Me.Controls.Add(Me.pb_RJ05)
        Me.Controls.Add(Me.pb_RJ06)
        Me.Controls.Add(Me.pb_RJ07)
        Me.Controls.Add(Me.pb_RJ08)
        Me.Controls.Add(Me.pb_RJ09)
        Me.Controls.Add(Me.pb_RJ10)
        Me.Controls.Add(Me.pb_RJ01)
        Me.Controls.Add(Me.pb_RI02)
        Me.Controls.Add(Me.pb_RI03)
        Me.Controls.Add(Me.pb_RI04)
        Me.Controls.Add(Me.pb_RI05)
        Me.Controls.Add(Me.pb_RI06)
        Me.Controls.Add(Me.pb_RI07)
        Me.Controls.Add(Me.pb_RI08)
        Me.Controls.Add(Me.pb_RI09)
        Me.Controls.Add(Me.pb_RI10)
        Me.Controls.Add(Me.pb_RI01)
        Me.Controls.Add(Me.pb_RH02)
        Me.Controls.Add(Me.pb_RH03)
        Me.Controls.Add(Me.pb_RH04)
        Me.Controls.Add(Me.pb_RH05)
        Me.Controls.Add(Me.pb_RH06)
        Me.Controls.Add(Me.pb_RH07)
        Me.Controls.Add(Me.pb_RH08)
        Me.Controls.Add(Me.pb_RH09)
        Me.Controls.Add(Me.pb_RH10)
        Me.Controls.Add(Me.pb_RH01)
        Me.Controls.Add(Me.pb_RG02)
        Me.Controls.Add(Me.pb_RG03)
        Me.Controls.Add(Me.pb_RG04)
        Me.Controls.Add(Me.pb_RG05)
        Me.Controls.Add(Me.pb_RG06)
        Me.Controls.Add(Me.pb_RG07)
        Me.Controls.Add(Me.pb_RG08)
        Me.Controls.Add(Me.pb_RG09)
        Me.Controls.Add(Me.pb_RG10)
        Me.Controls.Add(Me.pb_RG01)
        Me.Controls.Add(Me.pb_RF02)
        Me.Controls.Add(Me.pb_RF03)
        Me.Controls.Add(Me.pb_RF04)
        Me.Controls.Add(Me.pb_RF05)
        Me.Controls.Add(Me.pb_RF06)
        Me.Controls.Add(Me.pb_RF07)
        Me.Controls.Add(Me.pb_RF08)
        Me.Controls.Add(Me.pb_RF09)
        Me.Controls.Add(Me.pb_RF10)
        Me.Controls.Add(Me.pb_RF01)
        Me.Controls.Add(Me.pb_RE02)
        Me.Controls.Add(Me.pb_RE03)
        Me.Controls.Add(Me.pb_RE04)
        Me.Controls.Add(Me.pb_RE05)
        Me.Controls.Add(Me.pb_RE06)
        Me.Controls.Add(Me.pb_RE07)
        Me.Controls.Add(Me.pb_RE08)
        Me.Controls.Add(Me.pb_RE09)
        Me.Controls.Add(Me.pb_RE10)
        Me.Controls.Add(Me.pb_RE01)
        Me.Controls.Add(Me.pb_RD02)
        Me.Controls.Add(Me.pb_RD03)
        Me.Controls.Add(Me.pb_RD04)
        Me.Controls.Add(Me.pb_RD05)
        Me.Controls.Add(Me.pb_RD06)
        Me.Controls.Add(Me.pb_RD07)
        Me.Controls.Add(Me.pb_RD08)
        Me.Controls.Add(Me.pb_RD09)
        Me.Controls.Add(Me.pb_RD10)
        Me.Controls.Add(Me.pb_RD01)
        Me.Controls.Add(Me.pb_RC02)
        Me.Controls.Add(Me.pb_RC03)
        Me.Controls.Add(Me.pb_RC04)
        Me.Controls.Add(Me.pb_RC05)
        Me.Controls.Add(Me.pb_RC06)
        Me.Controls.Add(Me.pb_RC07)
        Me.Controls.Add(Me.pb_RC08)
        Me.Controls.Add(Me.pb_RC09)
        Me.Controls.Add(Me.pb_RC10)
        Me.Controls.Add(Me.pb_RC01)
        Me.Controls.Add(Me.pb_RB02)
        Me.Controls.Add(Me.pb_RB03)
        Me.Controls.Add(Me.pb_RB04)
        Me.Controls.Add(Me.pb_RB05)
        Me.Controls.Add(Me.pb_RB06)
        Me.Controls.Add(Me.pb_RB07)
        Me.Controls.Add(Me.pb_RB08)
        Me.Controls.Add(Me.pb_RB09)
        Me.Controls.Add(Me.pb_RB10)
        Me.Controls.Add(Me.pb_RB01)
        Me.Controls.Add(Me.pb_RA02)
        Me.Controls.Add(Me.pb_RA03)
        Me.Controls.Add(Me.pb_RA04)
        Me.Controls.Add(Me.pb_RA05)
        Me.Controls.Add(Me.pb_RA06)
        Me.Controls.Add(Me.pb_RA07)
        Me.Controls.Add(Me.pb_RA08)
        Me.Controls.Add(Me.pb_RA09)
        Me.Controls.Add(Me.pb_RA10)
        Me.Controls.Add(Me.pb_RA01)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Battleship"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pb_RA02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RA03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RA04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RA05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RA06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RA07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RA08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RA09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RA01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RB02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RB03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RB04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RB05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RB06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RB07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RB08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RB09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RB10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RB01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RD02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RD03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RD04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RD05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RD06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RD07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RD08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RD09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RD10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RD01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RC02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RC03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RC04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RC05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RC06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RC07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RC08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RC09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RC10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RC01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RF02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RF03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RF04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RF05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RF06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RF07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RF08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RF09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RF10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RF01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RE02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RE03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RE04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RE05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RE06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RE07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RE08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RE09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RE10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RE01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RH02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RH03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RH04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RH05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RH06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RH07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RH08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RH09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RH10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RH01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RG02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RG03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RG04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RG05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RG06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RG07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RG08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RG09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RG01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RJ02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RJ03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RJ04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RJ05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RJ06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RJ07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RJ08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RJ09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RJ10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RJ01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RI02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RI03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RI04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RI05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RI06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RI07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RI08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RI09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RI10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_RI01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LJ02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LJ03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LJ04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LJ05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LJ06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LJ07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LJ08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LJ09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LJ10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LJ01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LI02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LI03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LI04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LI05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LI06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LI07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LI08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LI09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LI10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LI01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LH02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LH03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LH04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LH05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LH06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LH07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LH08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LH09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LH10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LH01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LG02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LG03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LG04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LG05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LG06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LG07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LG08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LG09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LG01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LF02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LF03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LF04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LF05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LF06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LF07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LF08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LF09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LF10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LF01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LE02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LE03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LE04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LE05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LE06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LE07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LE08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LE09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LE10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LE01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LD02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LD03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LD04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LD05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LD06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LD07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LD08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LD09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LD10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LD01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LC02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LC03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LC04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LC05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LC06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LC07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LC08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LC09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LC10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LC01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LB02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LB03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LB04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LB05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LB06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LB07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LB08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LB09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LB10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LB01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LA02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LA03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LA04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LA05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LA06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LA07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LA08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LA09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_LA01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_place_at_random, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.focuskader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_curr_player, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_crosshair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_park, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region
End Class
End Namespace
