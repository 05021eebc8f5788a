Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Lession4 = New System.Windows.Forms.TabPage()
        Me.ch24 = New System.Windows.Forms.LinkLabel()
        Me.ch23 = New System.Windows.Forms.LinkLabel()
        Me.ch22 = New System.Windows.Forms.LinkLabel()
        Me.ch21 = New System.Windows.Forms.LinkLabel()
        Me.ch20 = New System.Windows.Forms.LinkLabel()
        Me.ch19 = New System.Windows.Forms.LinkLabel()
        Me.ch18 = New System.Windows.Forms.LinkLabel()
        Me.ch17 = New System.Windows.Forms.LinkLabel()
        Me.ch16 = New System.Windows.Forms.LinkLabel()
        Me.ch15 = New System.Windows.Forms.LinkLabel()
        Me.ch14 = New System.Windows.Forms.LinkLabel()
        Me.ch13 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me._12 = New System.Windows.Forms.LinkLabel()
        Me._11 = New System.Windows.Forms.LinkLabel()
        Me._9 = New System.Windows.Forms.LinkLabel()
        Me._10 = New System.Windows.Forms.LinkLabel()
        Me._8 = New System.Windows.Forms.LinkLabel()
        Me._7 = New System.Windows.Forms.LinkLabel()
        Me._6 = New System.Windows.Forms.LinkLabel()
        Me._5Romeo___Juliet_Act_1__Scene_1 = New System.Windows.Forms.LinkLabel()
        Me._4The_Devil_in_the_Belfry = New System.Windows.Forms.LinkLabel()
        Me._3Babes_in_the_Jungle = New System.Windows.Forms.LinkLabel()
        Me._2The_Childs_Story = New System.Windows.Forms.LinkLabel()
        Me._1The_Californians_Tale = New System.Windows.Forms.LinkLabel()
        Me.Lession3 = New System.Windows.Forms.TabPage()
        Me._5advance_wrap_up = New System.Windows.Forms.LinkLabel()
        Me._4accuracy_drills = New System.Windows.Forms.LinkLabel()
        Me._3symbol_and_advance_punctuation = New System.Windows.Forms.LinkLabel()
        Me._2skil_builder = New System.Windows.Forms.LinkLabel()
        Me._1keyboard_quaderents = New System.Windows.Forms.LinkLabel()
        Me.Lession2 = New System.Windows.Forms.TabPage()
        Me._9intermediate_wrap_up = New System.Windows.Forms.LinkLabel()
        Me._8speed_drills = New System.Windows.Forms.LinkLabel()
        Me._7numbers_letters_numbers = New System.Windows.Forms.LinkLabel()
        Me._6most_common_english_word = New System.Windows.Forms.LinkLabel()
        Me._5basic_punctuation = New System.Windows.Forms.LinkLabel()
        Me._4learn_to_burst_capital_word = New System.Windows.Forms.LinkLabel()
        Me._3learn_to_burst_a_capital_letter = New System.Windows.Forms.LinkLabel()
        Me._2alphabet_soup_N_Z_ = New System.Windows.Forms.LinkLabel()
        Me._1alphabet_soup_A_M_ = New System.Windows.Forms.LinkLabel()
        Me.lession1 = New System.Windows.Forms.TabPage()
        Me._9begineer_wrap_up = New System.Windows.Forms.LinkLabel()
        Me._8easy_bottom_row_words = New System.Windows.Forms.LinkLabel()
        Me._7easy_top_row_words = New System.Windows.Forms.LinkLabel()
        Me._6easy_home__row_words = New System.Windows.Forms.LinkLabel()
        Me._5venturing_out = New System.Windows.Forms.LinkLabel()
        Me._4home_row_and_beyond = New System.Windows.Forms.LinkLabel()
        Me._3the_bottom_row_key = New System.Windows.Forms.LinkLabel()
        Me._2the_top_row_keys = New System.Windows.Forms.LinkLabel()
        Me._1the_home_row_keys = New System.Windows.Forms.LinkLabel()
        Me.lession5 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lession6 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Lession4.SuspendLayout()
        Me.Lession3.SuspendLayout()
        Me.Lession2.SuspendLayout()
        Me.lession1.SuspendLayout()
        Me.lession5.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.lession6.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "dot.png")
        '
        'Timer1
        '
        '
        'Lession4
        '
        Me.Lession4.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.Lession4.Controls.Add(Me.ch24)
        Me.Lession4.Controls.Add(Me.ch23)
        Me.Lession4.Controls.Add(Me.ch22)
        Me.Lession4.Controls.Add(Me.ch21)
        Me.Lession4.Controls.Add(Me.ch20)
        Me.Lession4.Controls.Add(Me.ch19)
        Me.Lession4.Controls.Add(Me.ch18)
        Me.Lession4.Controls.Add(Me.ch17)
        Me.Lession4.Controls.Add(Me.ch16)
        Me.Lession4.Controls.Add(Me.ch15)
        Me.Lession4.Controls.Add(Me.ch14)
        Me.Lession4.Controls.Add(Me.ch13)
        Me.Lession4.Controls.Add(Me.Label3)
        Me.Lession4.Controls.Add(Me.Label2)
        Me.Lession4.Controls.Add(Me.Button4)
        Me.Lession4.Controls.Add(Me._12)
        Me.Lession4.Controls.Add(Me._11)
        Me.Lession4.Controls.Add(Me._9)
        Me.Lession4.Controls.Add(Me._10)
        Me.Lession4.Controls.Add(Me._8)
        Me.Lession4.Controls.Add(Me._7)
        Me.Lession4.Controls.Add(Me._6)
        Me.Lession4.Controls.Add(Me._5Romeo___Juliet_Act_1__Scene_1)
        Me.Lession4.Controls.Add(Me._4The_Devil_in_the_Belfry)
        Me.Lession4.Controls.Add(Me._3Babes_in_the_Jungle)
        Me.Lession4.Controls.Add(Me._2The_Childs_Story)
        Me.Lession4.Controls.Add(Me._1The_Californians_Tale)
        Me.Lession4.ImageIndex = 0
        Me.Lession4.Location = New System.Drawing.Point(4, 32)
        Me.Lession4.Name = "Lession4"
        Me.Lession4.Padding = New System.Windows.Forms.Padding(3)
        Me.Lession4.Size = New System.Drawing.Size(1161, 680)
        Me.Lession4.TabIndex = 3
        Me.Lession4.Text = "Test Typing Speed"
        '
        'ch24
        '
        Me.ch24.AutoSize = True
        Me.ch24.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch24.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch24.Location = New System.Drawing.Point(764, 437)
        Me.ch24.Name = "ch24"
        Me.ch24.Size = New System.Drawing.Size(209, 26)
        Me.ch24.TabIndex = 27
        Me.ch24.TabStop = True
        Me.ch24.Text = "24. Kuala Lumpur"
        '
        'ch23
        '
        Me.ch23.AutoSize = True
        Me.ch23.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch23.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch23.Location = New System.Drawing.Point(764, 402)
        Me.ch23.Name = "ch23"
        Me.ch23.Size = New System.Drawing.Size(237, 26)
        Me.ch23.TabIndex = 26
        Me.ch23.TabStop = True
        Me.ch23.Text = "23. Western experts"
        '
        'ch22
        '
        Me.ch22.AutoSize = True
        Me.ch22.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch22.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch22.Location = New System.Drawing.Point(764, 366)
        Me.ch22.Name = "ch22"
        Me.ch22.Size = New System.Drawing.Size(285, 26)
        Me.ch22.TabIndex = 25
        Me.ch22.TabStop = True
        Me.ch22.Text = "22. Capricious politicians"
        '
        'ch21
        '
        Me.ch21.AutoSize = True
        Me.ch21.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch21.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch21.Location = New System.Drawing.Point(764, 331)
        Me.ch21.Name = "ch21"
        Me.ch21.Size = New System.Drawing.Size(418, 26)
        Me.ch21.TabIndex = 24
        Me.ch21.TabStop = True
        Me.ch21.Text = "21. Anthem for the general elections"
        '
        'ch20
        '
        Me.ch20.AutoSize = True
        Me.ch20.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch20.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch20.Location = New System.Drawing.Point(764, 296)
        Me.ch20.Name = "ch20"
        Me.ch20.Size = New System.Drawing.Size(341, 26)
        Me.ch20.TabIndex = 23
        Me.ch20.TabStop = True
        Me.ch20.Text = "20. Anti-Congressism in India"
        '
        'ch19
        '
        Me.ch19.AutoSize = True
        Me.ch19.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch19.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch19.Location = New System.Drawing.Point(764, 261)
        Me.ch19.Name = "ch19"
        Me.ch19.Size = New System.Drawing.Size(285, 26)
        Me.ch19.TabIndex = 22
        Me.ch19.TabStop = True
        Me.ch19.Text = "19. Jayalalithaa Jayaram"
        '
        'ch18
        '
        Me.ch18.AutoSize = True
        Me.ch18.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch18.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch18.Location = New System.Drawing.Point(764, 226)
        Me.ch18.Name = "ch18"
        Me.ch18.Size = New System.Drawing.Size(117, 26)
        Me.ch18.TabIndex = 21
        Me.ch18.TabStop = True
        Me.ch18.Text = "18. Votes"
        '
        'ch17
        '
        Me.ch17.AutoSize = True
        Me.ch17.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch17.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch17.Location = New System.Drawing.Point(764, 191)
        Me.ch17.Name = "ch17"
        Me.ch17.Size = New System.Drawing.Size(268, 26)
        Me.ch17.TabIndex = 20
        Me.ch17.TabStop = True
        Me.ch17.Text = "17. Two of the Ladders"
        '
        'ch16
        '
        Me.ch16.AutoSize = True
        Me.ch16.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch16.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch16.Location = New System.Drawing.Point(764, 156)
        Me.ch16.Name = "ch16"
        Me.ch16.Size = New System.Drawing.Size(297, 26)
        Me.ch16.TabIndex = 19
        Me.ch16.TabStop = True
        Me.ch16.Text = "16. Noemi Alvarez Quillay"
        '
        'ch15
        '
        Me.ch15.AutoSize = True
        Me.ch15.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch15.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch15.Location = New System.Drawing.Point(764, 121)
        Me.ch15.Name = "ch15"
        Me.ch15.Size = New System.Drawing.Size(200, 26)
        Me.ch15.TabIndex = 18
        Me.ch15.TabStop = True
        Me.ch15.Text = "15. Lee Jun-seok"
        '
        'ch14
        '
        Me.ch14.AutoSize = True
        Me.ch14.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch14.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch14.Location = New System.Drawing.Point(764, 85)
        Me.ch14.Name = "ch14"
        Me.ch14.Size = New System.Drawing.Size(189, 26)
        Me.ch14.TabIndex = 17
        Me.ch14.TabStop = True
        Me.ch14.Text = "14. Daily Attack"
        '
        'ch13
        '
        Me.ch13.AutoSize = True
        Me.ch13.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch13.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ch13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ch13.Location = New System.Drawing.Point(764, 50)
        Me.ch13.Name = "ch13"
        Me.ch13.Size = New System.Drawing.Size(163, 26)
        Me.ch13.TabIndex = 16
        Me.ch13.TabStop = True
        Me.ch13.Text = "13. Mr. Singh"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(574, 593)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 20)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Upload only .txt files"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(616, 509)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 37)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "OR"
        Me.Label2.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(515, 549)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(270, 41)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "Upload your exercise"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        '_12
        '
        Me._12.AutoSize = True
        Me._12.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._12.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._12.Location = New System.Drawing.Point(89, 439)
        Me._12.Name = "_12"
        Me._12.Size = New System.Drawing.Size(374, 26)
        Me._12.TabIndex = 12
        Me._12.TabStop = True
        Me._12.Text = "12. The wise teacher and the jar"
        '
        '_11
        '
        Me._11.AutoSize = True
        Me._11.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._11.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._11.Location = New System.Drawing.Point(89, 404)
        Me._11.Name = "_11"
        Me._11.Size = New System.Drawing.Size(318, 26)
        Me._11.TabIndex = 10
        Me._11.TabStop = True
        Me._11.Text = "11. The secret of happiness"
        '
        '_9
        '
        Me._9.AutoSize = True
        Me._9.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._9.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._9.Location = New System.Drawing.Point(89, 334)
        Me._9.Name = "_9"
        Me._9.Size = New System.Drawing.Size(214, 26)
        Me._9.TabIndex = 9
        Me._9.TabStop = True
        Me._9.Text = "9. The three races"
        '
        '_10
        '
        Me._10.AutoSize = True
        Me._10.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._10.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._10.Location = New System.Drawing.Point(89, 369)
        Me._10.Name = "_10"
        Me._10.Size = New System.Drawing.Size(507, 26)
        Me._10.TabIndex = 8
        Me._10.TabStop = True
        Me._10.Text = "10. The carrot, the egg, and the coffee bean"
        '
        '_8
        '
        Me._8.AutoSize = True
        Me._8.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._8.Location = New System.Drawing.Point(89, 299)
        Me._8.Name = "_8"
        Me._8.Size = New System.Drawing.Size(328, 26)
        Me._8.TabIndex = 7
        Me._8.TabStop = True
        Me._8.Text = "8. King Arthur and the witch"
        '
        '_7
        '
        Me._7.AutoSize = True
        Me._7.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._7.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._7.Location = New System.Drawing.Point(89, 262)
        Me._7.Name = "_7"
        Me._7.Size = New System.Drawing.Size(244, 26)
        Me._7.TabIndex = 6
        Me._7.TabStop = True
        Me._7.Text = "7. Everyone can play"
        '
        '_6
        '
        Me._6.AutoSize = True
        Me._6.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._6.Location = New System.Drawing.Point(89, 226)
        Me._6.Name = "_6"
        Me._6.Size = New System.Drawing.Size(216, 26)
        Me._6.TabIndex = 5
        Me._6.TabStop = True
        Me._6.Text = "6. The mouse trap"
        '
        '_5Romeo___Juliet_Act_1__Scene_1
        '
        Me._5Romeo___Juliet_Act_1__Scene_1.AutoSize = True
        Me._5Romeo___Juliet_Act_1__Scene_1.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._5Romeo___Juliet_Act_1__Scene_1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._5Romeo___Juliet_Act_1__Scene_1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._5Romeo___Juliet_Act_1__Scene_1.Location = New System.Drawing.Point(89, 191)
        Me._5Romeo___Juliet_Act_1__Scene_1.Name = "_5Romeo___Juliet_Act_1__Scene_1"
        Me._5Romeo___Juliet_Act_1__Scene_1.Size = New System.Drawing.Size(121, 26)
        Me._5Romeo___Juliet_Act_1__Scene_1.TabIndex = 4
        Me._5Romeo___Juliet_Act_1__Scene_1.TabStop = True
        Me._5Romeo___Juliet_Act_1__Scene_1.Text = "5. Rafting"
        '
        '_4The_Devil_in_the_Belfry
        '
        Me._4The_Devil_in_the_Belfry.AutoSize = True
        Me._4The_Devil_in_the_Belfry.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._4The_Devil_in_the_Belfry.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._4The_Devil_in_the_Belfry.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._4The_Devil_in_the_Belfry.Location = New System.Drawing.Point(89, 156)
        Me._4The_Devil_in_the_Belfry.Name = "_4The_Devil_in_the_Belfry"
        Me._4The_Devil_in_the_Belfry.Size = New System.Drawing.Size(271, 26)
        Me._4The_Devil_in_the_Belfry.TabIndex = 3
        Me._4The_Devil_in_the_Belfry.TabStop = True
        Me._4The_Devil_in_the_Belfry.Text = "4. The American dream"
        '
        '_3Babes_in_the_Jungle
        '
        Me._3Babes_in_the_Jungle.AutoSize = True
        Me._3Babes_in_the_Jungle.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._3Babes_in_the_Jungle.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._3Babes_in_the_Jungle.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._3Babes_in_the_Jungle.Location = New System.Drawing.Point(89, 121)
        Me._3Babes_in_the_Jungle.Name = "_3Babes_in_the_Jungle"
        Me._3Babes_in_the_Jungle.Size = New System.Drawing.Size(262, 26)
        Me._3Babes_in_the_Jungle.TabIndex = 2
        Me._3Babes_in_the_Jungle.TabStop = True
        Me._3Babes_in_the_Jungle.Text = "3. A story for Passover"
        '
        '_2The_Childs_Story
        '
        Me._2The_Childs_Story.AutoSize = True
        Me._2The_Childs_Story.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._2The_Childs_Story.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._2The_Childs_Story.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._2The_Childs_Story.Location = New System.Drawing.Point(89, 85)
        Me._2The_Childs_Story.Name = "_2The_Childs_Story"
        Me._2The_Childs_Story.Size = New System.Drawing.Size(251, 26)
        Me._2The_Childs_Story.TabIndex = 1
        Me._2The_Childs_Story.TabStop = True
        Me._2The_Childs_Story.Text = "2. The tiger's whisker"
        '
        '_1The_Californians_Tale
        '
        Me._1The_Californians_Tale.AutoSize = True
        Me._1The_Californians_Tale.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._1The_Californians_Tale.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._1The_Californians_Tale.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._1The_Californians_Tale.Location = New System.Drawing.Point(89, 50)
        Me._1The_Californians_Tale.Name = "_1The_Californians_Tale"
        Me._1The_Californians_Tale.Size = New System.Drawing.Size(322, 26)
        Me._1The_Californians_Tale.TabIndex = 0
        Me._1The_Californians_Tale.TabStop = True
        Me._1The_Californians_Tale.Text = "1. The two hospital patients"
        '
        'Lession3
        '
        Me.Lession3.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.Lession3.Controls.Add(Me._5advance_wrap_up)
        Me.Lession3.Controls.Add(Me._4accuracy_drills)
        Me.Lession3.Controls.Add(Me._3symbol_and_advance_punctuation)
        Me.Lession3.Controls.Add(Me._2skil_builder)
        Me.Lession3.Controls.Add(Me._1keyboard_quaderents)
        Me.Lession3.ImageIndex = 0
        Me.Lession3.Location = New System.Drawing.Point(4, 32)
        Me.Lession3.Name = "Lession3"
        Me.Lession3.Padding = New System.Windows.Forms.Padding(3)
        Me.Lession3.Size = New System.Drawing.Size(1161, 680)
        Me.Lession3.TabIndex = 2
        Me.Lession3.Text = "Advance"
        '
        '_5advance_wrap_up
        '
        Me._5advance_wrap_up.AutoSize = True
        Me._5advance_wrap_up.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._5advance_wrap_up.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._5advance_wrap_up.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._5advance_wrap_up.Location = New System.Drawing.Point(88, 193)
        Me._5advance_wrap_up.Name = "_5advance_wrap_up"
        Me._5advance_wrap_up.Size = New System.Drawing.Size(239, 26)
        Me._5advance_wrap_up.TabIndex = 4
        Me._5advance_wrap_up.TabStop = True
        Me._5advance_wrap_up.Text = "5. Advance Wrap Up"
        '
        '_4accuracy_drills
        '
        Me._4accuracy_drills.AutoSize = True
        Me._4accuracy_drills.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._4accuracy_drills.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._4accuracy_drills.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._4accuracy_drills.Location = New System.Drawing.Point(89, 157)
        Me._4accuracy_drills.Name = "_4accuracy_drills"
        Me._4accuracy_drills.Size = New System.Drawing.Size(202, 26)
        Me._4accuracy_drills.TabIndex = 3
        Me._4accuracy_drills.TabStop = True
        Me._4accuracy_drills.Text = "4. Accuracy Drills"
        '
        '_3symbol_and_advance_punctuation
        '
        Me._3symbol_and_advance_punctuation.AutoSize = True
        Me._3symbol_and_advance_punctuation.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._3symbol_and_advance_punctuation.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._3symbol_and_advance_punctuation.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._3symbol_and_advance_punctuation.Location = New System.Drawing.Point(88, 122)
        Me._3symbol_and_advance_punctuation.Name = "_3symbol_and_advance_punctuation"
        Me._3symbol_and_advance_punctuation.Size = New System.Drawing.Size(422, 26)
        Me._3symbol_and_advance_punctuation.TabIndex = 2
        Me._3symbol_and_advance_punctuation.TabStop = True
        Me._3symbol_and_advance_punctuation.Text = "3. Symbol And Advance  Punctuation"
        '
        '_2skil_builder
        '
        Me._2skil_builder.AutoSize = True
        Me._2skil_builder.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._2skil_builder.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._2skil_builder.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._2skil_builder.Location = New System.Drawing.Point(88, 87)
        Me._2skil_builder.Name = "_2skil_builder"
        Me._2skil_builder.Size = New System.Drawing.Size(236, 26)
        Me._2skil_builder.TabIndex = 1
        Me._2skil_builder.TabStop = True
        Me._2skil_builder.Text = "2. Skill Builder Drills"
        '
        '_1keyboard_quaderents
        '
        Me._1keyboard_quaderents.AutoSize = True
        Me._1keyboard_quaderents.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._1keyboard_quaderents.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._1keyboard_quaderents.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._1keyboard_quaderents.Location = New System.Drawing.Point(88, 51)
        Me._1keyboard_quaderents.Name = "_1keyboard_quaderents"
        Me._1keyboard_quaderents.Size = New System.Drawing.Size(268, 26)
        Me._1keyboard_quaderents.TabIndex = 0
        Me._1keyboard_quaderents.TabStop = True
        Me._1keyboard_quaderents.Text = "1. Keyboard Quadrants"
        '
        'Lession2
        '
        Me.Lession2.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.Lession2.Controls.Add(Me._9intermediate_wrap_up)
        Me.Lession2.Controls.Add(Me._8speed_drills)
        Me.Lession2.Controls.Add(Me._7numbers_letters_numbers)
        Me.Lession2.Controls.Add(Me._6most_common_english_word)
        Me.Lession2.Controls.Add(Me._5basic_punctuation)
        Me.Lession2.Controls.Add(Me._4learn_to_burst_capital_word)
        Me.Lession2.Controls.Add(Me._3learn_to_burst_a_capital_letter)
        Me.Lession2.Controls.Add(Me._2alphabet_soup_N_Z_)
        Me.Lession2.Controls.Add(Me._1alphabet_soup_A_M_)
        Me.Lession2.ImageIndex = 0
        Me.Lession2.Location = New System.Drawing.Point(4, 32)
        Me.Lession2.Name = "Lession2"
        Me.Lession2.Padding = New System.Windows.Forms.Padding(3)
        Me.Lession2.Size = New System.Drawing.Size(1161, 680)
        Me.Lession2.TabIndex = 1
        Me.Lession2.Text = "Intermediate"
        '
        '_9intermediate_wrap_up
        '
        Me._9intermediate_wrap_up.AutoSize = True
        Me._9intermediate_wrap_up.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._9intermediate_wrap_up.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._9intermediate_wrap_up.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._9intermediate_wrap_up.Location = New System.Drawing.Point(86, 344)
        Me._9intermediate_wrap_up.Name = "_9intermediate_wrap_up"
        Me._9intermediate_wrap_up.Size = New System.Drawing.Size(290, 26)
        Me._9intermediate_wrap_up.TabIndex = 8
        Me._9intermediate_wrap_up.TabStop = True
        Me._9intermediate_wrap_up.Text = "9. Intermediate Wrap Up"
        '
        '_8speed_drills
        '
        Me._8speed_drills.AutoSize = True
        Me._8speed_drills.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._8speed_drills.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._8speed_drills.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._8speed_drills.Location = New System.Drawing.Point(88, 309)
        Me._8speed_drills.Name = "_8speed_drills"
        Me._8speed_drills.Size = New System.Drawing.Size(174, 26)
        Me._8speed_drills.TabIndex = 7
        Me._8speed_drills.TabStop = True
        Me._8speed_drills.Text = "8. Speed Drills"
        '
        '_7numbers_letters_numbers
        '
        Me._7numbers_letters_numbers.AutoSize = True
        Me._7numbers_letters_numbers.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._7numbers_letters_numbers.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._7numbers_letters_numbers.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._7numbers_letters_numbers.Location = New System.Drawing.Point(88, 274)
        Me._7numbers_letters_numbers.Name = "_7numbers_letters_numbers"
        Me._7numbers_letters_numbers.Size = New System.Drawing.Size(330, 26)
        Me._7numbers_letters_numbers.TabIndex = 6
        Me._7numbers_letters_numbers.TabStop = True
        Me._7numbers_letters_numbers.Text = "7. Numbers Letters Numbers"
        '
        '_6most_common_english_word
        '
        Me._6most_common_english_word.AutoSize = True
        Me._6most_common_english_word.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._6most_common_english_word.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._6most_common_english_word.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._6most_common_english_word.Location = New System.Drawing.Point(86, 232)
        Me._6most_common_english_word.Name = "_6most_common_english_word"
        Me._6most_common_english_word.Size = New System.Drawing.Size(363, 26)
        Me._6most_common_english_word.TabIndex = 5
        Me._6most_common_english_word.TabStop = True
        Me._6most_common_english_word.Text = "6. Most Common English Words"
        '
        '_5basic_punctuation
        '
        Me._5basic_punctuation.AutoSize = True
        Me._5basic_punctuation.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._5basic_punctuation.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._5basic_punctuation.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._5basic_punctuation.Location = New System.Drawing.Point(88, 196)
        Me._5basic_punctuation.Name = "_5basic_punctuation"
        Me._5basic_punctuation.Size = New System.Drawing.Size(236, 26)
        Me._5basic_punctuation.TabIndex = 4
        Me._5basic_punctuation.TabStop = True
        Me._5basic_punctuation.Text = "5. Basic Punctuation"
        '
        '_4learn_to_burst_capital_word
        '
        Me._4learn_to_burst_capital_word.AutoSize = True
        Me._4learn_to_burst_capital_word.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._4learn_to_burst_capital_word.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._4learn_to_burst_capital_word.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._4learn_to_burst_capital_word.Location = New System.Drawing.Point(86, 160)
        Me._4learn_to_burst_capital_word.Name = "_4learn_to_burst_capital_word"
        Me._4learn_to_burst_capital_word.Size = New System.Drawing.Size(365, 26)
        Me._4learn_to_burst_capital_word.TabIndex = 3
        Me._4learn_to_burst_capital_word.TabStop = True
        Me._4learn_to_burst_capital_word.Text = "4. Learn To Burst Capital Words"
        '
        '_3learn_to_burst_a_capital_letter
        '
        Me._3learn_to_burst_a_capital_letter.AutoSize = True
        Me._3learn_to_burst_a_capital_letter.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._3learn_to_burst_a_capital_letter.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._3learn_to_burst_a_capital_letter.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._3learn_to_burst_a_capital_letter.Location = New System.Drawing.Point(86, 124)
        Me._3learn_to_burst_a_capital_letter.Name = "_3learn_to_burst_a_capital_letter"
        Me._3learn_to_burst_a_capital_letter.Size = New System.Drawing.Size(361, 26)
        Me._3learn_to_burst_a_capital_letter.TabIndex = 2
        Me._3learn_to_burst_a_capital_letter.TabStop = True
        Me._3learn_to_burst_a_capital_letter.Text = "3. Learn To Burst Capital Letter"
        '
        '_2alphabet_soup_N_Z_
        '
        Me._2alphabet_soup_N_Z_.AutoSize = True
        Me._2alphabet_soup_N_Z_.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._2alphabet_soup_N_Z_.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._2alphabet_soup_N_Z_.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._2alphabet_soup_N_Z_.Location = New System.Drawing.Point(86, 86)
        Me._2alphabet_soup_N_Z_.Name = "_2alphabet_soup_N_Z_"
        Me._2alphabet_soup_N_Z_.Size = New System.Drawing.Size(265, 26)
        Me._2alphabet_soup_N_Z_.TabIndex = 1
        Me._2alphabet_soup_N_Z_.TabStop = True
        Me._2alphabet_soup_N_Z_.Text = "2. Alphabet Soup(N-Z)"
        '
        '_1alphabet_soup_A_M_
        '
        Me._1alphabet_soup_A_M_.AutoSize = True
        Me._1alphabet_soup_A_M_.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._1alphabet_soup_A_M_.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._1alphabet_soup_A_M_.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._1alphabet_soup_A_M_.Location = New System.Drawing.Point(88, 51)
        Me._1alphabet_soup_A_M_.Name = "_1alphabet_soup_A_M_"
        Me._1alphabet_soup_A_M_.Size = New System.Drawing.Size(268, 26)
        Me._1alphabet_soup_A_M_.TabIndex = 0
        Me._1alphabet_soup_A_M_.TabStop = True
        Me._1alphabet_soup_A_M_.Text = "1. Alphabet Soup(A-M)"
        '
        'lession1
        '
        Me.lession1.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.lession1.Controls.Add(Me._9begineer_wrap_up)
        Me.lession1.Controls.Add(Me._8easy_bottom_row_words)
        Me.lession1.Controls.Add(Me._7easy_top_row_words)
        Me.lession1.Controls.Add(Me._6easy_home__row_words)
        Me.lession1.Controls.Add(Me._5venturing_out)
        Me.lession1.Controls.Add(Me._4home_row_and_beyond)
        Me.lession1.Controls.Add(Me._3the_bottom_row_key)
        Me.lession1.Controls.Add(Me._2the_top_row_keys)
        Me.lession1.Controls.Add(Me._1the_home_row_keys)
        Me.lession1.ImageIndex = 0
        Me.lession1.Location = New System.Drawing.Point(4, 32)
        Me.lession1.Name = "lession1"
        Me.lession1.Padding = New System.Windows.Forms.Padding(3)
        Me.lession1.Size = New System.Drawing.Size(1161, 680)
        Me.lession1.TabIndex = 0
        Me.lession1.Text = "Beginner"
        '
        '_9begineer_wrap_up
        '
        Me._9begineer_wrap_up.AutoSize = True
        Me._9begineer_wrap_up.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._9begineer_wrap_up.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._9begineer_wrap_up.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._9begineer_wrap_up.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._9begineer_wrap_up.Location = New System.Drawing.Point(90, 296)
        Me._9begineer_wrap_up.Name = "_9begineer_wrap_up"
        Me._9begineer_wrap_up.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me._9begineer_wrap_up.Size = New System.Drawing.Size(252, 31)
        Me._9begineer_wrap_up.TabIndex = 8
        Me._9begineer_wrap_up.TabStop = True
        Me._9begineer_wrap_up.Text = "9. Beginner Wrap  Up"
        '
        '_8easy_bottom_row_words
        '
        Me._8easy_bottom_row_words.AutoSize = True
        Me._8easy_bottom_row_words.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._8easy_bottom_row_words.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._8easy_bottom_row_words.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._8easy_bottom_row_words.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._8easy_bottom_row_words.Location = New System.Drawing.Point(89, 265)
        Me._8easy_bottom_row_words.Name = "_8easy_bottom_row_words"
        Me._8easy_bottom_row_words.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me._8easy_bottom_row_words.Size = New System.Drawing.Size(312, 31)
        Me._8easy_bottom_row_words.TabIndex = 7
        Me._8easy_bottom_row_words.TabStop = True
        Me._8easy_bottom_row_words.Text = "8. Easy Bottom Row Words"
        '
        '_7easy_top_row_words
        '
        Me._7easy_top_row_words.AutoSize = True
        Me._7easy_top_row_words.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._7easy_top_row_words.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._7easy_top_row_words.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._7easy_top_row_words.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._7easy_top_row_words.Location = New System.Drawing.Point(90, 234)
        Me._7easy_top_row_words.Name = "_7easy_top_row_words"
        Me._7easy_top_row_words.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me._7easy_top_row_words.Size = New System.Drawing.Size(273, 31)
        Me._7easy_top_row_words.TabIndex = 6
        Me._7easy_top_row_words.TabStop = True
        Me._7easy_top_row_words.Text = "7. Easy Top Row Words"
        '
        '_6easy_home__row_words
        '
        Me._6easy_home__row_words.AutoSize = True
        Me._6easy_home__row_words.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._6easy_home__row_words.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._6easy_home__row_words.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._6easy_home__row_words.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._6easy_home__row_words.Location = New System.Drawing.Point(89, 206)
        Me._6easy_home__row_words.Name = "_6easy_home__row_words"
        Me._6easy_home__row_words.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me._6easy_home__row_words.Size = New System.Drawing.Size(296, 31)
        Me._6easy_home__row_words.TabIndex = 5
        Me._6easy_home__row_words.TabStop = True
        Me._6easy_home__row_words.Text = "6. Easy Home Row Words"
        '
        '_5venturing_out
        '
        Me._5venturing_out.AutoSize = True
        Me._5venturing_out.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._5venturing_out.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._5venturing_out.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._5venturing_out.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._5venturing_out.Location = New System.Drawing.Point(90, 175)
        Me._5venturing_out.Name = "_5venturing_out"
        Me._5venturing_out.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me._5venturing_out.Size = New System.Drawing.Size(198, 31)
        Me._5venturing_out.TabIndex = 4
        Me._5venturing_out.TabStop = True
        Me._5venturing_out.Text = "5. Venturing Out"
        '
        '_4home_row_and_beyond
        '
        Me._4home_row_and_beyond.AutoSize = True
        Me._4home_row_and_beyond.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._4home_row_and_beyond.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._4home_row_and_beyond.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._4home_row_and_beyond.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._4home_row_and_beyond.Location = New System.Drawing.Point(88, 144)
        Me._4home_row_and_beyond.Name = "_4home_row_and_beyond"
        Me._4home_row_and_beyond.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me._4home_row_and_beyond.Size = New System.Drawing.Size(301, 31)
        Me._4home_row_and_beyond.TabIndex = 3
        Me._4home_row_and_beyond.TabStop = True
        Me._4home_row_and_beyond.Text = "4. Home Row And Beyond"
        '
        '_3the_bottom_row_key
        '
        Me._3the_bottom_row_key.AutoSize = True
        Me._3the_bottom_row_key.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._3the_bottom_row_key.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._3the_bottom_row_key.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._3the_bottom_row_key.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._3the_bottom_row_key.Location = New System.Drawing.Point(90, 113)
        Me._3the_bottom_row_key.Name = "_3the_bottom_row_key"
        Me._3the_bottom_row_key.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me._3the_bottom_row_key.Size = New System.Drawing.Size(274, 31)
        Me._3the_bottom_row_key.TabIndex = 2
        Me._3the_bottom_row_key.TabStop = True
        Me._3the_bottom_row_key.Text = "3. The Bottom Row Key"
        '
        '_2the_top_row_keys
        '
        Me._2the_top_row_keys.AutoSize = True
        Me._2the_top_row_keys.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._2the_top_row_keys.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._2the_top_row_keys.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._2the_top_row_keys.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._2the_top_row_keys.Location = New System.Drawing.Point(89, 82)
        Me._2the_top_row_keys.Name = "_2the_top_row_keys"
        Me._2the_top_row_keys.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me._2the_top_row_keys.Size = New System.Drawing.Size(235, 31)
        Me._2the_top_row_keys.TabIndex = 1
        Me._2the_top_row_keys.TabStop = True
        Me._2the_top_row_keys.Text = "2. The Top Row Key"
        '
        '_1the_home_row_keys
        '
        Me._1the_home_row_keys.AutoSize = True
        Me._1the_home_row_keys.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._1the_home_row_keys.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._1the_home_row_keys.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me._1the_home_row_keys.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._1the_home_row_keys.Location = New System.Drawing.Point(88, 51)
        Me._1the_home_row_keys.Name = "_1the_home_row_keys"
        Me._1the_home_row_keys.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me._1the_home_row_keys.Size = New System.Drawing.Size(258, 31)
        Me._1the_home_row_keys.TabIndex = 0
        Me._1the_home_row_keys.TabStop = True
        Me._1the_home_row_keys.Text = "1. The Home Row Key"
        '
        'lession5
        '
        Me.lession5.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.lession5.Controls.Add(Me.Button1)
        Me.lession5.Controls.Add(Me.Label1)
        Me.lession5.Controls.Add(Me.Button2)
        Me.lession5.Controls.Add(Me.Panel1)
        Me.lession5.ImageIndex = 0
        Me.lession5.Location = New System.Drawing.Point(4, 32)
        Me.lession5.Name = "lession5"
        Me.lession5.Padding = New System.Windows.Forms.Padding(3)
        Me.lession5.Size = New System.Drawing.Size(1161, 680)
        Me.lession5.TabIndex = 4
        Me.lession5.Text = "Instruction"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(202, 606)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 43)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Previous"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 29)
        Me.Label1.TabIndex = 8
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(841, 606)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 43)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Next"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.Panel1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(9, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1149, 559)
        Me.Panel1.TabIndex = 7
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.lession5)
        Me.TabControl1.Controls.Add(Me.lession1)
        Me.TabControl1.Controls.Add(Me.Lession2)
        Me.TabControl1.Controls.Add(Me.Lession3)
        Me.TabControl1.Controls.Add(Me.Lession4)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.lession6)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(23, 9)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1169, 716)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 32)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1161, 680)
        Me.TabPage1.TabIndex = 6
        Me.TabPage1.Text = "Exam Mode"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(547, 509)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 37)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "OR"
        Me.Label8.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(507, 597)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 20)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "Upload only .txt files"
        Me.Label6.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(431, 553)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(304, 41)
        Me.Button5.TabIndex = 56
        Me.Button5.Text = "Upload your exercise"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.Panel2.Controls.Add(Me.LinkLabel13)
        Me.Panel2.Controls.Add(Me.LinkLabel14)
        Me.Panel2.Controls.Add(Me.LinkLabel15)
        Me.Panel2.Controls.Add(Me.LinkLabel16)
        Me.Panel2.Controls.Add(Me.LinkLabel1)
        Me.Panel2.Controls.Add(Me.LinkLabel17)
        Me.Panel2.Controls.Add(Me.LinkLabel2)
        Me.Panel2.Controls.Add(Me.LinkLabel18)
        Me.Panel2.Controls.Add(Me.LinkLabel3)
        Me.Panel2.Controls.Add(Me.LinkLabel19)
        Me.Panel2.Controls.Add(Me.LinkLabel4)
        Me.Panel2.Controls.Add(Me.LinkLabel20)
        Me.Panel2.Controls.Add(Me.LinkLabel5)
        Me.Panel2.Controls.Add(Me.LinkLabel21)
        Me.Panel2.Controls.Add(Me.LinkLabel6)
        Me.Panel2.Controls.Add(Me.LinkLabel22)
        Me.Panel2.Controls.Add(Me.LinkLabel7)
        Me.Panel2.Controls.Add(Me.LinkLabel8)
        Me.Panel2.Controls.Add(Me.LinkLabel23)
        Me.Panel2.Controls.Add(Me.LinkLabel9)
        Me.Panel2.Controls.Add(Me.LinkLabel24)
        Me.Panel2.Controls.Add(Me.LinkLabel10)
        Me.Panel2.Controls.Add(Me.LinkLabel12)
        Me.Panel2.Controls.Add(Me.LinkLabel11)
        Me.Panel2.Location = New System.Drawing.Point(81, 67)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(913, 439)
        Me.Panel2.TabIndex = 55
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel13.Location = New System.Drawing.Point(4, 404)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(374, 26)
        Me.LinkLabel13.TabIndex = 39
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "12. The wise teacher and the jar"
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel14.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel14.Location = New System.Drawing.Point(4, 369)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(318, 26)
        Me.LinkLabel14.TabIndex = 38
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "11. The secret of happiness"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel15.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel15.Location = New System.Drawing.Point(4, 299)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(214, 26)
        Me.LinkLabel15.TabIndex = 37
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "9. The three races"
        '
        'LinkLabel16
        '
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel16.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel16.Location = New System.Drawing.Point(4, 334)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(507, 26)
        Me.LinkLabel16.TabIndex = 36
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "10. The carrot, the egg, and the coffee bean"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(511, 401)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(209, 26)
        Me.LinkLabel1.TabIndex = 51
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "24. Kuala Lumpur"
        '
        'LinkLabel17
        '
        Me.LinkLabel17.AutoSize = True
        Me.LinkLabel17.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel17.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel17.Location = New System.Drawing.Point(4, 264)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(328, 26)
        Me.LinkLabel17.TabIndex = 35
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "8. King Arthur and the witch"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel2.Location = New System.Drawing.Point(511, 366)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(237, 26)
        Me.LinkLabel2.TabIndex = 50
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "23. Western experts"
        '
        'LinkLabel18
        '
        Me.LinkLabel18.AutoSize = True
        Me.LinkLabel18.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel18.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel18.Location = New System.Drawing.Point(4, 227)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(244, 26)
        Me.LinkLabel18.TabIndex = 34
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "7. Everyone can play"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel3.Location = New System.Drawing.Point(511, 330)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(285, 26)
        Me.LinkLabel3.TabIndex = 49
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "22. Capricious politicians"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.AutoSize = True
        Me.LinkLabel19.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel19.Location = New System.Drawing.Point(4, 191)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(216, 26)
        Me.LinkLabel19.TabIndex = 33
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "6. The mouse trap"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel4.Location = New System.Drawing.Point(511, 295)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(418, 26)
        Me.LinkLabel4.TabIndex = 48
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "21. Anthem for the general elections"
        '
        'LinkLabel20
        '
        Me.LinkLabel20.AutoSize = True
        Me.LinkLabel20.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel20.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel20.Location = New System.Drawing.Point(4, 156)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(121, 26)
        Me.LinkLabel20.TabIndex = 32
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "5. Rafting"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel5.Location = New System.Drawing.Point(511, 260)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(341, 26)
        Me.LinkLabel5.TabIndex = 47
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "20. Anti-Congressism in India"
        '
        'LinkLabel21
        '
        Me.LinkLabel21.AutoSize = True
        Me.LinkLabel21.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel21.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel21.Location = New System.Drawing.Point(4, 121)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(271, 26)
        Me.LinkLabel21.TabIndex = 31
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "4. The American dream"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel6.Location = New System.Drawing.Point(511, 225)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(285, 26)
        Me.LinkLabel6.TabIndex = 46
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "19. Jayalalithaa Jayaram"
        '
        'LinkLabel22
        '
        Me.LinkLabel22.AutoSize = True
        Me.LinkLabel22.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel22.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel22.Location = New System.Drawing.Point(4, 86)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(262, 26)
        Me.LinkLabel22.TabIndex = 30
        Me.LinkLabel22.TabStop = True
        Me.LinkLabel22.Text = "3. A story for Passover"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel7.Location = New System.Drawing.Point(511, 190)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(117, 26)
        Me.LinkLabel7.TabIndex = 45
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "18. Votes"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel8.Location = New System.Drawing.Point(511, 155)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(268, 26)
        Me.LinkLabel8.TabIndex = 44
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "17. Two of the Ladders"
        '
        'LinkLabel23
        '
        Me.LinkLabel23.AutoSize = True
        Me.LinkLabel23.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel23.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel23.Location = New System.Drawing.Point(4, 50)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(251, 26)
        Me.LinkLabel23.TabIndex = 29
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "2. The tiger's whisker"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel9.Location = New System.Drawing.Point(511, 120)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(297, 26)
        Me.LinkLabel9.TabIndex = 43
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "16. Noemi Alvarez Quillay"
        '
        'LinkLabel24
        '
        Me.LinkLabel24.AutoSize = True
        Me.LinkLabel24.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel24.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel24.Location = New System.Drawing.Point(4, 14)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(322, 26)
        Me.LinkLabel24.TabIndex = 28
        Me.LinkLabel24.TabStop = True
        Me.LinkLabel24.Text = "1. The two hospital patients"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel10.Location = New System.Drawing.Point(511, 85)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(200, 26)
        Me.LinkLabel10.TabIndex = 42
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "15. Lee Jun-seok"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel12.Location = New System.Drawing.Point(511, 14)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(163, 26)
        Me.LinkLabel12.TabIndex = 40
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "13. Mr. Singh"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.LinkLabel11.Location = New System.Drawing.Point(511, 49)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(189, 26)
        Me.LinkLabel11.TabIndex = 41
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "14. Daily Attack"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(618, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 20)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Min."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(379, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 20)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Select Time"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox1.Location = New System.Drawing.Point(472, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(139, 28)
        Me.ComboBox1.TabIndex = 52
        '
        'lession6
        '
        Me.lession6.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.lession6.Controls.Add(Me.Button3)
        Me.lession6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lession6.ImageIndex = 0
        Me.lession6.Location = New System.Drawing.Point(4, 32)
        Me.lession6.Name = "lession6"
        Me.lession6.Padding = New System.Windows.Forms.Padding(3)
        Me.lession6.Size = New System.Drawing.Size(1161, 680)
        Me.lession6.TabIndex = 5
        Me.lession6.Text = "Switch to hindi typing"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(522, 301)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(195, 71)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Switch to Hindi Typing "
        Me.Button3.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources._887241_simple_blue_wallpaper
        Me.ClientSize = New System.Drawing.Size(1276, 998)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Instruction & Exercises"
        Me.Lession4.ResumeLayout(False)
        Me.Lession4.PerformLayout()
        Me.Lession3.ResumeLayout(False)
        Me.Lession3.PerformLayout()
        Me.Lession2.ResumeLayout(False)
        Me.Lession2.PerformLayout()
        Me.lession1.ResumeLayout(False)
        Me.lession1.PerformLayout()
        Me.lession5.ResumeLayout(False)
        Me.lession5.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.lession6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
