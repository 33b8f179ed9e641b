Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ShowPanel1 = New System.Windows.Forms.Panel()
        Me.NonLabel = New System.Windows.Forms.Label()
        Me.WaitView1 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.translateButton1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ALV = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Line = New System.Windows.Forms.Label()
        Me.Copy = New System.Windows.Forms.Button()
        Me.ShowPanel2 = New System.Windows.Forms.Panel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ImgName = New System.Windows.Forms.PictureBox()
        Me.PictureName = New System.Windows.Forms.PictureBox()
        Me.WaitView2 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.translateButton2 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SP = New System.Windows.Forms.SplitContainer()
        Me.CuText12 = New System.Windows.Forms.TextBox()
        Me.CuText11 = New System.Windows.Forms.TextBox()
        Me.CuText10 = New System.Windows.Forms.TextBox()
        Me.CuText9 = New System.Windows.Forms.TextBox()
        Me.WaitView3 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CuText8 = New System.Windows.Forms.TextBox()
        Me.CuText7 = New System.Windows.Forms.TextBox()
        Me.CuText6 = New System.Windows.Forms.TextBox()
        Me.CuText5 = New System.Windows.Forms.TextBox()
        Me.CuText4 = New System.Windows.Forms.TextBox()
        Me.CuText3 = New System.Windows.Forms.TextBox()
        Me.CuText2 = New System.Windows.Forms.TextBox()
        Me.CuText1 = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NextLabel2 = New System.Windows.Forms.Label()
        Me.PPT3 = New System.Windows.Forms.Label()
        Me.PreLabel2 = New System.Windows.Forms.Label()
        Me.totalLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CuR2 = New System.Windows.Forms.Button()
        Me.LBLR44 = New System.Windows.Forms.Label()
        Me.LBLR43 = New System.Windows.Forms.Label()
        Me.LBLR42 = New System.Windows.Forms.Label()
        Me.LBLR41 = New System.Windows.Forms.Label()
        Me.LBLR34 = New System.Windows.Forms.Label()
        Me.LBLR33 = New System.Windows.Forms.Label()
        Me.LBLR32 = New System.Windows.Forms.Label()
        Me.LBLR31 = New System.Windows.Forms.Label()
        Me.LBLR24 = New System.Windows.Forms.Label()
        Me.LBLR23 = New System.Windows.Forms.Label()
        Me.LBLR22 = New System.Windows.Forms.Label()
        Me.LBLR21 = New System.Windows.Forms.Label()
        Me.LBLR14 = New System.Windows.Forms.Label()
        Me.LBLR13 = New System.Windows.Forms.Label()
        Me.LBLR12 = New System.Windows.Forms.Label()
        Me.LBLR11 = New System.Windows.Forms.Label()
        Me.CuR1 = New System.Windows.Forms.Button()
        Me.PPT = New System.Windows.Forms.Label()
        Me.PreLabel = New System.Windows.Forms.Label()
        Me.NextLabel = New System.Windows.Forms.Label()
        Me.LV = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.CuText13 = New System.Windows.Forms.Label()
        Me.CuText14 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.UploadPic = New System.Windows.Forms.PictureBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.txtPath = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.InfoButton1 = New System.Windows.Forms.PictureBox()
        Me.InfoButton2 = New System.Windows.Forms.PictureBox()
        Me.InfoButton3 = New System.Windows.Forms.PictureBox()
        Me.InfoButton4 = New System.Windows.Forms.PictureBox()
        Me.InfoButton5 = New System.Windows.Forms.PictureBox()
        Me.InfoButton6 = New System.Windows.Forms.PictureBox()
        Me.InfoButton7 = New System.Windows.Forms.PictureBox()
        Me.InfoButton8 = New System.Windows.Forms.PictureBox()
        Me.CloseButton = New System.Windows.Forms.PictureBox()
        Me.InfoButton9 = New System.Windows.Forms.PictureBox()
        Me.InfoButton10 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.软件更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.注册帐号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoTop2 = New System.Windows.Forms.Button()
        Me.InfoTop1 = New System.Windows.Forms.Button()
        Me.InfoTop3 = New System.Windows.Forms.Button()
        Me.InfoTop4 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.NewLabel3 = New System.Windows.Forms.PictureBox()
        Me.NewLabel4 = New System.Windows.Forms.PictureBox()
        Me.NewLabel6 = New System.Windows.Forms.PictureBox()
        Me.NewLabel7 = New System.Windows.Forms.PictureBox()
        Me.WaitView4 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ShowPanel3 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.translateButton3 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.NewName2 = New System.Windows.Forms.PictureBox()
        Me.NewName1 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.HomePicture = New System.Windows.Forms.PictureBox()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PPT2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DLV = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ShowPanel1.SuspendLayout()
        CType(Me.WaitView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ImgName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaitView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SP.Panel1.SuspendLayout()
        Me.SP.Panel2.SuspendLayout()
        Me.SP.SuspendLayout()
        CType(Me.WaitView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UploadPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoButton4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoButton5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoButton6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoButton7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoButton8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoButton9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoButton10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.NewLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaitView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewName1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BackgroundImage = My.Resources.Resources.background2
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.ShowPanel1)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.translateButton1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.ALV)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Location = New System.Drawing.Point(0, 99)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 500)
        Me.Panel1.TabIndex = 23
        Me.Panel1.Visible = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.DarkGray
        Me.Label11.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label11.Location = New System.Drawing.Point(682, 135)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 1)
        Me.Label11.TabIndex = 48
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(738, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 19)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "模拟匹配"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label4.Location = New System.Drawing.Point(263, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(620, 2)
        Me.Label4.TabIndex = 46
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox6.Image = My.Resources.Resources.zcfy
        Me.PictureBox6.Location = New System.Drawing.Point(328, 21)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(94, 26)
        Me.PictureBox6.TabIndex = 45
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox5.Image = My.Resources.Resources.ci
        Me.PictureBox5.Location = New System.Drawing.Point(263, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(52, 52)
        Me.PictureBox5.TabIndex = 44
        Me.PictureBox5.TabStop = False
        '
        'ShowPanel1
        '
        Me.ShowPanel1.BackColor = System.Drawing.Color.Transparent
        Me.ShowPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShowPanel1.Controls.Add(Me.NonLabel)
        Me.ShowPanel1.Controls.Add(Me.WaitView1)
        Me.ShowPanel1.Location = New System.Drawing.Point(263, 210)
        Me.ShowPanel1.Name = "ShowPanel1"
        Me.ShowPanel1.Size = New System.Drawing.Size(386, 238)
        Me.ShowPanel1.TabIndex = 43
        '
        'NonLabel
        '
        Me.NonLabel.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NonLabel.ForeColor = System.Drawing.Color.Red
        Me.NonLabel.Location = New System.Drawing.Point(11, 10)
        Me.NonLabel.Name = "NonLabel"
        Me.NonLabel.Size = New System.Drawing.Size(331, 100)
        Me.NonLabel.TabIndex = 33
        Me.NonLabel.Text = "你翻译的内容暂时没有，我们会尽快为您添加！"
        Me.NonLabel.Visible = False
        '
        'WaitView1
        '
        Me.WaitView1.BackColor = System.Drawing.Color.Transparent
        Me.WaitView1.Image = My.Resources.Resources.loading
        Me.WaitView1.Location = New System.Drawing.Point(154, 125)
        Me.WaitView1.Name = "WaitView1"
        Me.WaitView1.Size = New System.Drawing.Size(35, 35)
        Me.WaitView1.TabIndex = 32
        Me.WaitView1.TabStop = False
        Me.WaitView1.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = My.Resources.Resources.fz1
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.SystemColors.Control
        Me.Button5.Location = New System.Drawing.Point(388, 172)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(82, 28)
        Me.Button5.TabIndex = 42
        Me.Button5.UseVisualStyleBackColor = False
        '
        'translateButton1
        '
        Me.translateButton1.BackColor = System.Drawing.Color.Transparent
        Me.translateButton1.BackgroundImage = My.Resources.Resources.fy
        Me.translateButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.translateButton1.FlatAppearance.BorderSize = 0
        Me.translateButton1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.translateButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.translateButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.translateButton1.Location = New System.Drawing.Point(265, 172)
        Me.translateButton1.Name = "translateButton1"
        Me.translateButton1.Size = New System.Drawing.Size(77, 28)
        Me.translateButton1.TabIndex = 38
        Me.translateButton1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.left
        Me.PictureBox1.Location = New System.Drawing.Point(14, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(223, 423)
        Me.PictureBox1.TabIndex = 37
        Me.PictureBox1.TabStop = False
        '
        'ALV
        '
        Me.ALV.BackgroundImage = My.Resources.Resources.record_bg
        Me.ALV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ALV.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ALV.FullRowSelect = True
        Me.ALV.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ALV.Location = New System.Drawing.Point(668, 159)
        Me.ALV.Name = "ALV"
        Me.ALV.Size = New System.Drawing.Size(220, 314)
        Me.ALV.TabIndex = 35
        Me.ALV.UseCompatibleStateImageBehavior = False
        Me.ALV.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 225
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(263, 109)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(386, 50)
        Me.TextBox1.TabIndex = 25
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(137, 48)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem2.Text = "显示主窗口"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem3.Text = "退出"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "华苑翻译客户服务端"
        Me.NotifyIcon1.Visible = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BackgroundImage = My.Resources.Resources.fy_all
        Me.Panel2.Controls.Add(Me.Line)
        Me.Panel2.Controls.Add(Me.Copy)
        Me.Panel2.Controls.Add(Me.ShowPanel2)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.ImgName)
        Me.Panel2.Controls.Add(Me.PictureName)
        Me.Panel2.Controls.Add(Me.WaitView2)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.translateButton2)
        Me.Panel2.Location = New System.Drawing.Point(0, 99)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 502)
        Me.Panel2.TabIndex = 42
        Me.Panel2.Visible = False
        '
        'Line
        '
        Me.Line.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Line.Location = New System.Drawing.Point(17, 66)
        Me.Line.Name = "Line"
        Me.Line.Size = New System.Drawing.Size(860, 2)
        Me.Line.TabIndex = 42
        '
        'Copy
        '
        Me.Copy.BackColor = System.Drawing.Color.Transparent
        Me.Copy.BackgroundImage = My.Resources.Resources.fz1
        Me.Copy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Copy.FlatAppearance.BorderSize = 0
        Me.Copy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Copy.ForeColor = System.Drawing.SystemColors.Control
        Me.Copy.Location = New System.Drawing.Point(411, 292)
        Me.Copy.Name = "Copy"
        Me.Copy.Size = New System.Drawing.Size(82, 28)
        Me.Copy.TabIndex = 41
        Me.Copy.UseVisualStyleBackColor = False
        '
        'ShowPanel2
        '
        Me.ShowPanel2.AutoScroll = True
        Me.ShowPanel2.AutoSize = True
        Me.ShowPanel2.BackColor = System.Drawing.Color.Transparent
        Me.ShowPanel2.Location = New System.Drawing.Point(507, 109)
        Me.ShowPanel2.Name = "ShowPanel2"
        Me.ShowPanel2.Size = New System.Drawing.Size(370, 370)
        Me.ShowPanel2.TabIndex = 40
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Menksoft2007", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(511, 112)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(357, 351)
        Me.TextBox3.TabIndex = 39
        '
        'ImgName
        '
        Me.ImgName.BackColor = System.Drawing.Color.Transparent
        Me.ImgName.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ImgName.Location = New System.Drawing.Point(81, 7)
        Me.ImgName.Name = "ImgName"
        Me.ImgName.Size = New System.Drawing.Size(94, 26)
        Me.ImgName.TabIndex = 37
        Me.ImgName.TabStop = False
        '
        'PictureName
        '
        Me.PictureName.Image = My.Resources.Resources.ci
        Me.PictureName.Location = New System.Drawing.Point(18, 5)
        Me.PictureName.Name = "PictureName"
        Me.PictureName.Size = New System.Drawing.Size(51, 55)
        Me.PictureName.TabIndex = 35
        Me.PictureName.TabStop = False
        '
        'WaitView2
        '
        Me.WaitView2.BackColor = System.Drawing.Color.Transparent
        Me.WaitView2.Image = My.Resources.Resources.loading
        Me.WaitView2.Location = New System.Drawing.Point(435, 191)
        Me.WaitView2.Name = "WaitView2"
        Me.WaitView2.Size = New System.Drawing.Size(35, 35)
        Me.WaitView2.TabIndex = 33
        Me.WaitView2.TabStop = False
        Me.WaitView2.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(24, 107)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(360, 369)
        Me.TextBox2.TabIndex = 25
        '
        'translateButton2
        '
        Me.translateButton2.BackColor = System.Drawing.Color.Transparent
        Me.translateButton2.BackgroundImage = My.Resources.Resources.fy
        Me.translateButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.translateButton2.FlatAppearance.BorderSize = 0
        Me.translateButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.translateButton2.ForeColor = System.Drawing.SystemColors.Control
        Me.translateButton2.Location = New System.Drawing.Point(414, 248)
        Me.translateButton2.Name = "translateButton2"
        Me.translateButton2.Size = New System.Drawing.Size(81, 28)
        Me.translateButton2.TabIndex = 24
        Me.translateButton2.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.SP)
        Me.Panel3.Location = New System.Drawing.Point(0, 99)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(900, 502)
        Me.Panel3.TabIndex = 44
        Me.Panel3.Visible = False
        '
        'SP
        '
        Me.SP.Location = New System.Drawing.Point(0, 0)
        Me.SP.Margin = New System.Windows.Forms.Padding(0)
        Me.SP.Name = "SP"
        '
        'SP.Panel1
        '
        Me.SP.Panel1.BackColor = System.Drawing.Color.White
        Me.SP.Panel1.BackgroundImage = My.Resources.Resources.userinfo2
        Me.SP.Panel1.Controls.Add(Me.CuText12)
        Me.SP.Panel1.Controls.Add(Me.CuText11)
        Me.SP.Panel1.Controls.Add(Me.CuText10)
        Me.SP.Panel1.Controls.Add(Me.CuText9)
        Me.SP.Panel1.Controls.Add(Me.WaitView3)
        Me.SP.Panel1.Controls.Add(Me.Button1)
        Me.SP.Panel1.Controls.Add(Me.CuText8)
        Me.SP.Panel1.Controls.Add(Me.CuText7)
        Me.SP.Panel1.Controls.Add(Me.CuText6)
        Me.SP.Panel1.Controls.Add(Me.CuText5)
        Me.SP.Panel1.Controls.Add(Me.CuText4)
        Me.SP.Panel1.Controls.Add(Me.CuText3)
        Me.SP.Panel1.Controls.Add(Me.CuText2)
        Me.SP.Panel1.Controls.Add(Me.CuText1)
        '
        'SP.Panel2
        '
        Me.SP.Panel2.BackColor = System.Drawing.Color.White
        Me.SP.Panel2.BackgroundImage = My.Resources.Resources.fy_kh_022
        Me.SP.Panel2.Controls.Add(Me.PictureBox7)
        Me.SP.Panel2.Controls.Add(Me.Line2)
        Me.SP.Panel2.Controls.Add(Me.Label10)
        Me.SP.Panel2.Controls.Add(Me.NextLabel2)
        Me.SP.Panel2.Controls.Add(Me.PPT3)
        Me.SP.Panel2.Controls.Add(Me.PreLabel2)
        Me.SP.Panel2.Controls.Add(Me.totalLabel)
        Me.SP.Panel2.Controls.Add(Me.Label1)
        Me.SP.Panel2.Controls.Add(Me.CuR2)
        Me.SP.Panel2.Controls.Add(Me.LBLR44)
        Me.SP.Panel2.Controls.Add(Me.LBLR43)
        Me.SP.Panel2.Controls.Add(Me.LBLR42)
        Me.SP.Panel2.Controls.Add(Me.LBLR41)
        Me.SP.Panel2.Controls.Add(Me.LBLR34)
        Me.SP.Panel2.Controls.Add(Me.LBLR33)
        Me.SP.Panel2.Controls.Add(Me.LBLR32)
        Me.SP.Panel2.Controls.Add(Me.LBLR31)
        Me.SP.Panel2.Controls.Add(Me.LBLR24)
        Me.SP.Panel2.Controls.Add(Me.LBLR23)
        Me.SP.Panel2.Controls.Add(Me.LBLR22)
        Me.SP.Panel2.Controls.Add(Me.LBLR21)
        Me.SP.Panel2.Controls.Add(Me.LBLR14)
        Me.SP.Panel2.Controls.Add(Me.LBLR13)
        Me.SP.Panel2.Controls.Add(Me.LBLR12)
        Me.SP.Panel2.Controls.Add(Me.LBLR11)
        Me.SP.Panel2.Controls.Add(Me.CuR1)
        Me.SP.Panel2.Controls.Add(Me.PPT)
        Me.SP.Panel2.Controls.Add(Me.PreLabel)
        Me.SP.Panel2.Controls.Add(Me.NextLabel)
        Me.SP.Panel2.Controls.Add(Me.LV)
        Me.SP.Panel2.Controls.Add(Me.CuText13)
        Me.SP.Panel2.Controls.Add(Me.CuText14)
        Me.SP.Size = New System.Drawing.Size(900, 500)
        Me.SP.SplitterDistance = 225
        Me.SP.SplitterWidth = 1
        Me.SP.TabIndex = 0
        '
        'CuText12
        '
        Me.CuText12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText12.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.CuText12.Location = New System.Drawing.Point(79, 343)
        Me.CuText12.Multiline = True
        Me.CuText12.Name = "CuText12"
        Me.CuText12.Size = New System.Drawing.Size(130, 37)
        Me.CuText12.TabIndex = 25
        '
        'CuText11
        '
        Me.CuText11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText11.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.CuText11.Location = New System.Drawing.Point(77, 312)
        Me.CuText11.Multiline = True
        Me.CuText11.Name = "CuText11"
        Me.CuText11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.CuText11.Size = New System.Drawing.Size(130, 18)
        Me.CuText11.TabIndex = 24
        '
        'CuText10
        '
        Me.CuText10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText10.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.CuText10.Location = New System.Drawing.Point(77, 286)
        Me.CuText10.Multiline = True
        Me.CuText10.Name = "CuText10"
        Me.CuText10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.CuText10.Size = New System.Drawing.Size(130, 18)
        Me.CuText10.TabIndex = 23
        '
        'CuText9
        '
        Me.CuText9.BackColor = System.Drawing.Color.White
        Me.CuText9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText9.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.CuText9.Location = New System.Drawing.Point(77, 260)
        Me.CuText9.Multiline = True
        Me.CuText9.Name = "CuText9"
        Me.CuText9.Size = New System.Drawing.Size(130, 18)
        Me.CuText9.TabIndex = 22
        '
        'WaitView3
        '
        Me.WaitView3.Image = My.Resources.Resources.loading
        Me.WaitView3.Location = New System.Drawing.Point(158, 413)
        Me.WaitView3.Name = "WaitView3"
        Me.WaitView3.Size = New System.Drawing.Size(41, 35)
        Me.WaitView3.TabIndex = 20
        Me.WaitView3.TabStop = False
        Me.WaitView3.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.Control
        Me.Button1.Location = New System.Drawing.Point(69, 416)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 28)
        Me.Button1.TabIndex = 19
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CuText8
        '
        Me.CuText8.BackColor = System.Drawing.Color.White
        Me.CuText8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText8.Enabled = False
        Me.CuText8.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.CuText8.Location = New System.Drawing.Point(77, 234)
        Me.CuText8.Multiline = True
        Me.CuText8.Name = "CuText8"
        Me.CuText8.Size = New System.Drawing.Size(130, 18)
        Me.CuText8.TabIndex = 18
        '
        'CuText7
        '
        Me.CuText7.BackColor = System.Drawing.Color.White
        Me.CuText7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText7.Enabled = False
        Me.CuText7.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.CuText7.Location = New System.Drawing.Point(78, 210)
        Me.CuText7.Name = "CuText7"
        Me.CuText7.Size = New System.Drawing.Size(130, 14)
        Me.CuText7.TabIndex = 17
        '
        'CuText6
        '
        Me.CuText6.BackColor = System.Drawing.Color.White
        Me.CuText6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText6.Enabled = False
        Me.CuText6.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.CuText6.Location = New System.Drawing.Point(78, 186)
        Me.CuText6.Name = "CuText6"
        Me.CuText6.Size = New System.Drawing.Size(130, 14)
        Me.CuText6.TabIndex = 16
        '
        'CuText5
        '
        Me.CuText5.BackColor = System.Drawing.Color.White
        Me.CuText5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText5.Enabled = False
        Me.CuText5.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.CuText5.Location = New System.Drawing.Point(78, 159)
        Me.CuText5.Name = "CuText5"
        Me.CuText5.Size = New System.Drawing.Size(130, 14)
        Me.CuText5.TabIndex = 15
        '
        'CuText4
        '
        Me.CuText4.BackColor = System.Drawing.Color.White
        Me.CuText4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText4.Enabled = False
        Me.CuText4.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.CuText4.Location = New System.Drawing.Point(77, 134)
        Me.CuText4.Name = "CuText4"
        Me.CuText4.Size = New System.Drawing.Size(100, 14)
        Me.CuText4.TabIndex = 14
        '
        'CuText3
        '
        Me.CuText3.BackColor = System.Drawing.Color.White
        Me.CuText3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText3.Enabled = False
        Me.CuText3.Location = New System.Drawing.Point(78, 109)
        Me.CuText3.Name = "CuText3"
        Me.CuText3.Size = New System.Drawing.Size(130, 14)
        Me.CuText3.TabIndex = 13
        '
        'CuText2
        '
        Me.CuText2.BackColor = System.Drawing.Color.White
        Me.CuText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText2.Enabled = False
        Me.CuText2.Location = New System.Drawing.Point(78, 88)
        Me.CuText2.Name = "CuText2"
        Me.CuText2.Size = New System.Drawing.Size(120, 14)
        Me.CuText2.TabIndex = 12
        '
        'CuText1
        '
        Me.CuText1.BackColor = System.Drawing.Color.White
        Me.CuText1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CuText1.Enabled = False
        Me.CuText1.Location = New System.Drawing.Point(80, 64)
        Me.CuText1.Name = "CuText1"
        Me.CuText1.Size = New System.Drawing.Size(80, 14)
        Me.CuText1.TabIndex = 11
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.left
        Me.PictureBox7.Location = New System.Drawing.Point(436, 17)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(225, 462)
        Me.PictureBox7.TabIndex = 56
        Me.PictureBox7.TabStop = False
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Line2.Location = New System.Drawing.Point(20, 62)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(380, 2)
        Me.Line2.TabIndex = 55
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(309, 193)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 24)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "QQ ：10000001  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mob：13800000000"
        '
        'NextLabel2
        '
        Me.NextLabel2.AutoSize = True
        Me.NextLabel2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NextLabel2.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.NextLabel2.Location = New System.Drawing.Point(361, 462)
        Me.NextLabel2.Name = "NextLabel2"
        Me.NextLabel2.Size = New System.Drawing.Size(41, 12)
        Me.NextLabel2.TabIndex = 53
        Me.NextLabel2.Text = "下一页"
        '
        'PPT3
        '
        Me.PPT3.AutoSize = True
        Me.PPT3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PPT3.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.PPT3.Location = New System.Drawing.Point(324, 463)
        Me.PPT3.Name = "PPT3"
        Me.PPT3.Size = New System.Drawing.Size(23, 12)
        Me.PPT3.TabIndex = 52
        Me.PPT3.Text = "1/1"
        Me.PPT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PreLabel2
        '
        Me.PreLabel2.AutoSize = True
        Me.PreLabel2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PreLabel2.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.PreLabel2.Location = New System.Drawing.Point(268, 462)
        Me.PreLabel2.Name = "PreLabel2"
        Me.PreLabel2.Size = New System.Drawing.Size(41, 12)
        Me.PreLabel2.TabIndex = 51
        Me.PreLabel2.Text = "上一页"
        '
        'totalLabel
        '
        Me.totalLabel.ForeColor = System.Drawing.Color.Red
        Me.totalLabel.Location = New System.Drawing.Point(65, 459)
        Me.totalLabel.Name = "totalLabel"
        Me.totalLabel.Size = New System.Drawing.Size(63, 18)
        Me.totalLabel.TabIndex = 50
        Me.totalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label1.Location = New System.Drawing.Point(17, 458)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 18)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "总金额"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CuR2
        '
        Me.CuR2.BackColor = System.Drawing.Color.Transparent
        Me.CuR2.FlatAppearance.BorderSize = 0
        Me.CuR2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CuR2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CuR2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuR2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CuR2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CuR2.Location = New System.Drawing.Point(118, 252)
        Me.CuR2.Margin = New System.Windows.Forms.Padding(0)
        Me.CuR2.Name = "CuR2"
        Me.CuR2.Size = New System.Drawing.Size(81, 25)
        Me.CuR2.TabIndex = 48
        Me.CuR2.Text = "消费记录"
        Me.CuR2.UseVisualStyleBackColor = False
        '
        'LBLR44
        '
        Me.LBLR44.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR44.Location = New System.Drawing.Point(340, 416)
        Me.LBLR44.Name = "LBLR44"
        Me.LBLR44.Size = New System.Drawing.Size(57, 18)
        Me.LBLR44.TabIndex = 47
        Me.LBLR44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR43
        '
        Me.LBLR43.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR43.Location = New System.Drawing.Point(260, 416)
        Me.LBLR43.Name = "LBLR43"
        Me.LBLR43.Size = New System.Drawing.Size(74, 18)
        Me.LBLR43.TabIndex = 46
        Me.LBLR43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR42
        '
        Me.LBLR42.AutoEllipsis = True
        Me.LBLR42.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR42.Location = New System.Drawing.Point(116, 416)
        Me.LBLR42.Name = "LBLR42"
        Me.LBLR42.Size = New System.Drawing.Size(128, 18)
        Me.LBLR42.TabIndex = 45
        Me.LBLR42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR41
        '
        Me.LBLR41.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR41.Location = New System.Drawing.Point(20, 416)
        Me.LBLR41.Name = "LBLR41"
        Me.LBLR41.Size = New System.Drawing.Size(81, 18)
        Me.LBLR41.TabIndex = 44
        Me.LBLR41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR34
        '
        Me.LBLR34.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR34.Location = New System.Drawing.Point(340, 378)
        Me.LBLR34.Name = "LBLR34"
        Me.LBLR34.Size = New System.Drawing.Size(57, 18)
        Me.LBLR34.TabIndex = 43
        Me.LBLR34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR33
        '
        Me.LBLR33.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR33.Location = New System.Drawing.Point(260, 378)
        Me.LBLR33.Name = "LBLR33"
        Me.LBLR33.Size = New System.Drawing.Size(74, 18)
        Me.LBLR33.TabIndex = 42
        Me.LBLR33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR32
        '
        Me.LBLR32.AutoEllipsis = True
        Me.LBLR32.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR32.Location = New System.Drawing.Point(116, 378)
        Me.LBLR32.Name = "LBLR32"
        Me.LBLR32.Size = New System.Drawing.Size(128, 18)
        Me.LBLR32.TabIndex = 41
        Me.LBLR32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR31
        '
        Me.LBLR31.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR31.Location = New System.Drawing.Point(20, 378)
        Me.LBLR31.Name = "LBLR31"
        Me.LBLR31.Size = New System.Drawing.Size(81, 18)
        Me.LBLR31.TabIndex = 40
        Me.LBLR31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR24
        '
        Me.LBLR24.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR24.Location = New System.Drawing.Point(340, 340)
        Me.LBLR24.Name = "LBLR24"
        Me.LBLR24.Size = New System.Drawing.Size(57, 18)
        Me.LBLR24.TabIndex = 39
        Me.LBLR24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR23
        '
        Me.LBLR23.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR23.Location = New System.Drawing.Point(260, 340)
        Me.LBLR23.Name = "LBLR23"
        Me.LBLR23.Size = New System.Drawing.Size(74, 18)
        Me.LBLR23.TabIndex = 38
        Me.LBLR23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR22
        '
        Me.LBLR22.AutoEllipsis = True
        Me.LBLR22.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR22.Location = New System.Drawing.Point(115, 340)
        Me.LBLR22.Name = "LBLR22"
        Me.LBLR22.Size = New System.Drawing.Size(128, 18)
        Me.LBLR22.TabIndex = 37
        Me.LBLR22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR21
        '
        Me.LBLR21.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR21.Location = New System.Drawing.Point(19, 340)
        Me.LBLR21.Name = "LBLR21"
        Me.LBLR21.Size = New System.Drawing.Size(81, 18)
        Me.LBLR21.TabIndex = 36
        Me.LBLR21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR14
        '
        Me.LBLR14.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR14.Location = New System.Drawing.Point(340, 292)
        Me.LBLR14.Name = "LBLR14"
        Me.LBLR14.Size = New System.Drawing.Size(57, 18)
        Me.LBLR14.TabIndex = 35
        Me.LBLR14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR13
        '
        Me.LBLR13.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR13.Location = New System.Drawing.Point(260, 292)
        Me.LBLR13.Name = "LBLR13"
        Me.LBLR13.Size = New System.Drawing.Size(74, 18)
        Me.LBLR13.TabIndex = 34
        Me.LBLR13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR12
        '
        Me.LBLR12.AutoEllipsis = True
        Me.LBLR12.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR12.Location = New System.Drawing.Point(116, 292)
        Me.LBLR12.Name = "LBLR12"
        Me.LBLR12.Size = New System.Drawing.Size(128, 18)
        Me.LBLR12.TabIndex = 33
        Me.LBLR12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLR11
        '
        Me.LBLR11.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LBLR11.Location = New System.Drawing.Point(19, 292)
        Me.LBLR11.Name = "LBLR11"
        Me.LBLR11.Size = New System.Drawing.Size(81, 18)
        Me.LBLR11.TabIndex = 32
        Me.LBLR11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CuR1
        '
        Me.CuR1.BackColor = System.Drawing.Color.Transparent
        Me.CuR1.FlatAppearance.BorderSize = 0
        Me.CuR1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CuR1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CuR1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuR1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CuR1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.CuR1.Location = New System.Drawing.Point(19, 252)
        Me.CuR1.Margin = New System.Windows.Forms.Padding(0)
        Me.CuR1.Name = "CuR1"
        Me.CuR1.Size = New System.Drawing.Size(81, 25)
        Me.CuR1.TabIndex = 31
        Me.CuR1.Text = "充值记录"
        Me.CuR1.UseVisualStyleBackColor = False
        '
        'PPT
        '
        Me.PPT.AutoSize = True
        Me.PPT.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PPT.Location = New System.Drawing.Point(548, 463)
        Me.PPT.Name = "PPT"
        Me.PPT.Size = New System.Drawing.Size(23, 12)
        Me.PPT.TabIndex = 30
        Me.PPT.Text = "1/1"
        Me.PPT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PreLabel
        '
        Me.PreLabel.AutoSize = True
        Me.PreLabel.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PreLabel.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.PreLabel.Location = New System.Drawing.Point(467, 464)
        Me.PreLabel.Name = "PreLabel"
        Me.PreLabel.Size = New System.Drawing.Size(41, 12)
        Me.PreLabel.TabIndex = 29
        Me.PreLabel.Text = "上一页"
        '
        'NextLabel
        '
        Me.NextLabel.AutoSize = True
        Me.NextLabel.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NextLabel.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.NextLabel.Location = New System.Drawing.Point(604, 464)
        Me.NextLabel.Name = "NextLabel"
        Me.NextLabel.Size = New System.Drawing.Size(41, 12)
        Me.NextLabel.TabIndex = 28
        Me.NextLabel.Text = "下一页"
        '
        'LV
        '
        Me.LV.BackgroundImage = My.Resources.Resources.record_bg
        Me.LV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LV.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader6})
        Me.LV.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LV.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LV.GridLines = True
        Me.LV.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.LV.Location = New System.Drawing.Point(442, 45)
        Me.LV.Name = "LV"
        Me.LV.Scrollable = False
        Me.LV.Size = New System.Drawing.Size(215, 403)
        Me.LV.SmallImageList = Me.ImageList1
        Me.LV.TabIndex = 27
        Me.LV.UseCompatibleStateImageBehavior = False
        Me.LV.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 50
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader6.Width = 200
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(2, 26)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'CuText13
        '
        Me.CuText13.BackColor = System.Drawing.Color.Transparent
        Me.CuText13.Font = New System.Drawing.Font("宋体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CuText13.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.CuText13.Location = New System.Drawing.Point(28, 195)
        Me.CuText13.Name = "CuText13"
        Me.CuText13.Size = New System.Drawing.Size(50, 29)
        Me.CuText13.TabIndex = 26
        '
        'CuText14
        '
        Me.CuText14.BackColor = System.Drawing.Color.Transparent
        Me.CuText14.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CuText14.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.CuText14.Location = New System.Drawing.Point(28, 108)
        Me.CuText14.Name = "CuText14"
        Me.CuText14.Size = New System.Drawing.Size(88, 29)
        Me.CuText14.TabIndex = 5
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BackgroundImage = My.Resources.Resources.background2
        Me.Panel4.Controls.Add(Me.PictureBox8)
        Me.Panel4.Controls.Add(Me.UploadPic)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.Button8)
        Me.Panel4.Controls.Add(Me.txtPath)
        Me.Panel4.Controls.Add(Me.TextBox11)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.TextBox6)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.PictureBox2)
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.CountLabel)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Location = New System.Drawing.Point(0, 99)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(900, 500)
        Me.Panel4.TabIndex = 45
        Me.Panel4.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = My.Resources.Resources.ding
        Me.PictureBox8.InitialImage = Nothing
        Me.PictureBox8.Location = New System.Drawing.Point(265, 12)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(60, 56)
        Me.PictureBox8.TabIndex = 48
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.WaitOnLoad = True
        '
        'UploadPic
        '
        Me.UploadPic.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UploadPic.BackColor = System.Drawing.Color.Transparent
        Me.UploadPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.UploadPic.Image = My.Resources.Resources.loading
        Me.UploadPic.Location = New System.Drawing.Point(776, 259)
        Me.UploadPic.Name = "UploadPic"
        Me.UploadPic.Size = New System.Drawing.Size(47, 35)
        Me.UploadPic.TabIndex = 43
        Me.UploadPic.TabStop = False
        Me.UploadPic.Visible = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.SystemColors.Control
        Me.Button9.Location = New System.Drawing.Point(776, 259)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(44, 34)
        Me.Button9.TabIndex = 46
        Me.Button9.Text = "上传"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.SystemColors.Control
        Me.Button8.Location = New System.Drawing.Point(722, 259)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(44, 34)
        Me.Button8.TabIndex = 45
        Me.Button8.Text = "浏览"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'txtPath
        '
        Me.txtPath.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtPath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPath.Location = New System.Drawing.Point(263, 261)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(440, 35)
        Me.txtPath.TabIndex = 44
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Location = New System.Drawing.Point(263, 134)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(560, 91)
        Me.TextBox11.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.Location = New System.Drawing.Point(577, 271)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 16)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "上传"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.Location = New System.Drawing.Point(527, 271)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 16)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "浏览"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.Location = New System.Drawing.Point(267, 412)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(345, 31)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "内容不是纯文字的与我们联系定价。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "QQ: 10000001 Mob: 13800" & _
            "000000"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.Location = New System.Drawing.Point(266, 301)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(345, 20)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "备注（要求或留言）:"
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Location = New System.Drawing.Point(263, 323)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(564, 82)
        Me.TextBox6.TabIndex = 38
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.Location = New System.Drawing.Point(266, 227)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(531, 31)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "    如果您有原图或者内容比较多，或者有参考资料、请使用附件上传您的内容。"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(257, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(371, 2)
        Me.Label8.TabIndex = 35
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(257, 101)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 19)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "翻译种类"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.dzfy
        Me.PictureBox2.Location = New System.Drawing.Point(344, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(94, 28)
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"牌匾内容 ", "公司名称 ", "条幅翻译", "说明书", "文件翻译 "})
        Me.ComboBox1.Location = New System.Drawing.Point(346, 103)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(128, 20)
        Me.ComboBox1.TabIndex = 6
        '
        'CountLabel
        '
        Me.CountLabel.AutoSize = True
        Me.CountLabel.Location = New System.Drawing.Point(261, 460)
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.Size = New System.Drawing.Size(0, 12)
        Me.CountLabel.TabIndex = 5
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.SystemColors.Control
        Me.Button2.Location = New System.Drawing.Point(725, 449)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(102, 34)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "提交"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.left2
        Me.PictureBox3.Location = New System.Drawing.Point(18, 17)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(223, 423)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'InfoButton1
        '
        Me.InfoButton1.BackColor = System.Drawing.Color.Transparent
        Me.InfoButton1.Location = New System.Drawing.Point(18, 21)
        Me.InfoButton1.Name = "InfoButton1"
        Me.InfoButton1.Size = New System.Drawing.Size(60, 79)
        Me.InfoButton1.TabIndex = 46
        Me.InfoButton1.TabStop = False
        Me.InfoButton1.WaitOnLoad = True
        '
        'InfoButton2
        '
        Me.InfoButton2.BackColor = System.Drawing.Color.Transparent
        Me.InfoButton2.Location = New System.Drawing.Point(78, 21)
        Me.InfoButton2.Name = "InfoButton2"
        Me.InfoButton2.Size = New System.Drawing.Size(60, 79)
        Me.InfoButton2.TabIndex = 47
        Me.InfoButton2.TabStop = False
        Me.InfoButton2.WaitOnLoad = True
        '
        'InfoButton3
        '
        Me.InfoButton3.BackColor = System.Drawing.Color.Transparent
        Me.InfoButton3.Location = New System.Drawing.Point(0, -100)
        Me.InfoButton3.Name = "InfoButton3"
        Me.InfoButton3.Size = New System.Drawing.Size(60, 79)
        Me.InfoButton3.TabIndex = 47
        Me.InfoButton3.TabStop = False
        Me.InfoButton3.WaitOnLoad = True
        '
        'InfoButton4
        '
        Me.InfoButton4.BackColor = System.Drawing.Color.Transparent
        Me.InfoButton4.Location = New System.Drawing.Point(0, -100)
        Me.InfoButton4.Name = "InfoButton4"
        Me.InfoButton4.Size = New System.Drawing.Size(60, 79)
        Me.InfoButton4.TabIndex = 48
        Me.InfoButton4.TabStop = False
        Me.InfoButton4.WaitOnLoad = True
        '
        'InfoButton5
        '
        Me.InfoButton5.BackColor = System.Drawing.Color.Transparent
        Me.InfoButton5.Location = New System.Drawing.Point(0, -100)
        Me.InfoButton5.Name = "InfoButton5"
        Me.InfoButton5.Size = New System.Drawing.Size(60, 79)
        Me.InfoButton5.TabIndex = 47
        Me.InfoButton5.TabStop = False
        Me.InfoButton5.WaitOnLoad = True
        '
        'InfoButton6
        '
        Me.InfoButton6.BackColor = System.Drawing.Color.Transparent
        Me.InfoButton6.Location = New System.Drawing.Point(0, -100)
        Me.InfoButton6.Name = "InfoButton6"
        Me.InfoButton6.Size = New System.Drawing.Size(60, 79)
        Me.InfoButton6.TabIndex = 47
        Me.InfoButton6.TabStop = False
        Me.InfoButton6.WaitOnLoad = True
        '
        'InfoButton7
        '
        Me.InfoButton7.BackColor = System.Drawing.Color.Transparent
        Me.InfoButton7.Location = New System.Drawing.Point(0, -100)
        Me.InfoButton7.Name = "InfoButton7"
        Me.InfoButton7.Size = New System.Drawing.Size(60, 79)
        Me.InfoButton7.TabIndex = 49
        Me.InfoButton7.TabStop = False
        Me.InfoButton7.WaitOnLoad = True
        '
        'InfoButton8
        '
        Me.InfoButton8.BackColor = System.Drawing.Color.Transparent
        Me.InfoButton8.InitialImage = Nothing
        Me.InfoButton8.Location = New System.Drawing.Point(138, 20)
        Me.InfoButton8.Name = "InfoButton8"
        Me.InfoButton8.Size = New System.Drawing.Size(60, 79)
        Me.InfoButton8.TabIndex = 47
        Me.InfoButton8.TabStop = False
        Me.InfoButton8.WaitOnLoad = True
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.InitialImage = Nothing
        Me.CloseButton.Location = New System.Drawing.Point(868, 1)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(30, 27)
        Me.CloseButton.TabIndex = 50
        Me.CloseButton.TabStop = False
        '
        'InfoButton9
        '
        Me.InfoButton9.BackColor = System.Drawing.Color.Transparent
        Me.InfoButton9.InitialImage = Nothing
        Me.InfoButton9.Location = New System.Drawing.Point(199, 20)
        Me.InfoButton9.Name = "InfoButton9"
        Me.InfoButton9.Size = New System.Drawing.Size(60, 79)
        Me.InfoButton9.TabIndex = 51
        Me.InfoButton9.TabStop = False
        Me.InfoButton9.WaitOnLoad = True
        '
        'InfoButton10
        '
        Me.InfoButton10.BackColor = System.Drawing.Color.Transparent
        Me.InfoButton10.InitialImage = Nothing
        Me.InfoButton10.Location = New System.Drawing.Point(258, 20)
        Me.InfoButton10.Name = "InfoButton10"
        Me.InfoButton10.Size = New System.Drawing.Size(60, 79)
        Me.InfoButton10.TabIndex = 52
        Me.InfoButton10.TabStop = False
        Me.InfoButton10.WaitOnLoad = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(785, 1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 26)
        Me.Button4.TabIndex = 53
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(815, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 26)
        Me.Button3.TabIndex = 55
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.AutoSize = False
        Me.ContextMenuStrip2.BackColor = System.Drawing.Color.White
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.设置ToolStripMenuItem, Me.软件更新ToolStripMenuItem, Me.在线帮助ToolStripMenuItem, Me.注册帐号ToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(98, 114)
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.设置ToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.设置ToolStripMenuItem.Image = My.Resources.Resources.icon_1
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        Me.设置ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.设置ToolStripMenuItem.Text = "设置"
        '
        '软件更新ToolStripMenuItem
        '
        Me.软件更新ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.软件更新ToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.软件更新ToolStripMenuItem.Image = My.Resources.Resources.icon_2
        Me.软件更新ToolStripMenuItem.Name = "软件更新ToolStripMenuItem"
        Me.软件更新ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.软件更新ToolStripMenuItem.Text = "软件更新"
        '
        '在线帮助ToolStripMenuItem
        '
        Me.在线帮助ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.在线帮助ToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.在线帮助ToolStripMenuItem.Image = My.Resources.Resources.icon_3
        Me.在线帮助ToolStripMenuItem.Name = "在线帮助ToolStripMenuItem"
        Me.在线帮助ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.在线帮助ToolStripMenuItem.Text = "在线帮助"
        '
        '注册帐号ToolStripMenuItem
        '
        Me.注册帐号ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.注册帐号ToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.注册帐号ToolStripMenuItem.Image = My.Resources.Resources.icon_4
        Me.注册帐号ToolStripMenuItem.Name = "注册帐号ToolStripMenuItem"
        Me.注册帐号ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.注册帐号ToolStripMenuItem.Text = "注册帐号"
        '
        'InfoTop2
        '
        Me.InfoTop2.BackColor = System.Drawing.Color.Transparent
        Me.InfoTop2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InfoTop2.FlatAppearance.BorderSize = 0
        Me.InfoTop2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.InfoTop2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.InfoTop2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoTop2.Image = My.Resources.Resources.setting
        Me.InfoTop2.Location = New System.Drawing.Point(812, -2)
        Me.InfoTop2.Name = "InfoTop2"
        Me.InfoTop2.Size = New System.Drawing.Size(29, 28)
        Me.InfoTop2.TabIndex = 56
        Me.InfoTop2.UseVisualStyleBackColor = False
        '
        'InfoTop1
        '
        Me.InfoTop1.BackColor = System.Drawing.Color.Transparent
        Me.InfoTop1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InfoTop1.FlatAppearance.BorderSize = 0
        Me.InfoTop1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.InfoTop1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.InfoTop1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoTop1.Image = My.Resources.Resources.member
        Me.InfoTop1.Location = New System.Drawing.Point(783, -2)
        Me.InfoTop1.Name = "InfoTop1"
        Me.InfoTop1.Size = New System.Drawing.Size(29, 28)
        Me.InfoTop1.TabIndex = 57
        Me.InfoTop1.UseVisualStyleBackColor = False
        '
        'InfoTop3
        '
        Me.InfoTop3.BackColor = System.Drawing.Color.Transparent
        Me.InfoTop3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InfoTop3.FlatAppearance.BorderSize = 0
        Me.InfoTop3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.InfoTop3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.InfoTop3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoTop3.Image = My.Resources.Resources.suoxiao
        Me.InfoTop3.Location = New System.Drawing.Point(840, -2)
        Me.InfoTop3.Name = "InfoTop3"
        Me.InfoTop3.Size = New System.Drawing.Size(31, 28)
        Me.InfoTop3.TabIndex = 58
        Me.InfoTop3.UseVisualStyleBackColor = False
        '
        'InfoTop4
        '
        Me.InfoTop4.BackColor = System.Drawing.Color.Transparent
        Me.InfoTop4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InfoTop4.FlatAppearance.BorderSize = 0
        Me.InfoTop4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.InfoTop4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.InfoTop4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoTop4.Image = My.Resources.Resources.close
        Me.InfoTop4.Location = New System.Drawing.Point(868, -2)
        Me.InfoTop4.Name = "InfoTop4"
        Me.InfoTop4.Size = New System.Drawing.Size(29, 28)
        Me.InfoTop4.TabIndex = 59
        Me.InfoTop4.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Button7)
        Me.Panel5.Controls.Add(Me.NewLabel3)
        Me.Panel5.Controls.Add(Me.NewLabel4)
        Me.Panel5.Controls.Add(Me.NewLabel6)
        Me.Panel5.Controls.Add(Me.NewLabel7)
        Me.Panel5.Controls.Add(Me.WaitView4)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.ShowPanel3)
        Me.Panel5.Controls.Add(Me.Button6)
        Me.Panel5.Controls.Add(Me.translateButton3)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.TextBox4)
        Me.Panel5.Controls.Add(Me.NewName2)
        Me.Panel5.Controls.Add(Me.NewName1)
        Me.Panel5.Location = New System.Drawing.Point(0, 99)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(900, 500)
        Me.Panel5.TabIndex = 44
        Me.Panel5.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImage = My.Resources.Resources.br
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.SystemColors.Control
        Me.Button7.Location = New System.Drawing.Point(478, 158)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(86, 31)
        Me.Button7.TabIndex = 56
        Me.Button7.UseVisualStyleBackColor = False
        '
        'NewLabel3
        '
        Me.NewLabel3.Image = My.Resources.Resources.yzp
        Me.NewLabel3.Location = New System.Drawing.Point(24, 15)
        Me.NewLabel3.Name = "NewLabel3"
        Me.NewLabel3.Size = New System.Drawing.Size(223, 423)
        Me.NewLabel3.TabIndex = 55
        Me.NewLabel3.TabStop = False
        Me.NewLabel3.Visible = False
        '
        'NewLabel4
        '
        Me.NewLabel4.Image = My.Resources.Resources.pbp
        Me.NewLabel4.Location = New System.Drawing.Point(24, 16)
        Me.NewLabel4.Name = "NewLabel4"
        Me.NewLabel4.Size = New System.Drawing.Size(223, 423)
        Me.NewLabel4.TabIndex = 54
        Me.NewLabel4.TabStop = False
        Me.NewLabel4.Visible = False
        '
        'NewLabel6
        '
        Me.NewLabel6.Image = My.Resources.Resources.dmp
        Me.NewLabel6.Location = New System.Drawing.Point(24, 17)
        Me.NewLabel6.Name = "NewLabel6"
        Me.NewLabel6.Size = New System.Drawing.Size(223, 423)
        Me.NewLabel6.TabIndex = 53
        Me.NewLabel6.TabStop = False
        Me.NewLabel6.Visible = False
        '
        'NewLabel7
        '
        Me.NewLabel7.Image = My.Resources.Resources.rmp
        Me.NewLabel7.Location = New System.Drawing.Point(24, 17)
        Me.NewLabel7.Name = "NewLabel7"
        Me.NewLabel7.Size = New System.Drawing.Size(223, 423)
        Me.NewLabel7.TabIndex = 52
        Me.NewLabel7.TabStop = False
        Me.NewLabel7.Visible = False
        '
        'WaitView4
        '
        Me.WaitView4.BackColor = System.Drawing.Color.Transparent
        Me.WaitView4.Image = My.Resources.Resources.loading
        Me.WaitView4.Location = New System.Drawing.Point(699, 153)
        Me.WaitView4.Name = "WaitView4"
        Me.WaitView4.Size = New System.Drawing.Size(35, 35)
        Me.WaitView4.TabIndex = 47
        Me.WaitView4.TabStop = False
        Me.WaitView4.Visible = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(279, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(580, 2)
        Me.Label9.TabIndex = 46
        '
        'ShowPanel3
        '
        Me.ShowPanel3.BackColor = System.Drawing.Color.Transparent
        Me.ShowPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShowPanel3.Location = New System.Drawing.Point(278, 197)
        Me.ShowPanel3.Name = "ShowPanel3"
        Me.ShowPanel3.Size = New System.Drawing.Size(576, 198)
        Me.ShowPanel3.TabIndex = 45
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImage = My.Resources.Resources.bc
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.SystemColors.Control
        Me.Button6.Location = New System.Drawing.Point(376, 158)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(86, 31)
        Me.Button6.TabIndex = 44
        Me.Button6.UseVisualStyleBackColor = False
        '
        'translateButton3
        '
        Me.translateButton3.BackColor = System.Drawing.Color.Transparent
        Me.translateButton3.BackgroundImage = My.Resources.Resources.fy
        Me.translateButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.translateButton3.FlatAppearance.BorderSize = 0
        Me.translateButton3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.translateButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.translateButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.translateButton3.Location = New System.Drawing.Point(278, 159)
        Me.translateButton3.Name = "translateButton3"
        Me.translateButton3.Size = New System.Drawing.Size(77, 28)
        Me.translateButton3.TabIndex = 43
        Me.translateButton3.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(369, 410)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(328, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "以上内容仅供参考，如果正式使用请定制翻译"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(278, 99)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(576, 48)
        Me.TextBox4.TabIndex = 4
        '
        'NewName2
        '
        Me.NewName2.BackColor = System.Drawing.Color.Transparent
        Me.NewName2.Image = My.Resources.Resources.yzfy
        Me.NewName2.Location = New System.Drawing.Point(343, 21)
        Me.NewName2.Name = "NewName2"
        Me.NewName2.Size = New System.Drawing.Size(174, 38)
        Me.NewName2.TabIndex = 3
        Me.NewName2.TabStop = False
        '
        'NewName1
        '
        Me.NewName1.BackColor = System.Drawing.Color.Transparent
        Me.NewName1.Image = My.Resources.Resources.yin1
        Me.NewName1.Location = New System.Drawing.Point(278, 21)
        Me.NewName1.Name = "NewName1"
        Me.NewName1.Size = New System.Drawing.Size(60, 56)
        Me.NewName1.TabIndex = 2
        Me.NewName1.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.PictureBox4)
        Me.Panel6.Location = New System.Drawing.Point(0, 99)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(900, 500)
        Me.Panel6.TabIndex = 61
        Me.Panel6.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.UserHelp
        Me.PictureBox4.Location = New System.Drawing.Point(0, -97)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(880, 1700)
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'HomePicture
        '
        Me.HomePicture.InitialImage = My.Resources.Resources.loading
        Me.HomePicture.Location = New System.Drawing.Point(0, 99)
        Me.HomePicture.Name = "HomePicture"
        Me.HomePicture.Size = New System.Drawing.Size(900, 502)
        Me.HomePicture.TabIndex = 62
        Me.HomePicture.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.PPT2)
        Me.Panel8.Controls.Add(Me.Label2)
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Controls.Add(Me.DLV)
        Me.Panel8.Location = New System.Drawing.Point(0, 99)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(900, 600)
        Me.Panel8.TabIndex = 64
        Me.Panel8.Visible = False
        '
        'PPT2
        '
        Me.PPT2.AutoSize = True
        Me.PPT2.BackColor = System.Drawing.Color.Transparent
        Me.PPT2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PPT2.Location = New System.Drawing.Point(743, 479)
        Me.PPT2.Name = "PPT2"
        Me.PPT2.Size = New System.Drawing.Size(23, 12)
        Me.PPT2.TabIndex = 36
        Me.PPT2.Text = "1/1"
        Me.PPT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(662, 480)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "上一页"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(799, 480)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "下一页"
        '
        'DLV
        '
        Me.DLV.BackgroundImage = My.Resources.Resources.record_bg
        Me.DLV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DLV.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.DLV.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.DLV.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.DLV.GridLines = True
        Me.DLV.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.DLV.Location = New System.Drawing.Point(12, 13)
        Me.DLV.Name = "DLV"
        Me.DLV.Scrollable = False
        Me.DLV.Size = New System.Drawing.Size(876, 450)
        Me.DLV.SmallImageList = Me.ImageList1
        Me.DLV.TabIndex = 29
        Me.DLV.UseCompatibleStateImageBehavior = False
        Me.DLV.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 500
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Width = 200
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Width = 200
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.WebBrowser1)
        Me.Panel7.Location = New System.Drawing.Point(0, 99)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(900, 500)
        Me.Panel7.TabIndex = 66
        Me.Panel7.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(900, 500)
        Me.WebBrowser1.TabIndex = 0
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.WebBrowser2)
        Me.Panel9.Location = New System.Drawing.Point(0, 99)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(900, 500)
        Me.Panel9.TabIndex = 67
        Me.Panel9.Visible = False
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(900, 500)
        Me.WebBrowser2.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label17.Location = New System.Drawing.Point(21, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(220, 12)
        Me.Label17.TabIndex = 68
        Me.Label17.Text = "华苑翻译客户服务端"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.topbg_snew
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.InfoTop4)
        Me.Controls.Add(Me.InfoTop3)
        Me.Controls.Add(Me.InfoTop1)
        Me.Controls.Add(Me.InfoTop2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.HomePicture)
        Me.Controls.Add(Me.InfoButton7)
        Me.Controls.Add(Me.InfoButton2)
        Me.Controls.Add(Me.InfoButton8)
        Me.Controls.Add(Me.InfoButton1)
        Me.Controls.Add(Me.InfoButton4)
        Me.Controls.Add(Me.InfoButton6)
        Me.Controls.Add(Me.InfoButton5)
        Me.Controls.Add(Me.InfoButton3)
        Me.Controls.Add(Me.InfoButton10)
        Me.Controls.Add(Me.InfoButton9)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "华苑蒙古文翻译客户端"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShowPanel1.ResumeLayout(False)
        CType(Me.WaitView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.ImgName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaitView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.SP.Panel1.ResumeLayout(False)
        Me.SP.Panel1.PerformLayout()
        Me.SP.Panel2.ResumeLayout(False)
        Me.SP.Panel2.PerformLayout()
        Me.SP.ResumeLayout(False)
        CType(Me.WaitView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UploadPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoButton4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoButton5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoButton6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoButton7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoButton8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoButton9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoButton10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.NewLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaitView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewName1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ALV As System.Windows.Forms.ListView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.PictureBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents CuText1 As System.Windows.Forms.TextBox
    Friend WithEvents CuText10 As System.Windows.Forms.TextBox
    Friend WithEvents CuText11 As System.Windows.Forms.TextBox
    Friend WithEvents CuText12 As System.Windows.Forms.TextBox
    Friend WithEvents CuText13 As System.Windows.Forms.Label
    Friend WithEvents CuText14 As System.Windows.Forms.Label
    Friend WithEvents CuText2 As System.Windows.Forms.TextBox
    Friend WithEvents CuText3 As System.Windows.Forms.TextBox
    Friend WithEvents CuText4 As System.Windows.Forms.TextBox
    Friend WithEvents CuText5 As System.Windows.Forms.TextBox
    Friend WithEvents CuText6 As System.Windows.Forms.TextBox
    Friend WithEvents CuText7 As System.Windows.Forms.TextBox
    Friend WithEvents CuText8 As System.Windows.Forms.TextBox
    Friend WithEvents CuText9 As System.Windows.Forms.TextBox
    Friend WithEvents InfoButton1 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoButton10 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoButton2 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoButton3 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoButton4 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoButton5 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoButton6 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoButton7 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoButton8 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoButton9 As System.Windows.Forms.PictureBox
    Friend WithEvents LV As System.Windows.Forms.ListView
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureName As System.Windows.Forms.PictureBox
    Friend WithEvents SP As System.Windows.Forms.SplitContainer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WaitView1 As System.Windows.Forms.PictureBox
    Friend WithEvents WaitView2 As System.Windows.Forms.PictureBox
    Friend WithEvents WaitView3 As System.Windows.Forms.PictureBox
    Friend WithEvents translateButton2 As System.Windows.Forms.Button
    Friend WithEvents 设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 软件更新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
