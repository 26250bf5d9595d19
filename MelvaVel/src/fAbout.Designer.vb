<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fAbout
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
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fAbout))
    Me.Label1 = New System.Windows.Forms.Label
    Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
    Me.bclose = New System.Windows.Forms.Button
    Me.bOk = New System.Windows.Forms.Button
    Me.X = New System.Windows.Forms.TextBox
    Me.Y = New System.Windows.Forms.TextBox
    Me.sys = New System.Windows.Forms.Button
    Me.pIcon = New System.Windows.Forms.PictureBox
    Me.Label2 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.lDes = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.Label5 = New System.Windows.Forms.Label
    Me.Label6 = New System.Windows.Forms.Label
    Me.Label7 = New System.Windows.Forms.Label
    Me.Label8 = New System.Windows.Forms.Label
    Me.lDeployment = New System.Windows.Forms.Label
    Me.lSize = New System.Windows.Forms.Label
    Me.lVersion = New System.Windows.Forms.Label
    Me.lAuthor = New System.Windows.Forms.Label
    Me.lProduct = New System.Windows.Forms.Label
    Me.lcopyright = New System.Windows.Forms.Label
    Me.bSize = New System.Windows.Forms.Button
    Me.tUpdate = New System.Windows.Forms.Timer(Me.components)
    CType(Me.pIcon, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.Black
    Me.Label1.Location = New System.Drawing.Point(1, 6)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(49, 18)
    Me.Label1.TabIndex = 18
    Me.Label1.Text = "About"
    '
    'ToolTip
    '
    Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
    Me.ToolTip.ShowAlways = True
    '
    'bclose
    '
    Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.bclose.BackgroundImage = My.Resources.Resources.bClose
    Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
    Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.bclose.Location = New System.Drawing.Point(390, 2)
    Me.bclose.Name = "bclose"
    Me.bclose.Size = New System.Drawing.Size(25, 23)
    Me.bclose.TabIndex = 25
    Me.bclose.TabStop = False
    Me.ToolTip.SetToolTip(Me.bclose, "Close")
    Me.bclose.UseVisualStyleBackColor = True
    '
    'bOk
    '
    Me.bOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.bOk.Cursor = System.Windows.Forms.Cursors.Hand
    Me.bOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.bOk.Location = New System.Drawing.Point(338, 213)
    Me.bOk.Name = "bOk"
    Me.bOk.Size = New System.Drawing.Size(75, 23)
    Me.bOk.TabIndex = 26
    Me.bOk.Text = "&OK"
    Me.ToolTip.SetToolTip(Me.bOk, "Accept")
    Me.bOk.UseVisualStyleBackColor = True
    '
    'X
    '
    Me.X.Location = New System.Drawing.Point(285, 6)
    Me.X.Name = "X"
    Me.X.Size = New System.Drawing.Size(53, 20)
    Me.X.TabIndex = 24
    Me.X.Visible = False
    '
    'Y
    '
    Me.Y.Location = New System.Drawing.Point(344, 6)
    Me.Y.Name = "Y"
    Me.Y.Size = New System.Drawing.Size(41, 20)
    Me.Y.TabIndex = 23
    Me.Y.Visible = False
    '
    'sys
    '
    Me.sys.Location = New System.Drawing.Point(239, 6)
    Me.sys.Name = "sys"
    Me.sys.Size = New System.Drawing.Size(40, 23)
    Me.sys.TabIndex = 22
    Me.sys.Text = "sys"
    Me.sys.UseVisualStyleBackColor = True
    Me.sys.Visible = False
    '
    'pIcon
    '
    Me.pIcon.BackColor = System.Drawing.Color.Transparent
    Me.pIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pIcon.Location = New System.Drawing.Point(27, 36)
    Me.pIcon.Name = "pIcon"
    Me.pIcon.Size = New System.Drawing.Size(52, 52)
    Me.pIcon.TabIndex = 27
    Me.pIcon.TabStop = False
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Font = New System.Drawing.Font("Brush Script MT", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.Black
    Me.Label2.Location = New System.Drawing.Point(95, 33)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(124, 43)
    Me.Label2.TabIndex = 28
    Me.Label2.Text = "Alrotro"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.BackColor = System.Drawing.Color.Transparent
    Me.Label3.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.Black
    Me.Label3.Location = New System.Drawing.Point(212, 44)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(97, 26)
    Me.Label3.TabIndex = 28
    Me.Label3.Text = "WebPlaza"
    '
    'lDes
    '
    Me.lDes.BackColor = System.Drawing.Color.Transparent
    Me.lDes.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lDes.ForeColor = System.Drawing.Color.Black
    Me.lDes.Location = New System.Drawing.Point(100, 70)
    Me.lDes.Name = "lDes"
    Me.lDes.Size = New System.Drawing.Size(285, 34)
    Me.lDes.TabIndex = 29
    Me.lDes.Text = "WebPlaza"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.BackColor = System.Drawing.Color.Transparent
    Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.Color.Black
    Me.Label4.Location = New System.Drawing.Point(13, 113)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(84, 15)
    Me.Label4.TabIndex = 30
    Me.Label4.Text = "Product Name"
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.BackColor = System.Drawing.Color.Transparent
    Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.Color.Black
    Me.Label5.Location = New System.Drawing.Point(13, 131)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(44, 15)
    Me.Label5.TabIndex = 31
    Me.Label5.Text = "Author"
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.BackColor = System.Drawing.Color.Transparent
    Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.ForeColor = System.Drawing.Color.Black
    Me.Label6.Location = New System.Drawing.Point(13, 149)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(49, 15)
    Me.Label6.TabIndex = 32
    Me.Label6.Text = "Version"
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.BackColor = System.Drawing.Color.Transparent
    Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.ForeColor = System.Drawing.Color.Black
    Me.Label7.Location = New System.Drawing.Point(13, 167)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(88, 15)
    Me.Label7.TabIndex = 33
    Me.Label7.Text = "Memory Usage"
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.BackColor = System.Drawing.Color.Transparent
    Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.ForeColor = System.Drawing.Color.Black
    Me.Label8.Location = New System.Drawing.Point(13, 184)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(72, 15)
    Me.Label8.TabIndex = 34
    Me.Label8.Text = "Deployment"
    '
    'lDeployment
    '
    Me.lDeployment.AutoSize = True
    Me.lDeployment.BackColor = System.Drawing.Color.Transparent
    Me.lDeployment.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lDeployment.ForeColor = System.Drawing.Color.Black
    Me.lDeployment.Location = New System.Drawing.Point(113, 185)
    Me.lDeployment.Name = "lDeployment"
    Me.lDeployment.Size = New System.Drawing.Size(185, 15)
    Me.lDeployment.TabIndex = 39
    Me.lDeployment.Text = ": From 05:11:2008 to 05:04:2010"
    '
    'lSize
    '
    Me.lSize.AutoSize = True
    Me.lSize.BackColor = System.Drawing.Color.Transparent
    Me.lSize.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lSize.ForeColor = System.Drawing.Color.Black
    Me.lSize.Location = New System.Drawing.Point(113, 167)
    Me.lSize.Name = "lSize"
    Me.lSize.Size = New System.Drawing.Size(88, 15)
    Me.lSize.TabIndex = 38
    Me.lSize.Text = "Memory Usage"
    '
    'lVersion
    '
    Me.lVersion.AutoSize = True
    Me.lVersion.BackColor = System.Drawing.Color.Transparent
    Me.lVersion.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lVersion.ForeColor = System.Drawing.Color.Black
    Me.lVersion.Location = New System.Drawing.Point(113, 149)
    Me.lVersion.Name = "lVersion"
    Me.lVersion.Size = New System.Drawing.Size(49, 15)
    Me.lVersion.TabIndex = 37
    Me.lVersion.Text = "Version"
    '
    'lAuthor
    '
    Me.lAuthor.AutoSize = True
    Me.lAuthor.BackColor = System.Drawing.Color.Transparent
    Me.lAuthor.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lAuthor.ForeColor = System.Drawing.Color.Black
    Me.lAuthor.Location = New System.Drawing.Point(113, 131)
    Me.lAuthor.Name = "lAuthor"
    Me.lAuthor.Size = New System.Drawing.Size(118, 15)
    Me.lAuthor.TabIndex = 36
    Me.lAuthor.Text = ": J. Doe"
    '
    'lProduct
    '
    Me.lProduct.AutoSize = True
    Me.lProduct.BackColor = System.Drawing.Color.Transparent
    Me.lProduct.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lProduct.ForeColor = System.Drawing.Color.Black
    Me.lProduct.Location = New System.Drawing.Point(113, 113)
    Me.lProduct.Name = "lProduct"
    Me.lProduct.Size = New System.Drawing.Size(84, 15)
    Me.lProduct.TabIndex = 35
    Me.lProduct.Text = "Product Name"
    '
    'lcopyright
    '
    Me.lcopyright.AutoSize = True
    Me.lcopyright.BackColor = System.Drawing.Color.Transparent
    Me.lcopyright.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lcopyright.ForeColor = System.Drawing.Color.Black
    Me.lcopyright.Location = New System.Drawing.Point(3, 221)
    Me.lcopyright.Name = "lcopyright"
    Me.lcopyright.Size = New System.Drawing.Size(72, 15)
    Me.lcopyright.TabIndex = 40
    Me.lcopyright.Text = "Deployment"
    '
    'bSize
    '
    Me.bSize.Location = New System.Drawing.Point(158, 4)
    Me.bSize.Name = "bSize"
    Me.bSize.Size = New System.Drawing.Size(40, 23)
    Me.bSize.TabIndex = 41
    Me.bSize.Text = "Size"
    Me.bSize.UseVisualStyleBackColor = True
    Me.bSize.Visible = False
    '
    'tUpdate
    '
    Me.tUpdate.Enabled = True
    Me.tUpdate.Interval = 1000
    '
    'fAbout
    '
    Me.AcceptButton = Me.bOk
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackgroundImage = My.Resources.Resources.BackAll
    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.CancelButton = Me.bclose
    Me.ClientSize = New System.Drawing.Size(416, 242)
    Me.ControlBox = False
    Me.Controls.Add(Me.bSize)
    Me.Controls.Add(Me.lcopyright)
    Me.Controls.Add(Me.lDeployment)
    Me.Controls.Add(Me.lSize)
    Me.Controls.Add(Me.lVersion)
    Me.Controls.Add(Me.lAuthor)
    Me.Controls.Add(Me.lProduct)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.lDes)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.pIcon)
    Me.Controls.Add(Me.bOk)
    Me.Controls.Add(Me.bclose)
    Me.Controls.Add(Me.X)
    Me.Controls.Add(Me.Y)
    Me.Controls.Add(Me.sys)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "fAbout"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    CType(Me.pIcon, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
  Friend WithEvents bclose As System.Windows.Forms.Button
  Friend WithEvents X As System.Windows.Forms.TextBox
  Friend WithEvents Y As System.Windows.Forms.TextBox
  Friend WithEvents sys As System.Windows.Forms.Button
  Friend WithEvents bOk As System.Windows.Forms.Button
  Friend WithEvents pIcon As System.Windows.Forms.PictureBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents lDes As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents lDeployment As System.Windows.Forms.Label
  Friend WithEvents lSize As System.Windows.Forms.Label
  Friend WithEvents lVersion As System.Windows.Forms.Label
  Friend WithEvents lAuthor As System.Windows.Forms.Label
  Friend WithEvents lProduct As System.Windows.Forms.Label
  Friend WithEvents lcopyright As System.Windows.Forms.Label
  Friend WithEvents bSize As System.Windows.Forms.Button
  Friend WithEvents tUpdate As System.Windows.Forms.Timer
End Class
