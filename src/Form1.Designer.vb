<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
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
        Dim BunifuButton1_State As Bunifu.UI.WinForms.BunifuButton.BunifuButton.StateProperties = New Bunifu.UI.WinForms.BunifuButton.BunifuButton.StateProperties()
        Dim BunifuButton2_State As Bunifu.UI.WinForms.BunifuButton.BunifuButton.StateProperties = New Bunifu.UI.WinForms.BunifuButton.BunifuButton.StateProperties()
        Dim BunifuButton3_State As Bunifu.UI.WinForms.BunifuButton.BunifuButton.StateProperties = New Bunifu.UI.WinForms.BunifuButton.BunifuButton.StateProperties()
        Dim BunifuButton4_State As Bunifu.UI.WinForms.BunifuButton.BunifuButton.StateProperties = New Bunifu.UI.WinForms.BunifuButton.BunifuButton.StateProperties()
        Dim BunifuButton5_State As Bunifu.UI.WinForms.BunifuButton.BunifuButton.StateProperties = New Bunifu.UI.WinForms.BunifuButton.BunifuButton.StateProperties()
        Me.BunifuButton1 = New Bunifu.UI.WinForms.BunifuButton.BunifuButton()
        Me.BunifuLabel1 = New Bunifu.UI.WinForms.BunifuLabel()
        Me.BunifuButton2 = New Bunifu.UI.WinForms.BunifuButton.BunifuButton()
        Me.BunifuButton3 = New Bunifu.UI.WinForms.BunifuButton.BunifuButton()
        Me.BunifuButton4 = New Bunifu.UI.WinForms.BunifuButton.BunifuButton()
        Me.BunifuButton5 = New Bunifu.UI.WinForms.BunifuButton.BunifuButton()
        Me.BunifuLabel2 = New Bunifu.UI.WinForms.BunifuLabel()
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.pcbExit = New System.Windows.Forms.PictureBox()
        Me.pcbMinimize = New System.Windows.Forms.PictureBox()
        CType(Me.pcbExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BunifuButton1
        '
        Me.BunifuButton1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuButton1.BackgroundImage = CType(resources.GetObject("BunifuButton1.BackgroundImage"), System.Drawing.Image)
        Me.BunifuButton1.ButtonText = "All LB Server"
        Me.BunifuButton1.ButtonTextMarginLeft = 0
        Me.BunifuButton1.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.BunifuButton1.DisabledFillColor = System.Drawing.Color.Gray
        Me.BunifuButton1.DisabledForecolor = System.Drawing.Color.White
        Me.BunifuButton1.ForeColor = System.Drawing.Color.White
        Me.BunifuButton1.IconLeftCursor = System.Windows.Forms.Cursors.Default
        Me.BunifuButton1.IconPadding = 10
        Me.BunifuButton1.IconRightCursor = System.Windows.Forms.Cursors.Default
        Me.BunifuButton1.IdleBorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BunifuButton1.IdleBorderRadius = 20
        Me.BunifuButton1.IdleBorderThickness = 0
        Me.BunifuButton1.IdleFillColor = System.Drawing.Color.Purple
        Me.BunifuButton1.IdleIconLeftImage = Nothing
        Me.BunifuButton1.IdleIconRightImage = Nothing
        Me.BunifuButton1.Location = New System.Drawing.Point(30, 69)
        Me.BunifuButton1.Name = "BunifuButton1"
        BunifuButton1_State.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(144, Byte), Integer))
        BunifuButton1_State.BorderRadius = 20
        BunifuButton1_State.BorderThickness = 0
        BunifuButton1_State.FillColor = System.Drawing.Color.Fuchsia
        BunifuButton1_State.IconLeftImage = Nothing
        BunifuButton1_State.IconRightImage = Nothing
        Me.BunifuButton1.onHoverState = BunifuButton1_State
        Me.BunifuButton1.Size = New System.Drawing.Size(135, 29)
        Me.BunifuButton1.TabIndex = 0
        Me.BunifuButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BunifuLabel1
        '
        Me.BunifuLabel1.AutoEllipsis = False
        Me.BunifuLabel1.CursorType = Nothing
        Me.BunifuLabel1.Font = New System.Drawing.Font("Lato", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuLabel1.ForeColor = System.Drawing.Color.White
        Me.BunifuLabel1.Location = New System.Drawing.Point(247, 12)
        Me.BunifuLabel1.Name = "BunifuLabel1"
        Me.BunifuLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BunifuLabel1.Size = New System.Drawing.Size(120, 31)
        Me.BunifuLabel1.TabIndex = 1
        Me.BunifuLabel1.Text = "LogicBlock"
        Me.BunifuLabel1.TextAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.BunifuLabel1.TextFormat = Bunifu.UI.WinForms.BunifuLabel.TextFormattingOptions.Default
        '
        'BunifuButton2
        '
        Me.BunifuButton2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuButton2.BackgroundImage = CType(resources.GetObject("BunifuButton2.BackgroundImage"), System.Drawing.Image)
        Me.BunifuButton2.ButtonText = "Dev Server"
        Me.BunifuButton2.ButtonTextMarginLeft = 0
        Me.BunifuButton2.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.BunifuButton2.DisabledFillColor = System.Drawing.Color.Gray
        Me.BunifuButton2.DisabledForecolor = System.Drawing.Color.White
        Me.BunifuButton2.ForeColor = System.Drawing.Color.White
        Me.BunifuButton2.IconLeftCursor = System.Windows.Forms.Cursors.Default
        Me.BunifuButton2.IconPadding = 10
        Me.BunifuButton2.IconRightCursor = System.Windows.Forms.Cursors.Default
        Me.BunifuButton2.IdleBorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BunifuButton2.IdleBorderRadius = 20
        Me.BunifuButton2.IdleBorderThickness = 0
        Me.BunifuButton2.IdleFillColor = System.Drawing.Color.Purple
        Me.BunifuButton2.IdleIconLeftImage = Nothing
        Me.BunifuButton2.IdleIconRightImage = Nothing
        Me.BunifuButton2.Location = New System.Drawing.Point(30, 104)
        Me.BunifuButton2.Name = "BunifuButton2"
        BunifuButton2_State.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(144, Byte), Integer))
        BunifuButton2_State.BorderRadius = 20
        BunifuButton2_State.BorderThickness = 0
        BunifuButton2_State.FillColor = System.Drawing.Color.Fuchsia
        BunifuButton2_State.IconLeftImage = Nothing
        BunifuButton2_State.IconRightImage = Nothing
        Me.BunifuButton2.onHoverState = BunifuButton2_State
        Me.BunifuButton2.Size = New System.Drawing.Size(135, 29)
        Me.BunifuButton2.TabIndex = 2
        Me.BunifuButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BunifuButton3
        '
        Me.BunifuButton3.BackColor = System.Drawing.Color.Transparent
        Me.BunifuButton3.BackgroundImage = CType(resources.GetObject("BunifuButton3.BackgroundImage"), System.Drawing.Image)
        Me.BunifuButton3.ButtonText = "LB Starter"
        Me.BunifuButton3.ButtonTextMarginLeft = 0
        Me.BunifuButton3.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.BunifuButton3.DisabledFillColor = System.Drawing.Color.Gray
        Me.BunifuButton3.DisabledForecolor = System.Drawing.Color.White
        Me.BunifuButton3.ForeColor = System.Drawing.Color.White
        Me.BunifuButton3.IconLeftCursor = System.Windows.Forms.Cursors.Default
        Me.BunifuButton3.IconPadding = 10
        Me.BunifuButton3.IconRightCursor = System.Windows.Forms.Cursors.Default
        Me.BunifuButton3.IdleBorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BunifuButton3.IdleBorderRadius = 20
        Me.BunifuButton3.IdleBorderThickness = 0
        Me.BunifuButton3.IdleFillColor = System.Drawing.Color.Purple
        Me.BunifuButton3.IdleIconLeftImage = Nothing
        Me.BunifuButton3.IdleIconRightImage = Nothing
        Me.BunifuButton3.Location = New System.Drawing.Point(30, 139)
        Me.BunifuButton3.Name = "BunifuButton3"
        BunifuButton3_State.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(144, Byte), Integer))
        BunifuButton3_State.BorderRadius = 20
        BunifuButton3_State.BorderThickness = 0
        BunifuButton3_State.FillColor = System.Drawing.Color.Fuchsia
        BunifuButton3_State.IconLeftImage = Nothing
        BunifuButton3_State.IconRightImage = Nothing
        Me.BunifuButton3.onHoverState = BunifuButton3_State
        Me.BunifuButton3.Size = New System.Drawing.Size(135, 29)
        Me.BunifuButton3.TabIndex = 3
        Me.BunifuButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BunifuButton4
        '
        Me.BunifuButton4.BackColor = System.Drawing.Color.Transparent
        Me.BunifuButton4.BackgroundImage = CType(resources.GetObject("BunifuButton4.BackgroundImage"), System.Drawing.Image)
        Me.BunifuButton4.ButtonText = "Stop LB Server"
        Me.BunifuButton4.ButtonTextMarginLeft = 0
        Me.BunifuButton4.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.BunifuButton4.DisabledFillColor = System.Drawing.Color.Gray
        Me.BunifuButton4.DisabledForecolor = System.Drawing.Color.White
        Me.BunifuButton4.ForeColor = System.Drawing.Color.White
        Me.BunifuButton4.IconLeftCursor = System.Windows.Forms.Cursors.Default
        Me.BunifuButton4.IconPadding = 10
        Me.BunifuButton4.IconRightCursor = System.Windows.Forms.Cursors.Default
        Me.BunifuButton4.IdleBorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BunifuButton4.IdleBorderRadius = 20
        Me.BunifuButton4.IdleBorderThickness = 0
        Me.BunifuButton4.IdleFillColor = System.Drawing.Color.Purple
        Me.BunifuButton4.IdleIconLeftImage = Nothing
        Me.BunifuButton4.IdleIconRightImage = Nothing
        Me.BunifuButton4.Location = New System.Drawing.Point(30, 174)
        Me.BunifuButton4.Name = "BunifuButton4"
        BunifuButton4_State.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(144, Byte), Integer))
        BunifuButton4_State.BorderRadius = 20
        BunifuButton4_State.BorderThickness = 0
        BunifuButton4_State.FillColor = System.Drawing.Color.Fuchsia
        BunifuButton4_State.IconLeftImage = Nothing
        BunifuButton4_State.IconRightImage = Nothing
        Me.BunifuButton4.onHoverState = BunifuButton4_State
        Me.BunifuButton4.Size = New System.Drawing.Size(135, 29)
        Me.BunifuButton4.TabIndex = 4
        Me.BunifuButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BunifuButton5
        '
        Me.BunifuButton5.BackColor = System.Drawing.Color.Transparent
        Me.BunifuButton5.BackgroundImage = CType(resources.GetObject("BunifuButton5.BackgroundImage"), System.Drawing.Image)
        Me.BunifuButton5.ButtonText = "Start Invent"
        Me.BunifuButton5.ButtonTextMarginLeft = 0
        Me.BunifuButton5.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.BunifuButton5.DisabledFillColor = System.Drawing.Color.Gray
        Me.BunifuButton5.DisabledForecolor = System.Drawing.Color.White
        Me.BunifuButton5.ForeColor = System.Drawing.Color.White
        Me.BunifuButton5.IconLeftCursor = System.Windows.Forms.Cursors.Default
        Me.BunifuButton5.IconPadding = 10
        Me.BunifuButton5.IconRightCursor = System.Windows.Forms.Cursors.Default
        Me.BunifuButton5.IdleBorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BunifuButton5.IdleBorderRadius = 20
        Me.BunifuButton5.IdleBorderThickness = 0
        Me.BunifuButton5.IdleFillColor = System.Drawing.Color.Purple
        Me.BunifuButton5.IdleIconLeftImage = Nothing
        Me.BunifuButton5.IdleIconRightImage = Nothing
        Me.BunifuButton5.Location = New System.Drawing.Point(30, 209)
        Me.BunifuButton5.Name = "BunifuButton5"
        BunifuButton5_State.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(144, Byte), Integer))
        BunifuButton5_State.BorderRadius = 20
        BunifuButton5_State.BorderThickness = 0
        BunifuButton5_State.FillColor = System.Drawing.Color.Fuchsia
        BunifuButton5_State.IconLeftImage = Nothing
        BunifuButton5_State.IconRightImage = Nothing
        Me.BunifuButton5.onHoverState = BunifuButton5_State
        Me.BunifuButton5.Size = New System.Drawing.Size(135, 29)
        Me.BunifuButton5.TabIndex = 5
        Me.BunifuButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BunifuLabel2
        '
        Me.BunifuLabel2.AutoEllipsis = False
        Me.BunifuLabel2.CursorType = Nothing
        Me.BunifuLabel2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuLabel2.ForeColor = System.Drawing.Color.White
        Me.BunifuLabel2.Location = New System.Drawing.Point(129, 269)
        Me.BunifuLabel2.Name = "BunifuLabel2"
        Me.BunifuLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BunifuLabel2.Size = New System.Drawing.Size(355, 19)
        Me.BunifuLabel2.TabIndex = 7
        Me.BunifuLabel2.Text = "Yet another experience with Bluefield Studio"
        Me.BunifuLabel2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.BunifuLabel2.TextFormat = Bunifu.UI.WinForms.BunifuLabel.TextFormattingOptions.Default
        '
        'BunifuDragControl1
        '
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Me
        Me.BunifuDragControl1.Vertical = True
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 50
        Me.BunifuElipse1.TargetControl = Me
        '
        'pcbExit
        '
        Me.pcbExit.BackColor = System.Drawing.Color.Transparent
        Me.pcbExit.Image = My.Resources.Resources.delete_sign_512px
        Me.pcbExit.Location = New System.Drawing.Point(558, 12)
        Me.pcbExit.Name = "pcbExit"
        Me.pcbExit.Size = New System.Drawing.Size(20, 20)
        Me.pcbExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcbExit.TabIndex = 8
        Me.pcbExit.TabStop = False
        '
        'pcbMinimize
        '
        Me.pcbMinimize.BackColor = System.Drawing.Color.Transparent
        Me.pcbMinimize.Image = My.Resources.Resources.minimize_window_512px
        Me.pcbMinimize.Location = New System.Drawing.Point(530, 12)
        Me.pcbMinimize.Name = "pcbMinimize"
        Me.pcbMinimize.Size = New System.Drawing.Size(20, 20)
        Me.pcbMinimize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcbMinimize.TabIndex = 9
        Me.pcbMinimize.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.main
        Me.ClientSize = New System.Drawing.Size(600, 300)
        Me.Controls.Add(Me.pcbMinimize)
        Me.Controls.Add(Me.pcbExit)
        Me.Controls.Add(Me.BunifuLabel2)
        Me.Controls.Add(Me.BunifuButton5)
        Me.Controls.Add(Me.BunifuButton4)
        Me.Controls.Add(Me.BunifuButton3)
        Me.Controls.Add(Me.BunifuButton2)
        Me.Controls.Add(Me.BunifuLabel1)
        Me.Controls.Add(Me.BunifuButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.pcbExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BunifuLabel1 As Bunifu.UI.WinForms.BunifuLabel
    Friend WithEvents BunifuButton1 As Bunifu.UI.WinForms.BunifuButton.BunifuButton
    Friend WithEvents BunifuButton5 As Bunifu.UI.WinForms.BunifuButton.BunifuButton
    Friend WithEvents BunifuButton4 As Bunifu.UI.WinForms.BunifuButton.BunifuButton
    Friend WithEvents BunifuButton3 As Bunifu.UI.WinForms.BunifuButton.BunifuButton
    Friend WithEvents BunifuButton2 As Bunifu.UI.WinForms.BunifuButton.BunifuButton
    Friend WithEvents BunifuLabel2 As Bunifu.UI.WinForms.BunifuLabel
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents pcbExit As PictureBox
    Friend WithEvents pcbMinimize As PictureBox
End Class
