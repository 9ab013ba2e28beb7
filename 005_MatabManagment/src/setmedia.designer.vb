<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class setmedia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(setmedia))
        Me.RadPageView1 = New Telerik.WinControls.UI.RadPageView()
        Me.RadPageViewPage4 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadLabel31 = New Telerik.WinControls.UI.RadLabel()
        Me.TextBoxSignature = New System.Windows.Forms.TextBox()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
        Me.smsnum = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.smspass = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel()
        Me.smsuser = New Telerik.WinControls.UI.RadTextBox()
        Me.RadButton8 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton9 = New Telerik.WinControls.UI.RadButton()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.RadPageView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageView1.SuspendLayout()
        Me.RadPageViewPage4.SuspendLayout()
        CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smsnum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smspass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smsuser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPageView1
        '
        Me.RadPageView1.Controls.Add(Me.RadPageViewPage4)
        Me.RadPageView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadPageView1.Font = New System.Drawing.Font("B Nazanin", 11.25!, System.Drawing.FontStyle.Bold)
        Me.RadPageView1.Location = New System.Drawing.Point(0, 0)
        Me.RadPageView1.Name = "RadPageView1"
        Me.RadPageView1.SelectedPage = Me.RadPageViewPage4
        Me.RadPageView1.Size = New System.Drawing.Size(769, 259)
        Me.RadPageView1.TabIndex = 0
        Me.RadPageView1.Text = "RadPageView1"
        CType(Me.RadPageView1.GetChildAt(0), Telerik.WinControls.UI.RadPageViewStripElement).StripButtons = CType(-1, Telerik.WinControls.UI.StripViewButtons)
        '
        'RadPageViewPage4
        '
        Me.RadPageViewPage4.Controls.Add(Me.RadLabel31)
        Me.RadPageViewPage4.Controls.Add(Me.TextBoxSignature)
        Me.RadPageViewPage4.Controls.Add(Me.RadLabel16)
        Me.RadPageViewPage4.Controls.Add(Me.smsnum)
        Me.RadPageViewPage4.Controls.Add(Me.RadLabel15)
        Me.RadPageViewPage4.Controls.Add(Me.smspass)
        Me.RadPageViewPage4.Controls.Add(Me.RadLabel14)
        Me.RadPageViewPage4.Controls.Add(Me.smsuser)
        Me.RadPageViewPage4.Controls.Add(Me.RadButton8)
        Me.RadPageViewPage4.Controls.Add(Me.RadButton9)
        Me.RadPageViewPage4.Location = New System.Drawing.Point(10, 47)
        Me.RadPageViewPage4.Name = "RadPageViewPage4"
        Me.RadPageViewPage4.Size = New System.Drawing.Size(748, 201)
        Me.RadPageViewPage4.Text = "تنظیمات پنل پیامک"
        '
        'RadLabel31
        '
        Me.RadLabel31.AutoSize = True
        Me.RadLabel31.BackColor = System.Drawing.Color.Transparent
        Me.RadLabel31.Font = New System.Drawing.Font("B Nazanin", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadLabel31.Location = New System.Drawing.Point(639, 125)
        Me.RadLabel31.Name = "RadLabel31"
        Me.RadLabel31.Size = New System.Drawing.Size(95, 28)
        Me.RadLabel31.TabIndex = 163
        Me.RadLabel31.Text = "امضای دیجیتال :"
        Me.RadLabel31.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.RadLabel31.ThemeName = "Office2010Black"
        '
        'TextBoxSignature
        '
        Me.TextBoxSignature.Location = New System.Drawing.Point(268, 122)
        Me.TextBoxSignature.Name = "TextBoxSignature"
        Me.TextBoxSignature.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSignature.Size = New System.Drawing.Size(365, 31)
        Me.TextBoxSignature.TabIndex = 162
        Me.TextBoxSignature.Text = "YOUR_SIGNATURE_KEY"
        '
        'RadLabel16
        '
        Me.RadLabel16.AutoSize = True
        Me.RadLabel16.BackColor = System.Drawing.Color.Transparent
        Me.RadLabel16.Font = New System.Drawing.Font("B Nazanin", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadLabel16.Location = New System.Drawing.Point(639, 86)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.Size = New System.Drawing.Size(84, 28)
        Me.RadLabel16.TabIndex = 100
        Me.RadLabel16.Text = "شماره پیامک :"
        Me.RadLabel16.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.RadLabel16.ThemeName = "Office2010Black"
        '
        'smsnum
        '
        Me.smsnum.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.smsnum.Location = New System.Drawing.Point(448, 88)
        Me.smsnum.Name = "smsnum"
        Me.smsnum.Size = New System.Drawing.Size(185, 28)
        Me.smsnum.TabIndex = 99
        Me.smsnum.TabStop = False
        Me.smsnum.Text = "10000000000000"
        Me.smsnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.smsnum.ThemeName = "Windows7"
        '
        'RadLabel15
        '
        Me.RadLabel15.AutoSize = True
        Me.RadLabel15.BackColor = System.Drawing.Color.Transparent
        Me.RadLabel15.Font = New System.Drawing.Font("B Nazanin", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadLabel15.Location = New System.Drawing.Point(639, 52)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.Size = New System.Drawing.Size(67, 28)
        Me.RadLabel15.TabIndex = 98
        Me.RadLabel15.Text = "کلمه عبور :"
        Me.RadLabel15.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.RadLabel15.ThemeName = "Office2010Black"
        '
        'smspass
        '
        Me.smspass.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.smspass.Location = New System.Drawing.Point(448, 54)
        Me.smspass.Name = "smspass"
        Me.smspass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.smspass.Size = New System.Drawing.Size(185, 28)
        Me.smspass.TabIndex = 97
        Me.smspass.TabStop = False
        Me.smspass.Text = "YOUR_PASSWORD"
        Me.smspass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.smspass.ThemeName = "Windows7"
        '
        'RadLabel14
        '
        Me.RadLabel14.AutoSize = True
        Me.RadLabel14.BackColor = System.Drawing.Color.Transparent
        Me.RadLabel14.Font = New System.Drawing.Font("B Nazanin", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadLabel14.Location = New System.Drawing.Point(639, 18)
        Me.RadLabel14.Name = "RadLabel14"
        Me.RadLabel14.Size = New System.Drawing.Size(68, 28)
        Me.RadLabel14.TabIndex = 96
        Me.RadLabel14.Text = "نام کاربری :"
        Me.RadLabel14.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.RadLabel14.ThemeName = "Office2010Black"
        '
        'smsuser
        '
        Me.smsuser.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.smsuser.Location = New System.Drawing.Point(448, 20)
        Me.smsuser.Name = "smsuser"
        Me.smsuser.Size = New System.Drawing.Size(185, 28)
        Me.smsuser.TabIndex = 95
        Me.smsuser.TabStop = False
        Me.smsuser.Text = "sampleuser"
        Me.smsuser.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.smsuser.ThemeName = "Windows7"
        '
        'RadButton8
        '
        Me.RadButton8.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadButton8.Image = CType(resources.GetObject("RadButton8.Image"), System.Drawing.Image)
        Me.RadButton8.Location = New System.Drawing.Point(106, 164)
        Me.RadButton8.Name = "RadButton8"
        Me.RadButton8.Size = New System.Drawing.Size(99, 34)
        Me.RadButton8.TabIndex = 161
        Me.RadButton8.Text = "ثبت"
        Me.RadButton8.ThemeName = "Windows7"
        '
        'RadButton9
        '
        Me.RadButton9.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadButton9.Image = CType(resources.GetObject("RadButton9.Image"), System.Drawing.Image)
        Me.RadButton9.Location = New System.Drawing.Point(1, 165)
        Me.RadButton9.Name = "RadButton9"
        Me.RadButton9.Size = New System.Drawing.Size(99, 33)
        Me.RadButton9.TabIndex = 160
        Me.RadButton9.Text = "   انصراف"
        Me.RadButton9.ThemeName = "Windows7"
        '
        'setmedia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(769, 259)
        Me.Controls.Add(Me.RadPageView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "setmedia"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "setmedia"
        CType(Me.RadPageView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageView1.ResumeLayout(False)
        Me.RadPageViewPage4.ResumeLayout(False)
        Me.RadPageViewPage4.PerformLayout()
        CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsnum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smspass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsuser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadPageView1 As Telerik.WinControls.UI.RadPageView
    Friend WithEvents RadPageViewPage4 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadLabel16 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents smsnum As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel15 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents smspass As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel14 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents smsuser As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadButton8 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton9 As Telerik.WinControls.UI.RadButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents RadLabel31 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents TextBoxSignature As System.Windows.Forms.TextBox
End Class
