<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class m2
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
        Me.RadTitleBar1 = New Telerik.WinControls.UI.RadTitleBar()
        Me.RadLabel25 = New Telerik.WinControls.UI.RadLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.msgtxt = New Telerik.WinControls.UI.RadTextBox()
        CType(Me.RadTitleBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadTitleBar1.SuspendLayout()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msgtxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadTitleBar1
        '
        Me.RadTitleBar1.Controls.Add(Me.msgtxt)
        Me.RadTitleBar1.Controls.Add(Me.RadLabel25)
        Me.RadTitleBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadTitleBar1.Location = New System.Drawing.Point(0, 0)
        Me.RadTitleBar1.Name = "RadTitleBar1"
        Me.RadTitleBar1.Size = New System.Drawing.Size(495, 103)
        Me.RadTitleBar1.TabIndex = 0
        Me.RadTitleBar1.TabStop = False
        Me.RadTitleBar1.ThemeName = "Office2010Black"
        '
        'RadLabel25
        '
        Me.RadLabel25.AutoSize = True
        Me.RadLabel25.BackColor = System.Drawing.Color.Transparent
        Me.RadLabel25.Font = New System.Drawing.Font("B Nazanin", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RadLabel25.Location = New System.Drawing.Point(203, 12)
        Me.RadLabel25.Name = "RadLabel25"
        Me.RadLabel25.Size = New System.Drawing.Size(75, 28)
        Me.RadLabel25.TabIndex = 119
        Me.RadLabel25.Text = "توجه نمائید :"
        Me.RadLabel25.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'msgtxt
        '
        Me.msgtxt.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.msgtxt.ForeColor = System.Drawing.Color.Red
        Me.msgtxt.HideSelection = False
        Me.msgtxt.Location = New System.Drawing.Point(12, 52)
        Me.msgtxt.Name = "msgtxt"
        Me.msgtxt.ReadOnly = True
        Me.msgtxt.Size = New System.Drawing.Size(471, 26)
        Me.msgtxt.TabIndex = 120
        Me.msgtxt.TabStop = False
        Me.msgtxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.msgtxt.ThemeName = "Office2010Black"
        '
        'm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(495, 103)
        Me.Controls.Add(Me.RadTitleBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(495, 103)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(495, 103)
        Me.Name = "m2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.RadTitleBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadTitleBar1.ResumeLayout(False)
        Me.RadTitleBar1.PerformLayout()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msgtxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadTitleBar1 As Telerik.WinControls.UI.RadTitleBar
    Friend WithEvents RadLabel25 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents msgtxt As Telerik.WinControls.UI.RadTextBox
End Class
