<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.bt01 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.bt11 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lb11 = New System.Windows.Forms.Label()
        Me.rb14 = New System.Windows.Forms.RadioButton()
        Me.rb13 = New System.Windows.Forms.RadioButton()
        Me.bt1 = New System.Windows.Forms.Button()
        Me.rb12 = New System.Windows.Forms.RadioButton()
        Me.rb11 = New System.Windows.Forms.RadioButton()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.bt21 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lb21 = New System.Windows.Forms.Label()
        Me.rb24 = New System.Windows.Forms.RadioButton()
        Me.rb23 = New System.Windows.Forms.RadioButton()
        Me.bt2 = New System.Windows.Forms.Button()
        Me.rb22 = New System.Windows.Forms.RadioButton()
        Me.rb21 = New System.Windows.Forms.RadioButton()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.tb3 = New System.Windows.Forms.TextBox()
        Me.bt31 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lb31 = New System.Windows.Forms.Label()
        Me.bt3 = New System.Windows.Forms.Button()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.tb4 = New System.Windows.Forms.TextBox()
        Me.bt41 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lb41 = New System.Windows.Forms.Label()
        Me.bt4 = New System.Windows.Forms.Button()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.bt51 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rb54 = New System.Windows.Forms.RadioButton()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.rb53 = New System.Windows.Forms.RadioButton()
        Me.bt5 = New System.Windows.Forms.Button()
        Me.rb52 = New System.Windows.Forms.RadioButton()
        Me.rb51 = New System.Windows.Forms.RadioButton()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.bt6 = New System.Windows.Forms.Button()
        Me.bt61 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.檔案ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結束遊戲ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.說明ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.遊戲說明ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label01 = New System.Windows.Forms.Label()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bt01
        '
        Me.bt01.Font = New System.Drawing.Font("文鼎火柴體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt01.ForeColor = System.Drawing.Color.DarkMagenta
        Me.bt01.Location = New System.Drawing.Point(288, 52)
        Me.bt01.Name = "bt01"
        Me.bt01.Size = New System.Drawing.Size(174, 35)
        Me.bt01.TabIndex = 0
        Me.bt01.Text = "開始遊戲"
        Me.bt01.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(24, 93)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(722, 349)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Pink
        Me.TabPage1.Controls.Add(Me.bt11)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.lb11)
        Me.TabPage1.Controls.Add(Me.rb14)
        Me.TabPage1.Controls.Add(Me.rb13)
        Me.TabPage1.Controls.Add(Me.bt1)
        Me.TabPage1.Controls.Add(Me.rb12)
        Me.TabPage1.Controls.Add(Me.rb11)
        Me.TabPage1.Controls.Add(Me.lb1)
        Me.TabPage1.Font = New System.Drawing.Font("文鼎中圓", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(714, 324)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "IQ 題"
        '
        'bt11
        '
        Me.bt11.Font = New System.Drawing.Font("文鼎火柴體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt11.Location = New System.Drawing.Point(93, 259)
        Me.bt11.Name = "bt11"
        Me.bt11.Size = New System.Drawing.Size(106, 34)
        Me.bt11.TabIndex = 8
        Me.bt11.Text = "確定"
        Me.bt11.UseVisualStyleBackColor = True
        Me.bt11.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(602, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'lb11
        '
        Me.lb11.AutoSize = True
        Me.lb11.Font = New System.Drawing.Font("文鼎中圓", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lb11.Location = New System.Drawing.Point(491, 248)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(49, 19)
        Me.lb11.TabIndex = 6
        Me.lb11.Text = "提示"
        Me.lb11.Visible = False
        '
        'rb14
        '
        Me.rb14.AutoSize = True
        Me.rb14.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb14.Location = New System.Drawing.Point(427, 178)
        Me.rb14.Name = "rb14"
        Me.rb14.Size = New System.Drawing.Size(160, 25)
        Me.rb14.TabIndex = 5
        Me.rb14.TabStop = True
        Me.rb14.Text = "龜是沒有心的"
        Me.rb14.UseVisualStyleBackColor = True
        Me.rb14.Visible = False
        '
        'rb13
        '
        Me.rb13.AutoSize = True
        Me.rb13.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb13.Location = New System.Drawing.Point(98, 178)
        Me.rb13.Name = "rb13"
        Me.rb13.Size = New System.Drawing.Size(50, 25)
        Me.rb13.TabIndex = 4
        Me.rb13.TabStop = True
        Me.rb13.Text = "箭" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rb13.UseVisualStyleBackColor = True
        Me.rb13.Visible = False
        '
        'bt1
        '
        Me.bt1.Font = New System.Drawing.Font("文鼎火柴體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt1.Location = New System.Drawing.Point(278, 130)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(156, 61)
        Me.bt1.TabIndex = 1
        Me.bt1.Text = "這兒是 IQ 題" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "開始作答"
        Me.bt1.UseVisualStyleBackColor = True
        '
        'rb12
        '
        Me.rb12.AutoSize = True
        Me.rb12.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb12.Location = New System.Drawing.Point(427, 111)
        Me.rb12.Name = "rb12"
        Me.rb12.Size = New System.Drawing.Size(94, 25)
        Me.rb12.TabIndex = 3
        Me.rb12.TabStop = True
        Me.rb12.Text = "人的心" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rb12.UseVisualStyleBackColor = True
        Me.rb12.Visible = False
        '
        'rb11
        '
        Me.rb11.AutoSize = True
        Me.rb11.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb11.Location = New System.Drawing.Point(98, 111)
        Me.rb11.Name = "rb11"
        Me.rb11.Size = New System.Drawing.Size(72, 25)
        Me.rb11.TabIndex = 2
        Me.rb11.TabStop = True
        Me.rb11.Text = "人參" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rb11.UseVisualStyleBackColor = True
        Me.rb11.Visible = False
        '
        'lb1
        '
        Me.lb1.AutoSize = True
        Me.lb1.Font = New System.Drawing.Font("文鼎中圓", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lb1.Location = New System.Drawing.Point(70, 44)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(278, 27)
        Me.lb1.TabIndex = 0
        Me.lb1.Text = "烏龜的心長得像什麼?"
        Me.lb1.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.bt21)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.lb21)
        Me.TabPage2.Controls.Add(Me.rb24)
        Me.TabPage2.Controls.Add(Me.rb23)
        Me.TabPage2.Controls.Add(Me.bt2)
        Me.TabPage2.Controls.Add(Me.rb22)
        Me.TabPage2.Controls.Add(Me.rb21)
        Me.TabPage2.Controls.Add(Me.lb2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(714, 324)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "歇後語"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'bt21
        '
        Me.bt21.Font = New System.Drawing.Font("文鼎火柴體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt21.Location = New System.Drawing.Point(96, 253)
        Me.bt21.Name = "bt21"
        Me.bt21.Size = New System.Drawing.Size(106, 34)
        Me.bt21.TabIndex = 17
        Me.bt21.Text = "確定"
        Me.bt21.UseVisualStyleBackColor = True
        Me.bt21.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(605, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 12)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'lb21
        '
        Me.lb21.AutoSize = True
        Me.lb21.Font = New System.Drawing.Font("文鼎中圓", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lb21.Location = New System.Drawing.Point(499, 261)
        Me.lb21.Name = "lb21"
        Me.lb21.Size = New System.Drawing.Size(49, 19)
        Me.lb21.TabIndex = 15
        Me.lb21.Text = "提示"
        Me.lb21.Visible = False
        '
        'rb24
        '
        Me.rb24.AutoSize = True
        Me.rb24.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb24.Location = New System.Drawing.Point(430, 172)
        Me.rb24.Name = "rb24"
        Me.rb24.Size = New System.Drawing.Size(138, 25)
        Me.rb24.TabIndex = 14
        Me.rb24.TabStop = True
        Me.rb24.Text = "不用顧我們"
        Me.rb24.UseVisualStyleBackColor = True
        Me.rb24.Visible = False
        '
        'rb23
        '
        Me.rb23.AutoSize = True
        Me.rb23.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb23.Location = New System.Drawing.Point(101, 172)
        Me.rb23.Name = "rb23"
        Me.rb23.Size = New System.Drawing.Size(72, 25)
        Me.rb23.TabIndex = 13
        Me.rb23.TabStop = True
        Me.rb23.Text = "潮爆"
        Me.rb23.UseVisualStyleBackColor = True
        Me.rb23.Visible = False
        '
        'bt2
        '
        Me.bt2.Font = New System.Drawing.Font("文鼎火柴體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt2.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.bt2.Location = New System.Drawing.Point(261, 121)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(174, 60)
        Me.bt2.TabIndex = 10
        Me.bt2.Text = "這兒是歇後語題" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "開始作答"
        Me.bt2.UseVisualStyleBackColor = True
        '
        'rb22
        '
        Me.rb22.AutoSize = True
        Me.rb22.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb22.Location = New System.Drawing.Point(430, 105)
        Me.rb22.Name = "rb22"
        Me.rb22.Size = New System.Drawing.Size(72, 25)
        Me.rb22.TabIndex = 12
        Me.rb22.TabStop = True
        Me.rb22.Text = "嘈吵"
        Me.rb22.UseVisualStyleBackColor = True
        Me.rb22.Visible = False
        '
        'rb21
        '
        Me.rb21.AutoSize = True
        Me.rb21.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb21.Location = New System.Drawing.Point(101, 105)
        Me.rb21.Name = "rb21"
        Me.rb21.Size = New System.Drawing.Size(138, 25)
        Me.rb21.TabIndex = 11
        Me.rb21.TabStop = True
        Me.rb21.Text = "自己顧自己"
        Me.rb21.UseVisualStyleBackColor = True
        Me.rb21.Visible = False
        '
        'lb2
        '
        Me.lb2.AutoSize = True
        Me.lb2.Font = New System.Drawing.Font("文鼎中圓", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lb2.Location = New System.Drawing.Point(96, 23)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(166, 27)
        Me.lb2.TabIndex = 9
        Me.lb2.Text = "潮州二胡 --"
        Me.lb2.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Pink
        Me.TabPage3.Controls.Add(Me.tb3)
        Me.TabPage3.Controls.Add(Me.bt31)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.lb31)
        Me.TabPage3.Controls.Add(Me.bt3)
        Me.TabPage3.Controls.Add(Me.lb3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(714, 324)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "字謎"
        '
        'tb3
        '
        Me.tb3.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.tb3.Location = New System.Drawing.Point(91, 116)
        Me.tb3.Multiline = True
        Me.tb3.Name = "tb3"
        Me.tb3.Size = New System.Drawing.Size(159, 77)
        Me.tb3.TabIndex = 27
        Me.tb3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb3.Visible = False
        '
        'bt31
        '
        Me.bt31.Font = New System.Drawing.Font("文鼎火柴體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt31.Location = New System.Drawing.Point(84, 260)
        Me.bt31.Name = "bt31"
        Me.bt31.Size = New System.Drawing.Size(106, 34)
        Me.bt31.TabIndex = 26
        Me.bt31.Text = "確定"
        Me.bt31.UseVisualStyleBackColor = True
        Me.bt31.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(593, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 12)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'lb31
        '
        Me.lb31.AutoSize = True
        Me.lb31.Font = New System.Drawing.Font("文鼎中圓", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lb31.Location = New System.Drawing.Point(501, 268)
        Me.lb31.Name = "lb31"
        Me.lb31.Size = New System.Drawing.Size(49, 19)
        Me.lb31.TabIndex = 24
        Me.lb31.Text = "提示"
        Me.lb31.Visible = False
        '
        'bt3
        '
        Me.bt3.Font = New System.Drawing.Font("文鼎火柴體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt3.Location = New System.Drawing.Point(260, 133)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(174, 60)
        Me.bt3.TabIndex = 19
        Me.bt3.Text = "這兒是字謎題" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "開始作答"
        Me.bt3.UseVisualStyleBackColor = True
        '
        'lb3
        '
        Me.lb3.AutoSize = True
        Me.lb3.Font = New System.Drawing.Font("文鼎中圓", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lb3.Location = New System.Drawing.Point(31, 44)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(376, 27)
        Me.lb3.TabIndex = 18
        Me.lb3.Text = "千連田土連田。(猜一中文字)"
        Me.lb3.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.tb4)
        Me.TabPage4.Controls.Add(Me.bt41)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.lb41)
        Me.TabPage4.Controls.Add(Me.bt4)
        Me.TabPage4.Controls.Add(Me.lb4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(714, 324)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "猜成語"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'tb4
        '
        Me.tb4.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.tb4.Location = New System.Drawing.Point(91, 109)
        Me.tb4.Multiline = True
        Me.tb4.Name = "tb4"
        Me.tb4.Size = New System.Drawing.Size(330, 77)
        Me.tb4.TabIndex = 33
        Me.tb4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb4.Visible = False
        '
        'bt41
        '
        Me.bt41.Font = New System.Drawing.Font("文鼎火柴體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt41.Location = New System.Drawing.Point(84, 253)
        Me.bt41.Name = "bt41"
        Me.bt41.Size = New System.Drawing.Size(106, 34)
        Me.bt41.TabIndex = 32
        Me.bt41.Text = "確定"
        Me.bt41.UseVisualStyleBackColor = True
        Me.bt41.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(593, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 12)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "Label4"
        Me.Label4.Visible = False
        '
        'lb41
        '
        Me.lb41.AutoSize = True
        Me.lb41.Font = New System.Drawing.Font("文鼎中圓", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lb41.Location = New System.Drawing.Point(501, 261)
        Me.lb41.Name = "lb41"
        Me.lb41.Size = New System.Drawing.Size(49, 19)
        Me.lb41.TabIndex = 30
        Me.lb41.Text = "提示"
        Me.lb41.Visible = False
        '
        'bt4
        '
        Me.bt4.Font = New System.Drawing.Font("文鼎火柴體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt4.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.bt4.Location = New System.Drawing.Point(260, 126)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(174, 60)
        Me.bt4.TabIndex = 29
        Me.bt4.Text = "這兒是成語題" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "開始作答"
        Me.bt4.UseVisualStyleBackColor = True
        '
        'lb4
        '
        Me.lb4.Font = New System.Drawing.Font("文鼎中圓", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lb4.Location = New System.Drawing.Point(79, 23)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(524, 200)
        Me.lb4.TabIndex = 28
        Me.lb4.Text = "數字3在路上走呀走，翻了一個跟鬥，又接著翻了一個。(猜一成語)"
        Me.lb4.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Pink
        Me.TabPage5.Controls.Add(Me.bt51)
        Me.TabPage5.Controls.Add(Me.Label5)
        Me.TabPage5.Controls.Add(Me.rb54)
        Me.TabPage5.Controls.Add(Me.lb5)
        Me.TabPage5.Controls.Add(Me.rb53)
        Me.TabPage5.Controls.Add(Me.bt5)
        Me.TabPage5.Controls.Add(Me.rb52)
        Me.TabPage5.Controls.Add(Me.rb51)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(714, 324)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "綜合問答"
        '
        'bt51
        '
        Me.bt51.Font = New System.Drawing.Font("文鼎火柴體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt51.Location = New System.Drawing.Point(169, 269)
        Me.bt51.Name = "bt51"
        Me.bt51.Size = New System.Drawing.Size(106, 34)
        Me.bt51.TabIndex = 26
        Me.bt51.Text = "確定"
        Me.bt51.UseVisualStyleBackColor = True
        Me.bt51.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(646, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 12)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Label4"
        Me.Label5.Visible = False
        '
        'rb54
        '
        Me.rb54.AutoSize = True
        Me.rb54.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb54.Location = New System.Drawing.Point(364, 234)
        Me.rb54.Name = "rb54"
        Me.rb54.Size = New System.Drawing.Size(61, 25)
        Me.rb54.TabIndex = 23
        Me.rb54.TabStop = True
        Me.rb54.Text = "8隻"
        Me.rb54.UseVisualStyleBackColor = True
        Me.rb54.Visible = False
        '
        'lb5
        '
        Me.lb5.Font = New System.Drawing.Font("文鼎中圓", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lb5.Location = New System.Drawing.Point(37, 6)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(619, 145)
        Me.lb5.TabIndex = 18
        Me.lb5.Text = "一對天竺鼠每兩個月生一對小天竺鼠，那麼一隻天竺鼠每四個月可以生幾隻天竺鼠？" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lb5.Visible = False
        '
        'rb53
        '
        Me.rb53.AutoSize = True
        Me.rb53.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb53.Location = New System.Drawing.Point(26, 234)
        Me.rb53.Name = "rb53"
        Me.rb53.Size = New System.Drawing.Size(61, 25)
        Me.rb53.TabIndex = 22
        Me.rb53.TabStop = True
        Me.rb53.Text = "4隻"
        Me.rb53.UseVisualStyleBackColor = True
        Me.rb53.Visible = False
        '
        'bt5
        '
        Me.bt5.Font = New System.Drawing.Font("文鼎火柴體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt5.Location = New System.Drawing.Point(260, 133)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(174, 60)
        Me.bt5.TabIndex = 19
        Me.bt5.Text = "這兒是綜合問答" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "開始作答"
        Me.bt5.UseVisualStyleBackColor = True
        '
        'rb52
        '
        Me.rb52.AutoSize = True
        Me.rb52.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb52.Location = New System.Drawing.Point(368, 168)
        Me.rb52.Name = "rb52"
        Me.rb52.Size = New System.Drawing.Size(61, 25)
        Me.rb52.TabIndex = 21
        Me.rb52.TabStop = True
        Me.rb52.Text = "2隻"
        Me.rb52.UseVisualStyleBackColor = True
        Me.rb52.Visible = False
        '
        'rb51
        '
        Me.rb51.AutoSize = True
        Me.rb51.Font = New System.Drawing.Font("文鼎中圓", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb51.Location = New System.Drawing.Point(26, 168)
        Me.rb51.Name = "rb51"
        Me.rb51.Size = New System.Drawing.Size(61, 25)
        Me.rb51.TabIndex = 20
        Me.rb51.TabStop = True
        Me.rb51.Text = "0隻"
        Me.rb51.UseVisualStyleBackColor = True
        Me.rb51.Visible = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.MistyRose
        Me.TabPage6.Controls.Add(Me.bt6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(714, 324)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "公佈成績"
        '
        'bt6
        '
        Me.bt6.Enabled = False
        Me.bt6.Font = New System.Drawing.Font("文鼎火柴體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt6.ForeColor = System.Drawing.Color.DeepPink
        Me.bt6.Location = New System.Drawing.Point(261, 44)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(174, 85)
        Me.bt6.TabIndex = 0
        Me.bt6.Text = "送出成績"
        Me.bt6.UseVisualStyleBackColor = True
        '
        'bt61
        '
        Me.bt61.Font = New System.Drawing.Font("文鼎火柴體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.bt61.ForeColor = System.Drawing.Color.Crimson
        Me.bt61.Location = New System.Drawing.Point(289, 52)
        Me.bt61.Name = "bt61"
        Me.bt61.Size = New System.Drawing.Size(173, 35)
        Me.bt61.TabIndex = 1
        Me.bt61.Text = "退出遊戲"
        Me.bt61.UseVisualStyleBackColor = True
        Me.bt61.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.檔案ToolStripMenuItem, Me.說明ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(770, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '檔案ToolStripMenuItem
        '
        Me.檔案ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.結束遊戲ToolStripMenuItem})
        Me.檔案ToolStripMenuItem.Name = "檔案ToolStripMenuItem"
        Me.檔案ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.檔案ToolStripMenuItem.Text = "檔案"
        '
        '結束遊戲ToolStripMenuItem
        '
        Me.結束遊戲ToolStripMenuItem.Name = "結束遊戲ToolStripMenuItem"
        Me.結束遊戲ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.結束遊戲ToolStripMenuItem.Text = "結束遊戲"
        '
        '說明ToolStripMenuItem
        '
        Me.說明ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.遊戲說明ToolStripMenuItem})
        Me.說明ToolStripMenuItem.Name = "說明ToolStripMenuItem"
        Me.說明ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.說明ToolStripMenuItem.Text = "說明"
        '
        '遊戲說明ToolStripMenuItem
        '
        Me.遊戲說明ToolStripMenuItem.Name = "遊戲說明ToolStripMenuItem"
        Me.遊戲說明ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.遊戲說明ToolStripMenuItem.Text = "遊戲說明"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label01
        '
        Me.Label01.BackColor = System.Drawing.Color.Black
        Me.Label01.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label01.ForeColor = System.Drawing.Color.White
        Me.Label01.Location = New System.Drawing.Point(656, 58)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(40, 32)
        Me.Label01.TabIndex = 4
        Me.Label01.Text = "0"
        Me.Label01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label0
        '
        Me.Label0.BackColor = System.Drawing.Color.Black
        Me.Label0.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label0.ForeColor = System.Drawing.Color.White
        Me.Label0.Location = New System.Drawing.Point(570, 58)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(36, 32)
        Me.Label0.TabIndex = 5
        Me.Label0.Text = "0"
        Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(523, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "時間："
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(623, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "分"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(711, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 12)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "秒"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources._14175539
        Me.PictureBox1.Image = My.Resources.Resources.a70101
        Me.PictureBox1.Location = New System.Drawing.Point(44, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(90, 66)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._14175539
        Me.ClientSize = New System.Drawing.Size(770, 454)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.bt61)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label0)
        Me.Controls.Add(Me.Label01)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.bt01)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "問答遊戲"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bt01 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents bt1 As System.Windows.Forms.Button
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents rb14 As System.Windows.Forms.RadioButton
    Friend WithEvents rb13 As System.Windows.Forms.RadioButton
    Friend WithEvents rb12 As System.Windows.Forms.RadioButton
    Friend WithEvents rb11 As System.Windows.Forms.RadioButton
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bt11 As System.Windows.Forms.Button
    Friend WithEvents bt21 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb21 As System.Windows.Forms.Label
    Friend WithEvents rb24 As System.Windows.Forms.RadioButton
    Friend WithEvents rb23 As System.Windows.Forms.RadioButton
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents rb22 As System.Windows.Forms.RadioButton
    Friend WithEvents rb21 As System.Windows.Forms.RadioButton
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents bt31 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lb31 As System.Windows.Forms.Label
    Friend WithEvents bt3 As System.Windows.Forms.Button
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents tb3 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents bt51 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rb54 As System.Windows.Forms.RadioButton
    Friend WithEvents rb53 As System.Windows.Forms.RadioButton
    Friend WithEvents bt5 As System.Windows.Forms.Button
    Friend WithEvents rb52 As System.Windows.Forms.RadioButton
    Friend WithEvents rb51 As System.Windows.Forms.RadioButton
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents tb4 As System.Windows.Forms.TextBox
    Friend WithEvents bt41 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lb41 As System.Windows.Forms.Label
    Friend WithEvents bt4 As System.Windows.Forms.Button
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 檔案ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 結束遊戲ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 說明ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 遊戲說明ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents Label0 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents bt6 As System.Windows.Forms.Button
    Friend WithEvents bt61 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
