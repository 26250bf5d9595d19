<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fReg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fReg))
        Me.bclose = New System.Windows.Forms.Button()
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bhelp = New System.Windows.Forms.Button()
        Me.bsave = New System.Windows.Forms.Button()
        Me.bcan = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lPre = New System.Windows.Forms.Label()
        Me.Pro = New System.Windows.Forms.PictureBox()
        Me.ProBack = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.bGenerate = New System.Windows.Forms.Button()
        Me.sys = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabC = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lStatus = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.s5 = New System.Windows.Forms.MaskedTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.s4 = New System.Windows.Forms.MaskedTextBox()
        Me.s3 = New System.Windows.Forms.MaskedTextBox()
        Me.s2 = New System.Windows.Forms.MaskedTextBox()
        Me.s1 = New System.Windows.Forms.MaskedTextBox()
        Me.a1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.a2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.a5 = New System.Windows.Forms.MaskedTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.a3 = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.r4 = New System.Windows.Forms.MaskedTextBox()
        Me.a4 = New System.Windows.Forms.MaskedTextBox()
        Me.r3 = New System.Windows.Forms.MaskedTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.r2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.r1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.Pro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabC.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(544, 4)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(25, 23)
        Me.bclose.TabIndex = 26
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(270, 9)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 25
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(329, 9)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 24
        Me.Y.Visible = False
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ShowAlways = True
        '
        'bhelp
        '
        Me.bhelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bhelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bhelp.Location = New System.Drawing.Point(12, 278)
        Me.bhelp.Name = "bhelp"
        Me.bhelp.Size = New System.Drawing.Size(75, 23)
        Me.bhelp.TabIndex = 30
        Me.bhelp.Text = "Uninstall"
        Me.ToolTip.SetToolTip(Me.bhelp, "Uninstall WebPlaza")
        Me.bhelp.UseVisualStyleBackColor = True
        '
        'bsave
        '
        Me.bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bsave.Location = New System.Drawing.Point(463, 278)
        Me.bsave.Name = "bsave"
        Me.bsave.Size = New System.Drawing.Size(98, 23)
        Me.bsave.TabIndex = 28
        Me.bsave.Text = "Start DEMO"
        Me.ToolTip.SetToolTip(Me.bsave, "Start DEMO version")
        Me.bsave.UseVisualStyleBackColor = True
        '
        'bcan
        '
        Me.bcan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bcan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcan.Location = New System.Drawing.Point(382, 278)
        Me.bcan.Name = "bcan"
        Me.bcan.Size = New System.Drawing.Size(75, 23)
        Me.bcan.TabIndex = 32
        Me.bcan.Text = "Exit"
        Me.ToolTip.SetToolTip(Me.bcan, "Cancel")
        Me.bcan.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(93, 278)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "Reset"
        Me.ToolTip.SetToolTip(Me.Button1, "Cancel")
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'lPre
        '
        Me.lPre.AutoSize = True
        Me.lPre.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPre.Location = New System.Drawing.Point(421, 76)
        Me.lPre.Name = "lPre"
        Me.lPre.Size = New System.Drawing.Size(45, 15)
        Me.lPre.TabIndex = 82
        Me.lPre.Text = "4 of 15"
        Me.lPre.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.lPre, "Hard disk usage")
        '
        'Pro
        '
        Me.Pro.BackColor = System.Drawing.Color.GreenYellow
        Me.Pro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pro.Location = New System.Drawing.Point(77, 79)
        Me.Pro.Name = "Pro"
        Me.Pro.Size = New System.Drawing.Size(132, 9)
        Me.Pro.TabIndex = 81
        Me.Pro.TabStop = False
        Me.ToolTip.SetToolTip(Me.Pro, "Used space")
        '
        'ProBack
        '
        Me.ProBack.BackColor = System.Drawing.Color.Black
        Me.ProBack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProBack.Location = New System.Drawing.Point(76, 78)
        Me.ProBack.Name = "ProBack"
        Me.ProBack.Size = New System.Drawing.Size(339, 12)
        Me.ProBack.TabIndex = 80
        Me.ProBack.TabStop = False
        Me.ToolTip.SetToolTip(Me.ProBack, "Free space")
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(410, 169)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(123, 23)
        Me.Button2.TabIndex = 34
        Me.Button2.Text = "Activate now"
        Me.ToolTip.SetToolTip(Me.Button2, "Activate the product")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(458, 169)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 57
        Me.Button3.Text = "Activate"
        Me.ToolTip.SetToolTip(Me.Button3, "Activate the product")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'bGenerate
        '
        Me.bGenerate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bGenerate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bGenerate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bGenerate.Location = New System.Drawing.Point(9, 169)
        Me.bGenerate.Name = "bGenerate"
        Me.bGenerate.Size = New System.Drawing.Size(86, 23)
        Me.bGenerate.TabIndex = 58
        Me.bGenerate.Text = "Re-Generate"
        Me.ToolTip.SetToolTip(Me.bGenerate, "Re generate the requred number")
        Me.bGenerate.UseVisualStyleBackColor = True
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(224, 9)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 23
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(2, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 18)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "WebPlaza activation"
        '
        'TabC
        '
        Me.TabC.Controls.Add(Me.TabPage1)
        Me.TabC.Controls.Add(Me.TabPage2)
        Me.TabC.Location = New System.Drawing.Point(12, 35)
        Me.TabC.Name = "TabC"
        Me.TabC.Padding = New System.Drawing.Point(18, 8)
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(547, 234)
        Me.TabC.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabC.TabIndex = 31
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.lPre)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Pro)
        Me.TabPage1.Controls.Add(Me.ProBack)
        Me.TabPage1.Controls.Add(Me.lStatus)
        Me.TabPage1.Location = New System.Drawing.Point(4, 32)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(539, 198)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Status"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ImageIndex = 0
        Me.Label2.Location = New System.Drawing.Point(3, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(398, 15)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "After this 15 usages you will never run WebPlaza unless you activate it."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.ImageIndex = 0
        Me.Label32.Location = New System.Drawing.Point(73, 50)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(201, 15)
        Me.Label32.TabIndex = 79
        Me.Label32.Text = "Usages available for DEMO version"
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStatus.Location = New System.Drawing.Point(3, 7)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(530, 37)
        Me.lStatus.TabIndex = 33
        Me.lStatus.Text = "Your product is not activated. You can only use 15 usages with WebPlaza before ac" & _
    "tivation. Please activate the product."
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.s5)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.s4)
        Me.TabPage2.Controls.Add(Me.s3)
        Me.TabPage2.Controls.Add(Me.s2)
        Me.TabPage2.Controls.Add(Me.s1)
        Me.TabPage2.Controls.Add(Me.bGenerate)
        Me.TabPage2.Controls.Add(Me.a1)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.a2)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.a5)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.a3)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.r4)
        Me.TabPage2.Controls.Add(Me.a4)
        Me.TabPage2.Controls.Add(Me.r3)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.r2)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.r1)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 32)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(539, 198)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Activation"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(413, 137)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 13)
        Me.Label15.TabIndex = 67
        Me.Label15.Text = "-"
        '
        's5
        '
        Me.s5.Location = New System.Drawing.Point(429, 134)
        Me.s5.Mask = "00000"
        Me.s5.Name = "s5"
        Me.s5.Size = New System.Drawing.Size(75, 20)
        Me.s5.TabIndex = 66
        Me.s5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.s5.ValidatingType = GetType(Integer)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(317, 137)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(10, 13)
        Me.Label16.TabIndex = 64
        Me.Label16.Text = "-"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(224, 137)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(10, 13)
        Me.Label17.TabIndex = 65
        Me.Label17.Text = "-"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(131, 137)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 63
        Me.Label18.Text = "-"
        '
        's4
        '
        Me.s4.Location = New System.Drawing.Point(333, 134)
        Me.s4.Mask = "00000"
        Me.s4.Name = "s4"
        Me.s4.Size = New System.Drawing.Size(75, 20)
        Me.s4.TabIndex = 62
        Me.s4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.s4.ValidatingType = GetType(Integer)
        '
        's3
        '
        Me.s3.Location = New System.Drawing.Point(239, 134)
        Me.s3.Mask = "00000"
        Me.s3.Name = "s3"
        Me.s3.Size = New System.Drawing.Size(75, 20)
        Me.s3.TabIndex = 61
        Me.s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.s3.ValidatingType = GetType(Integer)
        '
        's2
        '
        Me.s2.Location = New System.Drawing.Point(145, 134)
        Me.s2.Mask = "00000"
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(75, 20)
        Me.s2.TabIndex = 60
        Me.s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.s2.ValidatingType = GetType(Integer)
        '
        's1
        '
        Me.s1.Location = New System.Drawing.Point(52, 134)
        Me.s1.Mask = "00000"
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(75, 20)
        Me.s1.TabIndex = 59
        Me.s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.s1.ValidatingType = GetType(Integer)
        '
        'a1
        '
        Me.a1.Location = New System.Drawing.Point(125, 50)
        Me.a1.Mask = "00000"
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(75, 20)
        Me.a1.TabIndex = 48
        Me.a1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.a1.ValidatingType = GetType(Integer)
        Me.a1.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(486, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 13)
        Me.Label14.TabIndex = 56
        Me.Label14.Text = "-"
        Me.Label14.Visible = False
        '
        'a2
        '
        Me.a2.Location = New System.Drawing.Point(218, 50)
        Me.a2.Mask = "00000"
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(75, 20)
        Me.a2.TabIndex = 49
        Me.a2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.a2.ValidatingType = GetType(Integer)
        Me.a2.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(317, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 13)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "-"
        '
        'a5
        '
        Me.a5.Location = New System.Drawing.Point(502, 50)
        Me.a5.Mask = "00000"
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(75, 20)
        Me.a5.TabIndex = 55
        Me.a5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.a5.ValidatingType = GetType(Integer)
        Me.a5.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(224, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(10, 13)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "-"
        '
        'a3
        '
        Me.a3.Location = New System.Drawing.Point(312, 50)
        Me.a3.Mask = "00000"
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(75, 20)
        Me.a3.TabIndex = 50
        Me.a3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.a3.ValidatingType = GetType(Integer)
        Me.a3.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(131, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 13)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "-"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(390, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 13)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "-"
        Me.Label11.Visible = False
        '
        'r4
        '
        Me.r4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.r4.Location = New System.Drawing.Point(333, 83)
        Me.r4.Mask = "00000"
        Me.r4.Name = "r4"
        Me.r4.ReadOnly = True
        Me.r4.Size = New System.Drawing.Size(75, 20)
        Me.r4.TabIndex = 41
        Me.r4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.r4.ValidatingType = GetType(Integer)
        '
        'a4
        '
        Me.a4.Location = New System.Drawing.Point(406, 50)
        Me.a4.Mask = "00000"
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(75, 20)
        Me.a4.TabIndex = 51
        Me.a4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.a4.ValidatingType = GetType(Integer)
        Me.a4.Visible = False
        '
        'r3
        '
        Me.r3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.r3.Location = New System.Drawing.Point(239, 83)
        Me.r3.Mask = "00000"
        Me.r3.Name = "r3"
        Me.r3.ReadOnly = True
        Me.r3.Size = New System.Drawing.Size(75, 20)
        Me.r3.TabIndex = 40
        Me.r3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.r3.ValidatingType = GetType(Integer)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(297, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "-"
        Me.Label12.Visible = False
        '
        'r2
        '
        Me.r2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.r2.Location = New System.Drawing.Point(145, 83)
        Me.r2.Mask = "00000"
        Me.r2.Name = "r2"
        Me.r2.ReadOnly = True
        Me.r2.Size = New System.Drawing.Size(75, 20)
        Me.r2.TabIndex = 39
        Me.r2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.r2.ValidatingType = GetType(Integer)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(204, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 13)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "-"
        Me.Label13.Visible = False
        '
        'r1
        '
        Me.r1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.r1.Location = New System.Drawing.Point(52, 83)
        Me.r1.Mask = "00000"
        Me.r1.Name = "r1"
        Me.r1.ReadOnly = True
        Me.r1.Size = New System.Drawing.Size(75, 20)
        Me.r1.TabIndex = 34
        Me.r1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.r1.ValidatingType = GetType(Integer)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(194, 13)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Please enter the activate number below"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 13)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Reqired number to activate"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(166, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "(+00) 00 0000002"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(36, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "(+00) 00 0000001"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(301, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Please use following telephone lines to get the activation code"
        '
        'fReg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(571, 307)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.bcan)
        Me.Controls.Add(Me.TabC)
        Me.Controls.Add(Me.bhelp)
        Me.Controls.Add(Me.bsave)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fReg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WebPlaza activation"
        CType(Me.Pro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabC.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bhelp As System.Windows.Forms.Button
    Friend WithEvents bsave As System.Windows.Forms.Button
    Friend WithEvents TabC As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents bcan As System.Windows.Forms.Button
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lPre As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Pro As System.Windows.Forms.PictureBox
    Friend WithEvents ProBack As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents r1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents bGenerate As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents a5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents a4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents a3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents a2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents a1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents r4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents r3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents r2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents s5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents s4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents s3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents s2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents s1 As System.Windows.Forms.MaskedTextBox
End Class
