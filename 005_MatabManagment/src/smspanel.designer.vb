<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class smspanel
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
        Dim RadLabel1 As Telerik.WinControls.UI.RadLabel
        Dim RadStatusStrip1 As Telerik.WinControls.UI.RadStatusStrip
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(smspanel))
        Dim Node1 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim loadnumber As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim loadlistm As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim loadlistt As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim smssendg As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim smssends As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim Node4 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim sms1 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim sms2 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim sms3 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Me.RadButtonElement2 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadLabelElement1 = New Telerik.WinControls.UI.RadLabelElement()
        Me.chargnum = New Telerik.WinControls.UI.RadLabelElement()
        Me.RadLabelElement2 = New Telerik.WinControls.UI.RadLabelElement()
        Me.RadLabelElement3 = New Telerik.WinControls.UI.RadLabelElement()
        Me.countlist = New Telerik.WinControls.UI.RadLabelElement()
        Me.RadLabelElement4 = New Telerik.WinControls.UI.RadLabelElement()
        Me.RadLabelElement5 = New Telerik.WinControls.UI.RadLabelElement()
        Me.panelnumber = New Telerik.WinControls.UI.RadLabelElement()
        Me.RadLabelElement6 = New Telerik.WinControls.UI.RadLabelElement()
        Me.RadButtonElement1 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadTitleBar1 = New Telerik.WinControls.UI.RadTitleBar()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RadPageView1 = New Telerik.WinControls.UI.RadPageView()
        Me.RadPageViewPage1 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.smscn = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtsms = New System.Windows.Forms.RichTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadTreeView1 = New Telerik.WinControls.UI.RadTreeView()
        Me.smscont = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.smstype = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.خالیکردنلیستToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.smsnumber = New System.Windows.Forms.TextBox()
        Me.Windows7Theme1 = New Telerik.WinControls.Themes.Windows7Theme()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RadDesktopAlert1 = New Telerik.WinControls.UI.RadDesktopAlert(Me.components)
        Me.AquaTheme1 = New Telerik.WinControls.Themes.AquaTheme()
        Me.SendSMS1 = New PARSGREEN.API_SendSMS.SendSMS()
        RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        RadStatusStrip1 = New Telerik.WinControls.UI.RadStatusStrip()
        CType(RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RadStatusStrip1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTitleBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadTitleBar1.SuspendLayout()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPageView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageView1.SuspendLayout()
        Me.RadPageViewPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.RadTreeView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadLabel1
        '
        RadLabel1.AutoSize = True
        RadLabel1.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold)
        RadLabel1.Location = New System.Drawing.Point(67, 21)
        RadLabel1.Name = "RadLabel1"
        RadLabel1.Size = New System.Drawing.Size(111, 29)
        RadLabel1.TabIndex = 0
        RadLabel1.Text = "درحال بارگذاری ..."
        RadLabel1.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'RadStatusStrip1
        '
        RadStatusStrip1.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Bold)
        RadStatusStrip1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement2, Me.RadLabelElement1, Me.chargnum, Me.RadLabelElement2, Me.RadLabelElement3, Me.countlist, Me.RadLabelElement4, Me.RadLabelElement5, Me.panelnumber, Me.RadLabelElement6, Me.RadButtonElement1})
        RadStatusStrip1.Location = New System.Drawing.Point(0, 592)
        RadStatusStrip1.Name = "RadStatusStrip1"
        RadStatusStrip1.Size = New System.Drawing.Size(657, 40)
        RadStatusStrip1.TabIndex = 208
        RadStatusStrip1.Text = "RadStatusStrip1"
        RadStatusStrip1.ThemeName = "ControlDefault"
        '
        'RadButtonElement2
        '
        Me.RadButtonElement2.AccessibleDescription = "          بررسی مجدد اتصال"
        Me.RadButtonElement2.AccessibleName = "          بررسی مجدد اتصال"
        Me.RadButtonElement2.Image = CType(resources.GetObject("RadButtonElement2.Image"), System.Drawing.Image)
        Me.RadButtonElement2.Name = "RadButtonElement2"
        RadStatusStrip1.SetSpring(Me.RadButtonElement2, False)
        Me.RadButtonElement2.Text = "          بررسی مجدد اتصال"
        Me.RadButtonElement2.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadLabelElement1
        '
        Me.RadLabelElement1.AccessibleDescription = "میزان شارژ سامانه  :"
        Me.RadLabelElement1.AccessibleName = "میزان شارژ سامانه  :"
        Me.RadLabelElement1.Name = "RadLabelElement1"
        RadStatusStrip1.SetSpring(Me.RadLabelElement1, False)
        Me.RadLabelElement1.Text = "میزان شارژ سامانه  :"
        Me.RadLabelElement1.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.RadLabelElement1.TextWrap = True
        Me.RadLabelElement1.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'chargnum
        '
        Me.chargnum.AccessibleDescription = "0"
        Me.chargnum.AccessibleName = "0"
        Me.chargnum.Name = "chargnum"
        RadStatusStrip1.SetSpring(Me.chargnum, False)
        Me.chargnum.Text = "0"
        Me.chargnum.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.chargnum.TextWrap = True
        Me.chargnum.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadLabelElement2
        '
        Me.RadLabelElement2.AccessibleDescription = "|"
        Me.RadLabelElement2.AccessibleName = "|"
        Me.RadLabelElement2.Name = "RadLabelElement2"
        RadStatusStrip1.SetSpring(Me.RadLabelElement2, False)
        Me.RadLabelElement2.Text = "|"
        Me.RadLabelElement2.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.RadLabelElement2.TextWrap = True
        Me.RadLabelElement2.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadLabelElement3
        '
        Me.RadLabelElement3.AccessibleDescription = "تعداد پیامها در لیست :"
        Me.RadLabelElement3.AccessibleName = "تعداد پیامها در لیست :"
        Me.RadLabelElement3.Name = "RadLabelElement3"
        RadStatusStrip1.SetSpring(Me.RadLabelElement3, False)
        Me.RadLabelElement3.Text = "تعداد پیامها در لیست :"
        Me.RadLabelElement3.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.RadLabelElement3.TextWrap = True
        Me.RadLabelElement3.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'countlist
        '
        Me.countlist.AccessibleDescription = "0"
        Me.countlist.AccessibleName = "0"
        Me.countlist.Name = "countlist"
        RadStatusStrip1.SetSpring(Me.countlist, False)
        Me.countlist.Text = "0"
        Me.countlist.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.countlist.TextWrap = True
        Me.countlist.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadLabelElement4
        '
        Me.RadLabelElement4.AccessibleDescription = "|"
        Me.RadLabelElement4.AccessibleName = "|"
        Me.RadLabelElement4.Name = "RadLabelElement4"
        RadStatusStrip1.SetSpring(Me.RadLabelElement4, False)
        Me.RadLabelElement4.Text = "|"
        Me.RadLabelElement4.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.RadLabelElement4.TextWrap = True
        Me.RadLabelElement4.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadLabelElement5
        '
        Me.RadLabelElement5.AccessibleDescription = "شماره سامانه :"
        Me.RadLabelElement5.AccessibleName = "شماره سامانه :"
        Me.RadLabelElement5.Name = "RadLabelElement5"
        RadStatusStrip1.SetSpring(Me.RadLabelElement5, False)
        Me.RadLabelElement5.Text = "شماره سامانه :"
        Me.RadLabelElement5.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.RadLabelElement5.TextWrap = True
        Me.RadLabelElement5.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'panelnumber
        '
        Me.panelnumber.AccessibleDescription = "0"
        Me.panelnumber.AccessibleName = "0"
        Me.panelnumber.Name = "panelnumber"
        RadStatusStrip1.SetSpring(Me.panelnumber, False)
        Me.panelnumber.Text = "0"
        Me.panelnumber.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.panelnumber.TextWrap = True
        Me.panelnumber.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadLabelElement6
        '
        Me.RadLabelElement6.AccessibleDescription = "|"
        Me.RadLabelElement6.AccessibleName = "|"
        Me.RadLabelElement6.Name = "RadLabelElement6"
        RadStatusStrip1.SetSpring(Me.RadLabelElement6, False)
        Me.RadLabelElement6.Text = "|"
        Me.RadLabelElement6.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.RadLabelElement6.TextWrap = True
        Me.RadLabelElement6.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadButtonElement1
        '
        Me.RadButtonElement1.AccessibleDescription = "       ذخیره لیست "
        Me.RadButtonElement1.AccessibleName = "       ذخیره لیست "
        Me.RadButtonElement1.Image = CType(resources.GetObject("RadButtonElement1.Image"), System.Drawing.Image)
        Me.RadButtonElement1.Name = "RadButtonElement1"
        RadStatusStrip1.SetSpring(Me.RadButtonElement1, False)
        Me.RadButtonElement1.Text = "تنظیمات پیامک"
        Me.RadButtonElement1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadButtonElement1.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadTitleBar1
        '
        Me.RadTitleBar1.Controls.Add(Me.CheckBox1)
        Me.RadTitleBar1.Controls.Add(Me.TextBox1)
        Me.RadTitleBar1.Controls.Add(Me.Label5)
        Me.RadTitleBar1.Controls.Add(RadStatusStrip1)
        Me.RadTitleBar1.Controls.Add(Me.RadGroupBox1)
        Me.RadTitleBar1.Controls.Add(Me.DataGridView1)
        Me.RadTitleBar1.Controls.Add(Me.RadPageView1)
        Me.RadTitleBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadTitleBar1.Location = New System.Drawing.Point(0, 0)
        Me.RadTitleBar1.Name = "RadTitleBar1"
        Me.RadTitleBar1.Size = New System.Drawing.Size(657, 632)
        Me.RadTitleBar1.TabIndex = 0
        Me.RadTitleBar1.TabStop = False
        Me.RadTitleBar1.ThemeName = "Windows7"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(382, 429)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(69, 17)
        Me.CheckBox1.TabIndex = 24
        Me.CheckBox1.Text = "IsRead ?"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox1.Location = New System.Drawing.Point(7, 39)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(498, 21)
        Me.TextBox1.TabIndex = 210
        Me.TextBox1.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label5.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(508, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 20)
        Me.Label5.TabIndex = 209
        Me.Label5.Text = "اخبار سایت :"
        Me.Label5.Visible = False
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.RadGroupBox1.Controls.Add(RadLabel1)
        Me.RadGroupBox1.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadGroupBox1.HeaderText = ""
        Me.RadGroupBox1.Location = New System.Drawing.Point(205, 258)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.RootElement.Padding = New System.Windows.Forms.Padding(2, 18, 2, 2)
        Me.RadGroupBox1.Size = New System.Drawing.Size(246, 70)
        Me.RadGroupBox1.TabIndex = 206
        Me.RadGroupBox1.ThemeName = "Office2010Blue"
        Me.RadGroupBox1.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(0, 280)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(657, 352)
        Me.DataGridView1.TabIndex = 2
        '
        'RadPageView1
        '
        Me.RadPageView1.Controls.Add(Me.RadPageViewPage1)
        Me.RadPageView1.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RadPageView1.Location = New System.Drawing.Point(0, 28)
        Me.RadPageView1.Name = "RadPageView1"
        Me.RadPageView1.SelectedPage = Me.RadPageViewPage1
        Me.RadPageView1.Size = New System.Drawing.Size(657, 257)
        Me.RadPageView1.TabIndex = 1
        Me.RadPageView1.Text = "RadPageView1"
        CType(Me.RadPageView1.GetChildAt(0), Telerik.WinControls.UI.RadPageViewStripElement).StripButtons = CType(-1, Telerik.WinControls.UI.StripViewButtons)
        '
        'RadPageViewPage1
        '
        Me.RadPageViewPage1.Controls.Add(Me.smscn)
        Me.RadPageViewPage1.Controls.Add(Me.Label6)
        Me.RadPageViewPage1.Controls.Add(Me.txtsms)
        Me.RadPageViewPage1.Controls.Add(Me.GroupBox2)
        Me.RadPageViewPage1.Controls.Add(Me.smscont)
        Me.RadPageViewPage1.Controls.Add(Me.Label4)
        Me.RadPageViewPage1.Controls.Add(Me.smstype)
        Me.RadPageViewPage1.Controls.Add(Me.Label3)
        Me.RadPageViewPage1.Controls.Add(Me.PictureBox7)
        Me.RadPageViewPage1.Controls.Add(Me.GroupBox1)
        Me.RadPageViewPage1.Controls.Add(Me.Label2)
        Me.RadPageViewPage1.Controls.Add(Me.Label1)
        Me.RadPageViewPage1.Controls.Add(Me.smsnumber)
        Me.RadPageViewPage1.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadPageViewPage1.Location = New System.Drawing.Point(10, 43)
        Me.RadPageViewPage1.Name = "RadPageViewPage1"
        Me.RadPageViewPage1.Size = New System.Drawing.Size(636, 203)
        Me.RadPageViewPage1.Text = "ارسال پیام"
        '
        'smscn
        '
        Me.smscn.AutoSize = True
        Me.smscn.Location = New System.Drawing.Point(367, 182)
        Me.smscn.Name = "smscn"
        Me.smscn.Size = New System.Drawing.Size(14, 20)
        Me.smscn.TabIndex = 201
        Me.smscn.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(402, 181)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 20)
        Me.Label6.TabIndex = 200
        Me.Label6.Text = "تعداد پیام :"
        '
        'txtsms
        '
        Me.txtsms.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsms.Location = New System.Drawing.Point(361, 42)
        Me.txtsms.Name = "txtsms"
        Me.txtsms.Size = New System.Drawing.Size(197, 103)
        Me.txtsms.TabIndex = 199
        Me.txtsms.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadTreeView1)
        Me.GroupBox2.Location = New System.Drawing.Point(155, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(198, 199)
        Me.GroupBox2.TabIndex = 198
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "عملیات :"
        '
        'RadTreeView1
        '
        Me.RadTreeView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.RadTreeView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadTreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadTreeView1.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadTreeView1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadTreeView1.LineColor = System.Drawing.Color.Orange
        Me.RadTreeView1.LineStyle = Telerik.WinControls.UI.TreeLineStyle.Dash
        Me.RadTreeView1.Location = New System.Drawing.Point(3, 24)
        Me.RadTreeView1.Name = "RadTreeView1"
        Node1.Expanded = True
        Node1.Name = "Node1"
        loadnumber.Name = "loadnumber"
        loadlistm.Name = "loadlistm"
        loadlistm.Text = "از لیست مخاطبین"
        loadlistt.Name = "loadlistt"
        loadlistt.Text = "از فایل تکست"
        loadnumber.Nodes.AddRange(New Telerik.WinControls.UI.RadTreeNode() {loadlistm, loadlistt})
        loadnumber.Text = "فراخوانی شماره"
        smssendg.Name = "smssendg"
        smssendg.Text = "ارسال پیام گروهی"
        smssends.Name = "smssends"
        smssends.Text = "ارسال پیام تکی"
        Node1.Nodes.AddRange(New Telerik.WinControls.UI.RadTreeNode() {loadnumber, smssendg, smssends})
        Node1.Text = "عملیات ارسال"
        Node4.Expanded = True
        Node4.Name = "Node4"
        sms1.Name = "sms1"
        sms1.Text = "لیست پیامک های ارسالی"
        sms2.Name = "sms2"
        sms2.Text = "لیست پیامکهای دریافتی"
        sms3.Name = "sms3"
        sms3.Text = "لیست کل پیامکها"
        sms3.Visible = False
        Node4.Nodes.AddRange(New Telerik.WinControls.UI.RadTreeNode() {sms1, sms2, sms3})
        Node4.Text = "عملیات دریافت پیامک"
        Me.RadTreeView1.Nodes.AddRange(New Telerik.WinControls.UI.RadTreeNode() {Node1, Node4})
        Me.RadTreeView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadTreeView1.ShowLines = True
        Me.RadTreeView1.Size = New System.Drawing.Size(192, 172)
        Me.RadTreeView1.TabIndex = 0
        Me.RadTreeView1.Text = "RadTreeView1"
        Me.RadTreeView1.ThemeName = "Windows7"
        '
        'smscont
        '
        Me.smscont.AutoSize = True
        Me.smscont.Location = New System.Drawing.Point(367, 156)
        Me.smscont.Name = "smscont"
        Me.smscont.Size = New System.Drawing.Size(14, 20)
        Me.smscont.TabIndex = 195
        Me.smscont.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(394, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 20)
        Me.Label4.TabIndex = 194
        Me.Label4.Text = "تعداد حروف :"
        '
        'smstype
        '
        Me.smstype.FormattingEnabled = True
        Me.smstype.Items.AddRange(New Object() {"پیام معمولی", "پیام هشداری"})
        Me.smstype.Location = New System.Drawing.Point(468, 151)
        Me.smstype.Name = "smstype"
        Me.smstype.Size = New System.Drawing.Size(91, 28)
        Me.smstype.TabIndex = 190
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(566, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 20)
        Me.Label3.TabIndex = 189
        Me.Label3.Text = "نوع پیام :"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(359, 8)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(29, 28)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 188
        Me.PictureBox7.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 200)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "لیست شماره ها :"
        '
        'ListBox1
        '
        Me.ListBox1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Location = New System.Drawing.Point(3, 24)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox1.Size = New System.Drawing.Size(143, 173)
        Me.ListBox1.TabIndex = 0
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.خالیکردنلیستToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(157, 28)
        '
        'خالیکردنلیستToolStripMenuItem
        '
        Me.خالیکردنلیستToolStripMenuItem.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Bold)
        Me.خالیکردنلیستToolStripMenuItem.Image = CType(resources.GetObject("خالیکردنلیستToolStripMenuItem.Image"), System.Drawing.Image)
        Me.خالیکردنلیستToolStripMenuItem.Name = "خالیکردنلیستToolStripMenuItem"
        Me.خالیکردنلیستToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.خالیکردنلیستToolStripMenuItem.Text = "خالی کردن لیست"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(566, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "متن پیام :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(566, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "شماره تلفن :"
        '
        'smsnumber
        '
        Me.smsnumber.Location = New System.Drawing.Point(390, 8)
        Me.smsnumber.Name = "smsnumber"
        Me.smsnumber.Size = New System.Drawing.Size(170, 28)
        Me.smsnumber.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'RadDesktopAlert1
        '
        Me.RadDesktopAlert1.AutoCloseDelay = 3
        Me.RadDesktopAlert1.CaptionText = "توجه فرمائید ..."
        Me.RadDesktopAlert1.ContentImage = CType(resources.GetObject("RadDesktopAlert1.ContentImage"), System.Drawing.Image)
        Me.RadDesktopAlert1.ContentText = "پیغام تست خطا"
        Me.RadDesktopAlert1.FadeAnimationFrames = 50
        Me.RadDesktopAlert1.FadeAnimationSpeed = 5
        Me.RadDesktopAlert1.Opacity = CType(1, Single)
        Me.RadDesktopAlert1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadDesktopAlert1.ScreenPosition = Telerik.WinControls.UI.AlertScreenPosition.BottomRight
        Me.RadDesktopAlert1.ShowCloseButton = False
        Me.RadDesktopAlert1.ShowOptionsButton = False
        Me.RadDesktopAlert1.ShowPinButton = False
        Me.RadDesktopAlert1.ThemeName = "Aqua"
        '
        'SendSMS1
        '
        Me.SendSMS1.Credentials = Nothing
        Me.SendSMS1.Url = "http://login.parsgreen.com/api/SendSMS.asmx"
        Me.SendSMS1.UseDefaultCredentials = False
        '
        'smspanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 632)
        Me.Controls.Add(Me.RadTitleBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "smspanel"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RadStatusStrip1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTitleBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadTitleBar1.ResumeLayout(False)
        Me.RadTitleBar1.PerformLayout()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        Me.RadGroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPageView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageView1.ResumeLayout(False)
        Me.RadPageViewPage1.ResumeLayout(False)
        Me.RadPageViewPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.RadTreeView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadTitleBar1 As Telerik.WinControls.UI.RadTitleBar
    Friend WithEvents Windows7Theme1 As Telerik.WinControls.Themes.Windows7Theme
    Friend WithEvents RadPageView1 As Telerik.WinControls.UI.RadPageView
    Friend WithEvents RadPageViewPage1 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents smsnumber As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents smstype As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents smscont As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadTreeView1 As Telerik.WinControls.UI.RadTreeView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents txtsms As System.Windows.Forms.RichTextBox
    Friend WithEvents smscn As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RadLabelElement1 As Telerik.WinControls.UI.RadLabelElement
    Friend WithEvents chargnum As Telerik.WinControls.UI.RadLabelElement
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents خالیکردنلیستToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadLabelElement2 As Telerik.WinControls.UI.RadLabelElement
    Friend WithEvents RadLabelElement3 As Telerik.WinControls.UI.RadLabelElement
    Friend WithEvents countlist As Telerik.WinControls.UI.RadLabelElement
    Friend WithEvents RadLabelElement4 As Telerik.WinControls.UI.RadLabelElement
    Friend WithEvents RadLabelElement5 As Telerik.WinControls.UI.RadLabelElement
    Friend WithEvents panelnumber As Telerik.WinControls.UI.RadLabelElement
    Friend WithEvents RadButtonElement1 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadLabelElement6 As Telerik.WinControls.UI.RadLabelElement
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents RadDesktopAlert1 As Telerik.WinControls.UI.RadDesktopAlert
    Friend WithEvents AquaTheme1 As Telerik.WinControls.Themes.AquaTheme
    Friend WithEvents RadButtonElement2 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SendSMS1 As PARSGREEN.API_SendSMS.SendSMS
End Class
