Partial Class Form4
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.nshift2 = New System.Windows.Forms.LinkLabel()
        Me.ushift2 = New System.Windows.Forms.LinkLabel()
        Me.bshift2 = New System.Windows.Forms.LinkLabel()
        Me.ushift = New System.Windows.Forms.LinkLabel()
        Me.uper_ki_line_11 = New System.Windows.Forms.LinkLabel()
        Me.uper_ki_line_k_8_aksher = New System.Windows.Forms.LinkLabel()
        Me.nshift = New System.Windows.Forms.LinkLabel()
        Me.niche_ki_line_k_11 = New System.Windows.Forms.LinkLabel()
        Me.niche_ki_line_k_8_aksher = New System.Windows.Forms.LinkLabel()
        Me.bshift = New System.Windows.Forms.LinkLabel()
        Me.bich_ki_line_k_11 = New System.Windows.Forms.LinkLabel()
        Me.bich_ki_line_k_8_aksher = New System.Windows.Forms.LinkLabel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.s10 = New System.Windows.Forms.LinkLabel()
        Me.s9 = New System.Windows.Forms.LinkLabel()
        Me.s8 = New System.Windows.Forms.LinkLabel()
        Me.s7 = New System.Windows.Forms.LinkLabel()
        Me.s6 = New System.Windows.Forms.LinkLabel()
        Me.s5 = New System.Windows.Forms.LinkLabel()
        Me.s4 = New System.Windows.Forms.LinkLabel()
        Me.s3 = New System.Windows.Forms.LinkLabel()
        Me.s2 = New System.Windows.Forms.LinkLabel()
        Me.s1 = New System.Windows.Forms.LinkLabel()
        Me.v5 = New System.Windows.Forms.LinkLabel()
        Me.v4 = New System.Windows.Forms.LinkLabel()
        Me.v3 = New System.Windows.Forms.LinkLabel()
        Me.v2 = New System.Windows.Forms.LinkLabel()
        Me.v1 = New System.Windows.Forms.LinkLabel()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.h12 = New System.Windows.Forms.LinkLabel()
        Me.hi11 = New System.Windows.Forms.LinkLabel()
        Me.hi10 = New System.Windows.Forms.LinkLabel()
        Me.hi9 = New System.Windows.Forms.LinkLabel()
        Me.hi8 = New System.Windows.Forms.LinkLabel()
        Me.hi7 = New System.Windows.Forms.LinkLabel()
        Me.hi6 = New System.Windows.Forms.LinkLabel()
        Me.hi5 = New System.Windows.Forms.LinkLabel()
        Me.hi4 = New System.Windows.Forms.LinkLabel()
        Me.hi3 = New System.Windows.Forms.LinkLabel()
        Me.hi2 = New System.Windows.Forms.LinkLabel()
        Me.hi1 = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ch12 = New System.Windows.Forms.LinkLabel()
        Me.ch11 = New System.Windows.Forms.LinkLabel()
        Me.ch10 = New System.Windows.Forms.LinkLabel()
        Me.ch9 = New System.Windows.Forms.LinkLabel()
        Me.ch8 = New System.Windows.Forms.LinkLabel()
        Me.ch7 = New System.Windows.Forms.LinkLabel()
        Me.ch6 = New System.Windows.Forms.LinkLabel()
        Me.ch5 = New System.Windows.Forms.LinkLabel()
        Me.ch4 = New System.Windows.Forms.LinkLabel()
        Me.ch3 = New System.Windows.Forms.LinkLabel()
        Me.ch2 = New System.Windows.Forms.LinkLabel()
        Me.ch1 = New System.Windows.Forms.LinkLabel()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("Kruti Dev 011", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.ItemSize = New System.Drawing.Size(118, 28)
        Me.TabControl1.Location = New System.Drawing.Point(67, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1133, 693)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.ImageIndex = 1
        Me.TabPage4.Location = New System.Drawing.Point(4, 32)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1125, 657)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "funsZ'k"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(825, 584)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 43)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Next"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(143, 584)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 43)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Previous"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(6, 47)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1100, 531)
        Me.Panel2.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 2
        Me.Button4.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(825, 584)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(106, 43)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Start"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.nshift2)
        Me.TabPage1.Controls.Add(Me.ushift2)
        Me.TabPage1.Controls.Add(Me.bshift2)
        Me.TabPage1.Controls.Add(Me.ushift)
        Me.TabPage1.Controls.Add(Me.uper_ki_line_11)
        Me.TabPage1.Controls.Add(Me.uper_ki_line_k_8_aksher)
        Me.TabPage1.Controls.Add(Me.nshift)
        Me.TabPage1.Controls.Add(Me.niche_ki_line_k_11)
        Me.TabPage1.Controls.Add(Me.niche_ki_line_k_8_aksher)
        Me.TabPage1.Controls.Add(Me.bshift)
        Me.TabPage1.Controls.Add(Me.bich_ki_line_k_11)
        Me.TabPage1.Controls.Add(Me.bich_ki_line_k_8_aksher)
        Me.TabPage1.Font = New System.Drawing.Font("Kruti Dev 011", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ImageIndex = 1
        Me.TabPage1.Location = New System.Drawing.Point(4, 32)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1125, 657)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "'kq#vkrh ikB"
        '
        'nshift2
        '
        Me.nshift2.AutoSize = True
        Me.nshift2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nshift2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.nshift2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.nshift2.Location = New System.Drawing.Point(84, 271)
        Me.nshift2.Name = "nshift2"
        Me.nshift2.Size = New System.Drawing.Size(112, 26)
        Me.nshift2.TabIndex = 11
        Me.nshift2.TabStop = True
        Me.nshift2.Text = "6.  Shift +"
        '
        'ushift2
        '
        Me.ushift2.AutoSize = True
        Me.ushift2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ushift2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ushift2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ushift2.Location = New System.Drawing.Point(85, 388)
        Me.ushift2.Name = "ushift2"
        Me.ushift2.Size = New System.Drawing.Size(112, 26)
        Me.ushift2.TabIndex = 10
        Me.ushift2.TabStop = True
        Me.ushift2.Text = "9.  Shift +"
        '
        'bshift2
        '
        Me.bshift2.AutoSize = True
        Me.bshift2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bshift2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.bshift2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.bshift2.Location = New System.Drawing.Point(83, 152)
        Me.bshift2.Name = "bshift2"
        Me.bshift2.Size = New System.Drawing.Size(112, 26)
        Me.bshift2.TabIndex = 9
        Me.bshift2.TabStop = True
        Me.bshift2.Text = "3.  Shift +"
        '
        'ushift
        '
        Me.ushift.AutoSize = True
        Me.ushift.Font = New System.Drawing.Font("Kruti Dev 010", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ushift.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ushift.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ushift.Location = New System.Drawing.Point(193, 384)
        Me.ushift.Name = "ushift"
        Me.ushift.Size = New System.Drawing.Size(280, 30)
        Me.ushift.TabIndex = 8
        Me.ushift.TabStop = True
        Me.ushift.Text = " Åij dh ykbu Vkbi djs"
        '
        'uper_ki_line_11
        '
        Me.uper_ki_line_11.AutoSize = True
        Me.uper_ki_line_11.Font = New System.Drawing.Font("Kruti Dev 010", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uper_ki_line_11.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.uper_ki_line_11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.uper_ki_line_11.Location = New System.Drawing.Point(83, 345)
        Me.uper_ki_line_11.Name = "uper_ki_line_11"
        Me.uper_ki_line_11.Size = New System.Drawing.Size(424, 30)
        Me.uper_ki_line_11.TabIndex = 7
        Me.uper_ki_line_11.TabStop = True
        Me.uper_ki_line_11.Text = "8- Åij dh ykbu ds 11 v{kj Vkbi djs"
        '
        'uper_ki_line_k_8_aksher
        '
        Me.uper_ki_line_k_8_aksher.AutoSize = True
        Me.uper_ki_line_k_8_aksher.Font = New System.Drawing.Font("Kruti Dev 010", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uper_ki_line_k_8_aksher.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.uper_ki_line_k_8_aksher.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.uper_ki_line_k_8_aksher.Location = New System.Drawing.Point(84, 306)
        Me.uper_ki_line_k_8_aksher.Name = "uper_ki_line_k_8_aksher"
        Me.uper_ki_line_k_8_aksher.Size = New System.Drawing.Size(412, 30)
        Me.uper_ki_line_k_8_aksher.TabIndex = 6
        Me.uper_ki_line_k_8_aksher.TabStop = True
        Me.uper_ki_line_k_8_aksher.Text = "7- Åij dh ykbu ds 8 v{kj Vkbi djs"
        '
        'nshift
        '
        Me.nshift.AutoSize = True
        Me.nshift.Font = New System.Drawing.Font("Kruti Dev 010", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nshift.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.nshift.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.nshift.Location = New System.Drawing.Point(200, 267)
        Me.nshift.Name = "nshift"
        Me.nshift.Size = New System.Drawing.Size(261, 30)
        Me.nshift.TabIndex = 5
        Me.nshift.TabStop = True
        Me.nshift.Text = "uhps dh ykbu Vkbi djs"
        '
        'niche_ki_line_k_11
        '
        Me.niche_ki_line_k_11.AutoSize = True
        Me.niche_ki_line_k_11.Font = New System.Drawing.Font("Kruti Dev 010", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.niche_ki_line_k_11.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.niche_ki_line_k_11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.niche_ki_line_k_11.Location = New System.Drawing.Point(83, 228)
        Me.niche_ki_line_k_11.Name = "niche_ki_line_k_11"
        Me.niche_ki_line_k_11.Size = New System.Drawing.Size(417, 30)
        Me.niche_ki_line_k_11.TabIndex = 4
        Me.niche_ki_line_k_11.TabStop = True
        Me.niche_ki_line_k_11.Text = "5- uhps dh ykbu ds 11 v{kj Vkbi djs"
        '
        'niche_ki_line_k_8_aksher
        '
        Me.niche_ki_line_k_8_aksher.AutoSize = True
        Me.niche_ki_line_k_8_aksher.Font = New System.Drawing.Font("Kruti Dev 010", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.niche_ki_line_k_8_aksher.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.niche_ki_line_k_8_aksher.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.niche_ki_line_k_8_aksher.Location = New System.Drawing.Point(80, 189)
        Me.niche_ki_line_k_8_aksher.Name = "niche_ki_line_k_8_aksher"
        Me.niche_ki_line_k_8_aksher.Size = New System.Drawing.Size(405, 30)
        Me.niche_ki_line_k_8_aksher.TabIndex = 3
        Me.niche_ki_line_k_8_aksher.TabStop = True
        Me.niche_ki_line_k_8_aksher.Text = "4- uhps dh ykbu ds 8 v{kj Vkbi djs"
        '
        'bshift
        '
        Me.bshift.AutoSize = True
        Me.bshift.Font = New System.Drawing.Font("Kruti Dev 010", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bshift.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.bshift.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.bshift.Location = New System.Drawing.Point(201, 148)
        Me.bshift.Name = "bshift"
        Me.bshift.Size = New System.Drawing.Size(272, 30)
        Me.bshift.TabIndex = 2
        Me.bshift.TabStop = True
        Me.bshift.Text = "chp dh ykbu Vkbi djs "
        '
        'bich_ki_line_k_11
        '
        Me.bich_ki_line_k_11.AutoSize = True
        Me.bich_ki_line_k_11.Font = New System.Drawing.Font("Kruti Dev 010", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bich_ki_line_k_11.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.bich_ki_line_k_11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.bich_ki_line_k_11.Location = New System.Drawing.Point(81, 110)
        Me.bich_ki_line_k_11.Name = "bich_ki_line_k_11"
        Me.bich_ki_line_k_11.Size = New System.Drawing.Size(416, 30)
        Me.bich_ki_line_k_11.TabIndex = 1
        Me.bich_ki_line_k_11.TabStop = True
        Me.bich_ki_line_k_11.Text = "2- chp dh ykbu ds 11 v{kj Vkbi djs"
        '
        'bich_ki_line_k_8_aksher
        '
        Me.bich_ki_line_k_8_aksher.AutoSize = True
        Me.bich_ki_line_k_8_aksher.Font = New System.Drawing.Font("Kruti Dev 010", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bich_ki_line_k_8_aksher.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.bich_ki_line_k_8_aksher.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.bich_ki_line_k_8_aksher.Location = New System.Drawing.Point(81, 71)
        Me.bich_ki_line_k_8_aksher.Name = "bich_ki_line_k_8_aksher"
        Me.bich_ki_line_k_8_aksher.Size = New System.Drawing.Size(404, 30)
        Me.bich_ki_line_k_8_aksher.TabIndex = 0
        Me.bich_ki_line_k_8_aksher.TabStop = True
        Me.bich_ki_line_k_8_aksher.Text = "1- chp dh ykbu ds 8 v{kj Vkbi djs"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.s10)
        Me.TabPage2.Controls.Add(Me.s9)
        Me.TabPage2.Controls.Add(Me.s8)
        Me.TabPage2.Controls.Add(Me.s7)
        Me.TabPage2.Controls.Add(Me.s6)
        Me.TabPage2.Controls.Add(Me.s5)
        Me.TabPage2.Controls.Add(Me.s4)
        Me.TabPage2.Controls.Add(Me.s3)
        Me.TabPage2.Controls.Add(Me.s2)
        Me.TabPage2.Controls.Add(Me.s1)
        Me.TabPage2.Controls.Add(Me.v5)
        Me.TabPage2.Controls.Add(Me.v4)
        Me.TabPage2.Controls.Add(Me.v3)
        Me.TabPage2.Controls.Add(Me.v2)
        Me.TabPage2.Controls.Add(Me.v1)
        Me.TabPage2.Font = New System.Drawing.Font("Kruti Dev 011", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.ImageIndex = 1
        Me.TabPage2.Location = New System.Drawing.Point(4, 32)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1125, 657)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "e/;e ikB¼'kCn vH;kl½"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(618, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 31)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "'kCn vH;kl"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(262, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 31)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "o.kZ vH;kl"
        '
        's10
        '
        Me.s10.AutoSize = True
        Me.s10.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s10.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.s10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.s10.Location = New System.Drawing.Point(618, 395)
        Me.s10.Name = "s10"
        Me.s10.Size = New System.Drawing.Size(225, 31)
        Me.s10.TabIndex = 15
        Me.s10.TabStop = True
        Me.s10.Text = "10- 'kCn vH;kl 10"
        '
        's9
        '
        Me.s9.AutoSize = True
        Me.s9.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s9.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.s9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.s9.Location = New System.Drawing.Point(618, 364)
        Me.s9.Name = "s9"
        Me.s9.Size = New System.Drawing.Size(199, 31)
        Me.s9.TabIndex = 14
        Me.s9.TabStop = True
        Me.s9.Text = "9- 'kCn vH;kl 9"
        '
        's8
        '
        Me.s8.AutoSize = True
        Me.s8.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.s8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.s8.Location = New System.Drawing.Point(618, 333)
        Me.s8.Name = "s8"
        Me.s8.Size = New System.Drawing.Size(199, 31)
        Me.s8.TabIndex = 13
        Me.s8.TabStop = True
        Me.s8.Text = "8- 'kCn vH;kl 8"
        '
        's7
        '
        Me.s7.AutoSize = True
        Me.s7.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s7.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.s7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.s7.Location = New System.Drawing.Point(618, 302)
        Me.s7.Name = "s7"
        Me.s7.Size = New System.Drawing.Size(199, 31)
        Me.s7.TabIndex = 12
        Me.s7.TabStop = True
        Me.s7.Text = "7- 'kCn vH;kl 7"
        '
        's6
        '
        Me.s6.AutoSize = True
        Me.s6.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.s6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.s6.Location = New System.Drawing.Point(618, 271)
        Me.s6.Name = "s6"
        Me.s6.Size = New System.Drawing.Size(199, 31)
        Me.s6.TabIndex = 11
        Me.s6.TabStop = True
        Me.s6.Text = "6- 'kCn vH;kl 6"
        '
        's5
        '
        Me.s5.AutoSize = True
        Me.s5.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.s5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.s5.Location = New System.Drawing.Point(618, 240)
        Me.s5.Name = "s5"
        Me.s5.Size = New System.Drawing.Size(199, 31)
        Me.s5.TabIndex = 10
        Me.s5.TabStop = True
        Me.s5.Text = "5- 'kCn vH;kl 5"
        '
        's4
        '
        Me.s4.AutoSize = True
        Me.s4.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.s4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.s4.Location = New System.Drawing.Point(618, 209)
        Me.s4.Name = "s4"
        Me.s4.Size = New System.Drawing.Size(199, 31)
        Me.s4.TabIndex = 9
        Me.s4.TabStop = True
        Me.s4.Text = "4- 'kCn vH;kl 4"
        '
        's3
        '
        Me.s3.AutoSize = True
        Me.s3.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.s3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.s3.Location = New System.Drawing.Point(618, 178)
        Me.s3.Name = "s3"
        Me.s3.Size = New System.Drawing.Size(199, 31)
        Me.s3.TabIndex = 8
        Me.s3.TabStop = True
        Me.s3.Text = "3- 'kCn vH;kl 3"
        '
        's2
        '
        Me.s2.AutoSize = True
        Me.s2.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.s2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.s2.Location = New System.Drawing.Point(618, 147)
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(199, 31)
        Me.s2.TabIndex = 7
        Me.s2.TabStop = True
        Me.s2.Text = "2- 'kCn vH;kl 2"
        '
        's1
        '
        Me.s1.AutoSize = True
        Me.s1.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.s1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.s1.Location = New System.Drawing.Point(618, 116)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(199, 31)
        Me.s1.TabIndex = 6
        Me.s1.TabStop = True
        Me.s1.Text = "1- 'kCn vH;kl 1"
        '
        'v5
        '
        Me.v5.AutoSize = True
        Me.v5.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.v5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.v5.Location = New System.Drawing.Point(255, 240)
        Me.v5.Name = "v5"
        Me.v5.Size = New System.Drawing.Size(191, 31)
        Me.v5.TabIndex = 4
        Me.v5.TabStop = True
        Me.v5.Text = "5- o.kZ vH;kl 5"
        '
        'v4
        '
        Me.v4.AutoSize = True
        Me.v4.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.v4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.v4.Location = New System.Drawing.Point(255, 209)
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(191, 31)
        Me.v4.TabIndex = 3
        Me.v4.TabStop = True
        Me.v4.Text = "4- o.kZ vH;kl 4"
        '
        'v3
        '
        Me.v3.AutoSize = True
        Me.v3.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.v3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.v3.Location = New System.Drawing.Point(255, 178)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(191, 31)
        Me.v3.TabIndex = 2
        Me.v3.TabStop = True
        Me.v3.Text = "3- o.kZ vH;kl 3"
        '
        'v2
        '
        Me.v2.AutoSize = True
        Me.v2.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.v2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.v2.Location = New System.Drawing.Point(255, 147)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(191, 31)
        Me.v2.TabIndex = 1
        Me.v2.TabStop = True
        Me.v2.Text = "2- o.kZ vH;kl 2"
        '
        'v1
        '
        Me.v1.AutoSize = True
        Me.v1.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.v1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.v1.Location = New System.Drawing.Point(255, 116)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(191, 31)
        Me.v1.TabIndex = 0
        Me.v1.TabStop = True
        Me.v1.Text = "1- o.kZ vH;kl 1"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.h12)
        Me.TabPage3.Controls.Add(Me.hi11)
        Me.TabPage3.Controls.Add(Me.hi10)
        Me.TabPage3.Controls.Add(Me.hi9)
        Me.TabPage3.Controls.Add(Me.hi8)
        Me.TabPage3.Controls.Add(Me.hi7)
        Me.TabPage3.Controls.Add(Me.hi6)
        Me.TabPage3.Controls.Add(Me.hi5)
        Me.TabPage3.Controls.Add(Me.hi4)
        Me.TabPage3.Controls.Add(Me.hi3)
        Me.TabPage3.Controls.Add(Me.hi2)
        Me.TabPage3.Controls.Add(Me.hi1)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.ch12)
        Me.TabPage3.Controls.Add(Me.ch11)
        Me.TabPage3.Controls.Add(Me.ch10)
        Me.TabPage3.Controls.Add(Me.ch9)
        Me.TabPage3.Controls.Add(Me.ch8)
        Me.TabPage3.Controls.Add(Me.ch7)
        Me.TabPage3.Controls.Add(Me.ch6)
        Me.TabPage3.Controls.Add(Me.ch5)
        Me.TabPage3.Controls.Add(Me.ch4)
        Me.TabPage3.Controls.Add(Me.ch3)
        Me.TabPage3.Controls.Add(Me.ch2)
        Me.TabPage3.Controls.Add(Me.ch1)
        Me.TabPage3.Font = New System.Drawing.Font("Kruti Dev 011", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.ImageIndex = 1
        Me.TabPage3.Location = New System.Drawing.Point(4, 32)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1125, 657)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "xfr ifj{k.k"
        '
        'h12
        '
        Me.h12.AutoSize = True
        Me.h12.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h12.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.h12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.h12.Location = New System.Drawing.Point(717, 393)
        Me.h12.Name = "h12"
        Me.h12.Size = New System.Drawing.Size(226, 31)
        Me.h12.TabIndex = 27
        Me.h12.TabStop = True
        Me.h12.Text = "24- xfr ifj{k.k 24"
        '
        'hi11
        '
        Me.hi11.AutoSize = True
        Me.hi11.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hi11.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.hi11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.hi11.Location = New System.Drawing.Point(717, 362)
        Me.hi11.Name = "hi11"
        Me.hi11.Size = New System.Drawing.Size(226, 31)
        Me.hi11.TabIndex = 26
        Me.hi11.TabStop = True
        Me.hi11.Text = "23- xfr ifj{k.k 23"
        '
        'hi10
        '
        Me.hi10.AutoSize = True
        Me.hi10.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hi10.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.hi10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.hi10.Location = New System.Drawing.Point(717, 331)
        Me.hi10.Name = "hi10"
        Me.hi10.Size = New System.Drawing.Size(226, 31)
        Me.hi10.TabIndex = 25
        Me.hi10.TabStop = True
        Me.hi10.Text = "22- xfr ifj{k.k 22"
        '
        'hi9
        '
        Me.hi9.AutoSize = True
        Me.hi9.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hi9.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.hi9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.hi9.Location = New System.Drawing.Point(717, 300)
        Me.hi9.Name = "hi9"
        Me.hi9.Size = New System.Drawing.Size(226, 31)
        Me.hi9.TabIndex = 24
        Me.hi9.TabStop = True
        Me.hi9.Text = "21- xfr ifj{k.k 21"
        '
        'hi8
        '
        Me.hi8.AutoSize = True
        Me.hi8.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hi8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.hi8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.hi8.Location = New System.Drawing.Point(717, 269)
        Me.hi8.Name = "hi8"
        Me.hi8.Size = New System.Drawing.Size(226, 31)
        Me.hi8.TabIndex = 23
        Me.hi8.TabStop = True
        Me.hi8.Text = "20- xfr ifj{k.k 20"
        '
        'hi7
        '
        Me.hi7.AutoSize = True
        Me.hi7.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hi7.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.hi7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.hi7.Location = New System.Drawing.Point(717, 238)
        Me.hi7.Name = "hi7"
        Me.hi7.Size = New System.Drawing.Size(226, 31)
        Me.hi7.TabIndex = 22
        Me.hi7.TabStop = True
        Me.hi7.Text = "19- xfr ifj{k.k 19"
        '
        'hi6
        '
        Me.hi6.AutoSize = True
        Me.hi6.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hi6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.hi6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.hi6.Location = New System.Drawing.Point(717, 207)
        Me.hi6.Name = "hi6"
        Me.hi6.Size = New System.Drawing.Size(226, 31)
        Me.hi6.TabIndex = 21
        Me.hi6.TabStop = True
        Me.hi6.Text = "18- xfr ifj{k.k 18"
        '
        'hi5
        '
        Me.hi5.AutoSize = True
        Me.hi5.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hi5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.hi5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.hi5.Location = New System.Drawing.Point(717, 176)
        Me.hi5.Name = "hi5"
        Me.hi5.Size = New System.Drawing.Size(226, 31)
        Me.hi5.TabIndex = 20
        Me.hi5.TabStop = True
        Me.hi5.Text = "17- xfr ifj{k.k 17"
        '
        'hi4
        '
        Me.hi4.AutoSize = True
        Me.hi4.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hi4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.hi4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.hi4.Location = New System.Drawing.Point(717, 145)
        Me.hi4.Name = "hi4"
        Me.hi4.Size = New System.Drawing.Size(226, 31)
        Me.hi4.TabIndex = 19
        Me.hi4.TabStop = True
        Me.hi4.Text = "16- xfr ifj{k.k 16"
        '
        'hi3
        '
        Me.hi3.AutoSize = True
        Me.hi3.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hi3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.hi3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.hi3.Location = New System.Drawing.Point(717, 114)
        Me.hi3.Name = "hi3"
        Me.hi3.Size = New System.Drawing.Size(226, 31)
        Me.hi3.TabIndex = 18
        Me.hi3.TabStop = True
        Me.hi3.Text = "15- xfr ifj{k.k 15"
        '
        'hi2
        '
        Me.hi2.AutoSize = True
        Me.hi2.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hi2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.hi2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.hi2.Location = New System.Drawing.Point(717, 83)
        Me.hi2.Name = "hi2"
        Me.hi2.Size = New System.Drawing.Size(226, 31)
        Me.hi2.TabIndex = 17
        Me.hi2.TabStop = True
        Me.hi2.Text = "14- xfr ifj{k.k 14"
        '
        'hi1
        '
        Me.hi1.AutoSize = True
        Me.hi1.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hi1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.hi1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.hi1.Location = New System.Drawing.Point(717, 52)
        Me.hi1.Name = "hi1"
        Me.hi1.Size = New System.Drawing.Size(226, 31)
        Me.hi1.TabIndex = 16
        Me.hi1.TabStop = True
        Me.hi1.Text = "13- xfr ifj{k.k 13"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(432, 542)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(218, 25)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Upload only .txt file"
        Me.Label4.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(404, 497)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(265, 42)
        Me.Button5.TabIndex = 14
        Me.Button5.Text = "Upload your exercise"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(508, 457)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 37)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "OR"
        Me.Label3.Visible = False
        '
        'ch12
        '
        Me.ch12.AutoSize = True
        Me.ch12.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch12.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch12.Location = New System.Drawing.Point(149, 391)
        Me.ch12.Name = "ch12"
        Me.ch12.Size = New System.Drawing.Size(226, 31)
        Me.ch12.TabIndex = 11
        Me.ch12.TabStop = True
        Me.ch12.Text = "12- xfr ifj{k.k 12"
        '
        'ch11
        '
        Me.ch11.AutoSize = True
        Me.ch11.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch11.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch11.Location = New System.Drawing.Point(149, 360)
        Me.ch11.Name = "ch11"
        Me.ch11.Size = New System.Drawing.Size(226, 31)
        Me.ch11.TabIndex = 10
        Me.ch11.TabStop = True
        Me.ch11.Text = "11- xfr ifj{k.k 11"
        '
        'ch10
        '
        Me.ch10.AutoSize = True
        Me.ch10.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch10.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch10.Location = New System.Drawing.Point(149, 329)
        Me.ch10.Name = "ch10"
        Me.ch10.Size = New System.Drawing.Size(226, 31)
        Me.ch10.TabIndex = 9
        Me.ch10.TabStop = True
        Me.ch10.Text = "10- xfr ifj{k.k 10"
        '
        'ch9
        '
        Me.ch9.AutoSize = True
        Me.ch9.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch9.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch9.Location = New System.Drawing.Point(149, 298)
        Me.ch9.Name = "ch9"
        Me.ch9.Size = New System.Drawing.Size(200, 31)
        Me.ch9.TabIndex = 8
        Me.ch9.TabStop = True
        Me.ch9.Text = "9- xfr ifj{k.k 9"
        '
        'ch8
        '
        Me.ch8.AutoSize = True
        Me.ch8.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch8.Location = New System.Drawing.Point(149, 267)
        Me.ch8.Name = "ch8"
        Me.ch8.Size = New System.Drawing.Size(200, 31)
        Me.ch8.TabIndex = 7
        Me.ch8.TabStop = True
        Me.ch8.Text = "8- xfr ifj{k.k 8"
        '
        'ch7
        '
        Me.ch7.AutoSize = True
        Me.ch7.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch7.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch7.Location = New System.Drawing.Point(149, 236)
        Me.ch7.Name = "ch7"
        Me.ch7.Size = New System.Drawing.Size(200, 31)
        Me.ch7.TabIndex = 6
        Me.ch7.TabStop = True
        Me.ch7.Text = "7- xfr ifj{k.k 7"
        '
        'ch6
        '
        Me.ch6.AutoSize = True
        Me.ch6.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch6.Location = New System.Drawing.Point(149, 205)
        Me.ch6.Name = "ch6"
        Me.ch6.Size = New System.Drawing.Size(200, 31)
        Me.ch6.TabIndex = 5
        Me.ch6.TabStop = True
        Me.ch6.Text = "6- xfr ifj{k.k 6"
        '
        'ch5
        '
        Me.ch5.AutoSize = True
        Me.ch5.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch5.Location = New System.Drawing.Point(149, 174)
        Me.ch5.Name = "ch5"
        Me.ch5.Size = New System.Drawing.Size(200, 31)
        Me.ch5.TabIndex = 4
        Me.ch5.TabStop = True
        Me.ch5.Text = "5- xfr ifj{k.k 5"
        '
        'ch4
        '
        Me.ch4.AutoSize = True
        Me.ch4.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch4.Location = New System.Drawing.Point(149, 143)
        Me.ch4.Name = "ch4"
        Me.ch4.Size = New System.Drawing.Size(200, 31)
        Me.ch4.TabIndex = 3
        Me.ch4.TabStop = True
        Me.ch4.Text = "4- xfr ifj{k.k 4"
        '
        'ch3
        '
        Me.ch3.AutoSize = True
        Me.ch3.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch3.Location = New System.Drawing.Point(149, 115)
        Me.ch3.Name = "ch3"
        Me.ch3.Size = New System.Drawing.Size(200, 31)
        Me.ch3.TabIndex = 2
        Me.ch3.TabStop = True
        Me.ch3.Text = "3- xfr ifj{k.k 3"
        '
        'ch2
        '
        Me.ch2.AutoSize = True
        Me.ch2.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch2.Location = New System.Drawing.Point(149, 84)
        Me.ch2.Name = "ch2"
        Me.ch2.Size = New System.Drawing.Size(200, 31)
        Me.ch2.TabIndex = 1
        Me.ch2.TabStop = True
        Me.ch2.Text = "2- xfr ifj{k.k 2"
        '
        'ch1
        '
        Me.ch1.AutoSize = True
        Me.ch1.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch1.Location = New System.Drawing.Point(149, 52)
        Me.ch1.Name = "ch1"
        Me.ch1.Size = New System.Drawing.Size(200, 31)
        Me.ch1.TabIndex = 0
        Me.ch1.TabStop = True
        Me.ch1.Text = "1- xfr ifj{k.k 1"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Label7)
        Me.TabPage6.Controls.Add(Me.Button6)
        Me.TabPage6.Controls.Add(Me.Label8)
        Me.TabPage6.Controls.Add(Me.Panel1)
        Me.TabPage6.Controls.Add(Me.Label6)
        Me.TabPage6.Controls.Add(Me.Label5)
        Me.TabPage6.Controls.Add(Me.ComboBox1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 32)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1125, 657)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "ijh{kk"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(437, 542)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(218, 25)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "Upload only .txt file"
        Me.Label7.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(414, 496)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(266, 43)
        Me.Button6.TabIndex = 57
        Me.Button6.Text = "Upload your exercise"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(530, 456)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 31)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "Or"
        Me.Label8.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.LinkLabel3)
        Me.Panel1.Controls.Add(Me.LinkLabel4)
        Me.Panel1.Controls.Add(Me.LinkLabel5)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.LinkLabel6)
        Me.Panel1.Controls.Add(Me.LinkLabel7)
        Me.Panel1.Controls.Add(Me.LinkLabel8)
        Me.Panel1.Controls.Add(Me.LinkLabel9)
        Me.Panel1.Controls.Add(Me.LinkLabel10)
        Me.Panel1.Controls.Add(Me.LinkLabel11)
        Me.Panel1.Controls.Add(Me.LinkLabel12)
        Me.Panel1.Controls.Add(Me.LinkLabel13)
        Me.Panel1.Controls.Add(Me.LinkLabel14)
        Me.Panel1.Controls.Add(Me.LinkLabel15)
        Me.Panel1.Controls.Add(Me.LinkLabel16)
        Me.Panel1.Controls.Add(Me.LinkLabel17)
        Me.Panel1.Controls.Add(Me.LinkLabel18)
        Me.Panel1.Controls.Add(Me.LinkLabel19)
        Me.Panel1.Controls.Add(Me.LinkLabel20)
        Me.Panel1.Controls.Add(Me.LinkLabel21)
        Me.Panel1.Controls.Add(Me.LinkLabel22)
        Me.Panel1.Controls.Add(Me.LinkLabel23)
        Me.Panel1.Controls.Add(Me.LinkLabel24)
        Me.Panel1.Location = New System.Drawing.Point(266, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(565, 400)
        Me.Panel1.TabIndex = 55
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel2.Location = New System.Drawing.Point(330, 311)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel2.TabIndex = 50
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "23- xfr ifj{k.k 23"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel3.Location = New System.Drawing.Point(330, 280)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel3.TabIndex = 49
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "22- xfr ifj{k.k 22"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel4.Location = New System.Drawing.Point(330, 249)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel4.TabIndex = 48
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "21- xfr ifj{k.k 21"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel5.Location = New System.Drawing.Point(330, 218)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel5.TabIndex = 47
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "20- xfr ifj{k.k 20"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(330, 342)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel1.TabIndex = 51
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "24- xfr ifj{k.k 24"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel6.Location = New System.Drawing.Point(330, 187)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel6.TabIndex = 46
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "19- xfr ifj{k.k 19"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel7.Location = New System.Drawing.Point(330, 156)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel7.TabIndex = 45
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "18- xfr ifj{k.k 18"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel8.Location = New System.Drawing.Point(330, 125)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel8.TabIndex = 44
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "17- xfr ifj{k.k 17"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel9.Location = New System.Drawing.Point(330, 94)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel9.TabIndex = 43
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "16- xfr ifj{k.k 16"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel10.Location = New System.Drawing.Point(330, 63)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel10.TabIndex = 42
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "15- xfr ifj{k.k 15"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel11.Location = New System.Drawing.Point(330, 32)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel11.TabIndex = 41
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "14- xfr ifj{k.k 14"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel12.Location = New System.Drawing.Point(330, 1)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel12.TabIndex = 40
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "13- xfr ifj{k.k 13"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel13.Location = New System.Drawing.Point(10, 339)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel13.TabIndex = 39
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "12- xfr ifj{k.k 12"
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel14.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel14.Location = New System.Drawing.Point(10, 308)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel14.TabIndex = 38
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "11- xfr ifj{k.k 11"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel15.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel15.Location = New System.Drawing.Point(10, 277)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(226, 31)
        Me.LinkLabel15.TabIndex = 37
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "10- xfr ifj{k.k 10"
        '
        'LinkLabel16
        '
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel16.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel16.Location = New System.Drawing.Point(10, 246)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(200, 31)
        Me.LinkLabel16.TabIndex = 36
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "9- xfr ifj{k.k 9"
        '
        'LinkLabel17
        '
        Me.LinkLabel17.AutoSize = True
        Me.LinkLabel17.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel17.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel17.Location = New System.Drawing.Point(10, 215)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(200, 31)
        Me.LinkLabel17.TabIndex = 35
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "8- xfr ifj{k.k 8"
        '
        'LinkLabel18
        '
        Me.LinkLabel18.AutoSize = True
        Me.LinkLabel18.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel18.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel18.Location = New System.Drawing.Point(10, 184)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(200, 31)
        Me.LinkLabel18.TabIndex = 34
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "7- xfr ifj{k.k 7"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.AutoSize = True
        Me.LinkLabel19.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel19.Location = New System.Drawing.Point(10, 153)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(200, 31)
        Me.LinkLabel19.TabIndex = 33
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "6- xfr ifj{k.k 6"
        '
        'LinkLabel20
        '
        Me.LinkLabel20.AutoSize = True
        Me.LinkLabel20.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel20.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel20.Location = New System.Drawing.Point(10, 122)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(200, 31)
        Me.LinkLabel20.TabIndex = 32
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "5- xfr ifj{k.k 5"
        '
        'LinkLabel21
        '
        Me.LinkLabel21.AutoSize = True
        Me.LinkLabel21.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel21.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel21.Location = New System.Drawing.Point(10, 91)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(200, 31)
        Me.LinkLabel21.TabIndex = 31
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "4- xfr ifj{k.k 4"
        '
        'LinkLabel22
        '
        Me.LinkLabel22.AutoSize = True
        Me.LinkLabel22.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel22.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel22.Location = New System.Drawing.Point(10, 63)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(200, 31)
        Me.LinkLabel22.TabIndex = 30
        Me.LinkLabel22.TabStop = True
        Me.LinkLabel22.Text = "3- xfr ifj{k.k 3"
        '
        'LinkLabel23
        '
        Me.LinkLabel23.AutoSize = True
        Me.LinkLabel23.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel23.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel23.Location = New System.Drawing.Point(10, 32)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(200, 31)
        Me.LinkLabel23.TabIndex = 29
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "2- xfr ifj{k.k 2"
        '
        'LinkLabel24
        '
        Me.LinkLabel24.AutoSize = True
        Me.LinkLabel24.Font = New System.Drawing.Font("Kruti Dev 011", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel24.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel24.Location = New System.Drawing.Point(10, 1)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(200, 31)
        Me.LinkLabel24.TabIndex = 28
        Me.LinkLabel24.TabStop = True
        Me.LinkLabel24.Text = "1- xfr ifj{k.k 1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Kruti Dev 011", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(624, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 29)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "feuV"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Kruti Dev 011", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(415, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 29)
        Me.Label5.TabIndex = 53
        Me.Label5.Text = "le;"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox1.Location = New System.Drawing.Point(480, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(138, 28)
        Me.ComboBox1.TabIndex = 52
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.Button3)
        Me.TabPage5.ImageIndex = 1
        Me.TabPage5.Location = New System.Drawing.Point(4, 32)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1125, 657)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "vaxzsth esa Vkbi djs"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(458, 293)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(195, 71)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Switch to English Typing "
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "dot.png")
        Me.ImageList1.Images.SetKeyName(1, "tr.png")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1276, 29)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(54, 25)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'Form4
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources._887241_simple_blue_wallpaper
        Me.ClientSize = New System.Drawing.Size(1276, 998)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form4"
        Me.Text = "Instruction & Excercises"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
