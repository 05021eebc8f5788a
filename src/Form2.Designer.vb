<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(20, 20)
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(980, 265)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(20, 960)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.TabStop = False
        Me.TextBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1020, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 30)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "00"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1020, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 22)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Gross Speed (WPM)"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1020, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 30)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "0"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1020, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 22)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Net Speed (WPM)"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1020, 185)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 30)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "0"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(1020, 230)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(240, 22)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Accuracy (%)"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(1020, 255)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 30)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "0"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1090, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 30)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "00"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(1020, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(240, 22)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Time"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(20, 300)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(170, 300)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.Button22)
        Me.Panel1.Controls.Add(Me.Button23)
        Me.Panel1.Controls.Add(Me.Button24)
        Me.Panel1.Controls.Add(Me.Button25)
        Me.Panel1.Controls.Add(Me.Button26)
        Me.Panel1.Controls.Add(Me.Button27)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.Button33)
        Me.Panel1.Controls.Add(Me.Button34)
        Me.Panel1.Controls.Add(Me.Button35)
        Me.Panel1.Controls.Add(Me.Button37)
        Me.Panel1.Controls.Add(Me.Button39)
        Me.Panel1.Controls.Add(Me.Button40)
        Me.Panel1.Controls.Add(Me.Button41)
        Me.Panel1.Controls.Add(Me.Button43)
        Me.Panel1.Controls.Add(Me.Button44)
        Me.Panel1.Controls.Add(Me.Button45)
        Me.Panel1.Controls.Add(Me.Button46)
        Me.Panel1.Controls.Add(Me.Button47)
        Me.Panel1.Controls.Add(Me.Button48)
        Me.Panel1.Controls.Add(Me.Button49)
        Me.Panel1.Controls.Add(Me.Button50)
        Me.Panel1.Controls.Add(Me.Button51)
        Me.Panel1.Controls.Add(Me.Button52)
        Me.Panel1.Controls.Add(Me.Button53)
        Me.Panel1.Controls.Add(Me.Button54)
        Me.Panel1.Controls.Add(Me.Button55)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(200, 300)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(880, 300)
        Me.Panel1.TabIndex = 13
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(1090, 300)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(170, 300)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button1.Location = New System.Drawing.Point(10, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 52)
        Me.Button1.TabIndex = 15
        Me.Button1.TabStop = False
        Me.Button1.Text = "~" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "`"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button2.Location = New System.Drawing.Point(370, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(56, 52)
        Me.Button2.TabIndex = 16
        Me.Button2.TabStop = False
        Me.Button2.Text = "^" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button3.Location = New System.Drawing.Point(550, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(56, 52)
        Me.Button3.TabIndex = 17
        Me.Button3.TabStop = False
        Me.Button3.Text = "(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button4.Location = New System.Drawing.Point(490, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 52)
        Me.Button4.TabIndex = 18
        Me.Button4.TabStop = False
        Me.Button4.Text = "*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button5.Location = New System.Drawing.Point(730, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(56, 52)
        Me.Button5.TabIndex = 19
        Me.Button5.TabStop = False
        Me.Button5.Text = "+" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "="
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button6.Location = New System.Drawing.Point(670, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(56, 52)
        Me.Button6.TabIndex = 20
        Me.Button6.TabStop = False
        Me.Button6.Text = "_" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button7.Location = New System.Drawing.Point(430, 8)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(56, 52)
        Me.Button7.TabIndex = 21
        Me.Button7.TabStop = False
        Me.Button7.Text = "&&" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button9.Location = New System.Drawing.Point(610, 8)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(56, 52)
        Me.Button9.TabIndex = 22
        Me.Button9.TabStop = False
        Me.Button9.Text = ")" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button10.Location = New System.Drawing.Point(310, 8)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(56, 52)
        Me.Button10.TabIndex = 23
        Me.Button10.TabStop = False
        Me.Button10.Text = "%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button11.Location = New System.Drawing.Point(250, 8)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(56, 52)
        Me.Button11.TabIndex = 24
        Me.Button11.TabStop = False
        Me.Button11.Text = "$" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button12.Location = New System.Drawing.Point(190, 8)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(56, 52)
        Me.Button12.TabIndex = 25
        Me.Button12.TabStop = False
        Me.Button12.Text = "#" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button13.Location = New System.Drawing.Point(130, 8)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(56, 52)
        Me.Button13.TabIndex = 26
        Me.Button13.TabStop = False
        Me.Button13.Text = "@" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button14.Location = New System.Drawing.Point(70, 8)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(56, 52)
        Me.Button14.TabIndex = 27
        Me.Button14.TabStop = False
        Me.Button14.Text = "!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button16.Location = New System.Drawing.Point(40, 66)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(56, 52)
        Me.Button16.TabIndex = 28
        Me.Button16.TabStop = False
        Me.Button16.Text = "Q"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button17.Location = New System.Drawing.Point(760, 66)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(56, 52)
        Me.Button17.TabIndex = 29
        Me.Button17.TabStop = False
        Me.Button17.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button18.Location = New System.Drawing.Point(700, 66)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(56, 52)
        Me.Button18.TabIndex = 30
        Me.Button18.TabStop = False
        Me.Button18.Text = "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "]"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button19.Location = New System.Drawing.Point(640, 66)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(56, 52)
        Me.Button19.TabIndex = 31
        Me.Button19.TabStop = False
        Me.Button19.Text = "{" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "["
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button20.Location = New System.Drawing.Point(460, 66)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(56, 52)
        Me.Button20.TabIndex = 32
        Me.Button20.TabStop = False
        Me.Button20.Text = "I"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button21.Location = New System.Drawing.Point(580, 66)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(56, 52)
        Me.Button21.TabIndex = 33
        Me.Button21.TabStop = False
        Me.Button21.Text = "P"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button22.Location = New System.Drawing.Point(520, 66)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(56, 52)
        Me.Button22.TabIndex = 34
        Me.Button22.TabStop = False
        Me.Button22.Text = "O"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button23.Location = New System.Drawing.Point(400, 66)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(56, 52)
        Me.Button23.TabIndex = 35
        Me.Button23.TabStop = False
        Me.Button23.Text = "U"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button24.Location = New System.Drawing.Point(100, 66)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(56, 52)
        Me.Button24.TabIndex = 36
        Me.Button24.TabStop = False
        Me.Button24.Text = "W"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button25.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button25.Location = New System.Drawing.Point(340, 66)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(56, 52)
        Me.Button25.TabIndex = 37
        Me.Button25.TabStop = False
        Me.Button25.Text = "Y"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button26.Location = New System.Drawing.Point(280, 66)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(56, 52)
        Me.Button26.TabIndex = 38
        Me.Button26.TabStop = False
        Me.Button26.Text = "T"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button27.Location = New System.Drawing.Point(220, 66)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(56, 52)
        Me.Button27.TabIndex = 39
        Me.Button27.TabStop = False
        Me.Button27.Text = "R"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button28.Location = New System.Drawing.Point(160, 66)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(56, 52)
        Me.Button28.TabIndex = 40
        Me.Button28.TabStop = False
        Me.Button28.Text = "E"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button29.Location = New System.Drawing.Point(55, 124)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(56, 52)
        Me.Button29.TabIndex = 41
        Me.Button29.TabStop = False
        Me.Button29.Text = "A"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button30.Location = New System.Drawing.Point(415, 124)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(56, 52)
        Me.Button30.TabIndex = 42
        Me.Button30.TabStop = False
        Me.Button30.Text = "J"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button31.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button31.Location = New System.Drawing.Point(175, 124)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(56, 52)
        Me.Button31.TabIndex = 43
        Me.Button31.TabStop = False
        Me.Button31.Text = "D"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button32.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button32.Location = New System.Drawing.Point(595, 124)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(56, 52)
        Me.Button32.TabIndex = 44
        Me.Button32.TabStop = False
        Me.Button32.Text = ":" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ";"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button33.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button33.Location = New System.Drawing.Point(535, 124)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(56, 52)
        Me.Button33.TabIndex = 45
        Me.Button33.TabStop = False
        Me.Button33.Text = "L"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button34.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button34.Location = New System.Drawing.Point(355, 124)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(56, 52)
        Me.Button34.TabIndex = 46
        Me.Button34.TabStop = False
        Me.Button34.Text = "H"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button35.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button35.Location = New System.Drawing.Point(655, 124)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(56, 52)
        Me.Button35.TabIndex = 47
        Me.Button35.TabStop = False
        Me.Button35.Text = """" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "'"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button37.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button37.Location = New System.Drawing.Point(295, 124)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(56, 52)
        Me.Button37.TabIndex = 48
        Me.Button37.TabStop = False
        Me.Button37.Text = "G"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button39.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button39.Location = New System.Drawing.Point(115, 124)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(56, 52)
        Me.Button39.TabIndex = 49
        Me.Button39.TabStop = False
        Me.Button39.Text = "S"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button40.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button40.Location = New System.Drawing.Point(475, 124)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(56, 52)
        Me.Button40.TabIndex = 50
        Me.Button40.TabStop = False
        Me.Button40.Text = "K"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button41.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button41.Location = New System.Drawing.Point(235, 124)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(56, 52)
        Me.Button41.TabIndex = 51
        Me.Button41.TabStop = False
        Me.Button41.Text = "F"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button43.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button43.Location = New System.Drawing.Point(714, 182)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(130, 52)
        Me.Button43.TabIndex = 52
        Me.Button43.TabStop = False
        Me.Button43.Text = "Shift"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button44.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button44.Location = New System.Drawing.Point(654, 182)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(56, 52)
        Me.Button44.TabIndex = 53
        Me.Button44.TabStop = False
        Me.Button44.Text = "?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button45.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button45.Location = New System.Drawing.Point(594, 182)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(56, 52)
        Me.Button45.TabIndex = 54
        Me.Button45.TabStop = False
        Me.Button45.Text = ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "."
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button46.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button46.Location = New System.Drawing.Point(534, 182)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(56, 52)
        Me.Button46.TabIndex = 55
        Me.Button46.TabStop = False
        Me.Button46.Text = "<" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ","
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button47.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button47.Location = New System.Drawing.Point(474, 182)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(56, 52)
        Me.Button47.TabIndex = 56
        Me.Button47.TabStop = False
        Me.Button47.Text = "M"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button48.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button48.Location = New System.Drawing.Point(414, 182)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(56, 52)
        Me.Button48.TabIndex = 57
        Me.Button48.TabStop = False
        Me.Button48.Text = "N"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button49.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button49.Location = New System.Drawing.Point(354, 182)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(56, 52)
        Me.Button49.TabIndex = 58
        Me.Button49.TabStop = False
        Me.Button49.Text = "B"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button50.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button50.Location = New System.Drawing.Point(294, 182)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(56, 52)
        Me.Button50.TabIndex = 59
        Me.Button50.TabStop = False
        Me.Button50.Text = "V"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button51.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button51.Location = New System.Drawing.Point(234, 182)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(56, 52)
        Me.Button51.TabIndex = 60
        Me.Button51.TabStop = False
        Me.Button51.Text = "C"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button52.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button52.Location = New System.Drawing.Point(174, 182)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(56, 52)
        Me.Button52.TabIndex = 61
        Me.Button52.TabStop = False
        Me.Button52.Text = "X"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button53.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button53.Location = New System.Drawing.Point(114, 182)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(56, 52)
        Me.Button53.TabIndex = 62
        Me.Button53.TabStop = False
        Me.Button53.Text = "Z"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button54.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button54.Location = New System.Drawing.Point(10, 182)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(100, 52)
        Me.Button54.TabIndex = 63
        Me.Button54.TabStop = False
        Me.Button54.Text = "Shift"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button55.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button55.Location = New System.Drawing.Point(250, 240)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(360, 52)
        Me.Button55.TabIndex = 64
        Me.Button55.TabStop = False
        Me.Button55.Text = "Space"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button59.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.White
        Me.Button59.Location = New System.Drawing.Point(200, 620)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(170, 45)
        Me.Button59.TabIndex = 65
        Me.Button59.TabStop = False
        Me.Button59.Text = "Result"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button60.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(380, 620)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(170, 45)
        Me.Button60.TabIndex = 66
        Me.Button60.TabStop = False
        Me.Button60.Text = "Back"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button61.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.White
        Me.Button61.Location = New System.Drawing.Point(560, 620)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(170, 45)
        Me.Button61.TabIndex = 67
        Me.Button61.TabStop = False
        Me.Button61.Text = "Show Keyboard"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Button62.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(740, 620)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(170, 45)
        Me.Button62.TabIndex = 68
        Me.Button62.TabStop = False
        Me.Button62.Text = "Problem Characters"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Form2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1280, 1024)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "Form2"
        Me.Text = "Typing"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
End Class
