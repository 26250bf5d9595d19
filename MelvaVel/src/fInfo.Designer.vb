<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fInfo))
        Me.X = New System.Windows.Forms.TextBox
        Me.bclose = New System.Windows.Forms.Button
        Me.Y = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.sys = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bOk = New System.Windows.Forms.Button
        Me.lencrypt = New System.Windows.Forms.Label
        Me.ldocType = New System.Windows.Forms.Label
        Me.lPSize = New System.Windows.Forms.Label
        Me.lURL = New System.Windows.Forms.Label
        Me.lTitle = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lEncode = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lImages = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lChar = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(168, 3)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 64
        Me.X.Visible = False
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(489, 2)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(25, 23)
        Me.bclose.TabIndex = 65
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(227, 3)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 63
        Me.Y.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 18)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Page information"
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(122, 3)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 62
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ShowAlways = True
        '
        'bOk
        '
        Me.bOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOk.Location = New System.Drawing.Point(440, 216)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(75, 23)
        Me.bOk.TabIndex = 76
        Me.bOk.Text = "&OK"
        Me.ToolTip.SetToolTip(Me.bOk, "Accept")
        Me.bOk.UseVisualStyleBackColor = True
        '
        'lencrypt
        '
        Me.lencrypt.AutoSize = True
        Me.lencrypt.BackColor = System.Drawing.Color.Transparent
        Me.lencrypt.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lencrypt.ForeColor = System.Drawing.Color.Black
        Me.lencrypt.Location = New System.Drawing.Point(140, 141)
        Me.lencrypt.Name = "lencrypt"
        Me.lencrypt.Size = New System.Drawing.Size(54, 15)
        Me.lencrypt.TabIndex = 75
        Me.lencrypt.Text = "Insecure"
        '
        'ldocType
        '
        Me.ldocType.AutoSize = True
        Me.ldocType.BackColor = System.Drawing.Color.Transparent
        Me.ldocType.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldocType.ForeColor = System.Drawing.Color.Black
        Me.ldocType.Location = New System.Drawing.Point(140, 123)
        Me.ldocType.Name = "ldocType"
        Me.ldocType.Size = New System.Drawing.Size(61, 15)
        Me.ldocType.TabIndex = 74
        Me.ldocType.Text = "Web page"
        '
        'lPSize
        '
        Me.lPSize.AutoSize = True
        Me.lPSize.BackColor = System.Drawing.Color.Transparent
        Me.lPSize.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPSize.ForeColor = System.Drawing.Color.Black
        Me.lPSize.Location = New System.Drawing.Point(140, 105)
        Me.lPSize.Name = "lPSize"
        Me.lPSize.Size = New System.Drawing.Size(31, 15)
        Me.lPSize.TabIndex = 73
        Me.lPSize.Text = "0 KB"
        '
        'lURL
        '
        Me.lURL.BackColor = System.Drawing.Color.Transparent
        Me.lURL.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lURL.ForeColor = System.Drawing.Color.Black
        Me.lURL.Location = New System.Drawing.Point(140, 60)
        Me.lURL.Name = "lURL"
        Me.lURL.Size = New System.Drawing.Size(367, 45)
        Me.lURL.TabIndex = 72
        Me.lURL.Text = "Page URL"
        '
        'lTitle
        '
        Me.lTitle.AutoSize = True
        Me.lTitle.BackColor = System.Drawing.Color.Transparent
        Me.lTitle.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle.ForeColor = System.Drawing.Color.Black
        Me.lTitle.Location = New System.Drawing.Point(140, 42)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(58, 15)
        Me.lTitle.TabIndex = 71
        Me.lTitle.Text = "Page title"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(12, 140)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 15)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "Encryption Level"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(12, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 15)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Document type"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 15)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Page size"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(12, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 15)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Page URL"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(12, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 15)
        Me.Label4.TabIndex = 66
        Me.Label4.Text = "Page title"
        '
        'lEncode
        '
        Me.lEncode.AutoSize = True
        Me.lEncode.BackColor = System.Drawing.Color.Transparent
        Me.lEncode.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEncode.ForeColor = System.Drawing.Color.Black
        Me.lEncode.Location = New System.Drawing.Point(140, 158)
        Me.lEncode.Name = "lEncode"
        Me.lEncode.Size = New System.Drawing.Size(27, 15)
        Me.lEncode.TabIndex = 78
        Me.lEncode.Text = "N/A"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 15)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Encoding method"
        '
        'lImages
        '
        Me.lImages.AutoSize = True
        Me.lImages.BackColor = System.Drawing.Color.Transparent
        Me.lImages.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lImages.ForeColor = System.Drawing.Color.Black
        Me.lImages.Location = New System.Drawing.Point(140, 176)
        Me.lImages.Name = "lImages"
        Me.lImages.Size = New System.Drawing.Size(27, 15)
        Me.lImages.TabIndex = 80
        Me.lImages.Text = "N/A"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(12, 175)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 15)
        Me.Label9.TabIndex = 79
        Me.Label9.Text = "Number of images"
        '
        'lChar
        '
        Me.lChar.AutoSize = True
        Me.lChar.BackColor = System.Drawing.Color.Transparent
        Me.lChar.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lChar.ForeColor = System.Drawing.Color.Black
        Me.lChar.Location = New System.Drawing.Point(140, 194)
        Me.lChar.Name = "lChar"
        Me.lChar.Size = New System.Drawing.Size(27, 15)
        Me.lChar.TabIndex = 82
        Me.lChar.Text = "N/A"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(12, 193)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(127, 15)
        Me.Label10.TabIndex = 81
        Me.Label10.Text = "Number of charactors"
        '
        'fInfo
        '
        Me.AcceptButton = Me.bOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(516, 241)
        Me.ControlBox = False
        Me.Controls.Add(Me.lChar)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lImages)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lEncode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.bOk)
        Me.Controls.Add(Me.lencrypt)
        Me.Controls.Add(Me.ldocType)
        Me.Controls.Add(Me.lPSize)
        Me.Controls.Add(Me.lURL)
        Me.Controls.Add(Me.lTitle)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sys)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fInfo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents lencrypt As System.Windows.Forms.Label
    Friend WithEvents ldocType As System.Windows.Forms.Label
    Friend WithEvents lPSize As System.Windows.Forms.Label
    Friend WithEvents lURL As System.Windows.Forms.Label
    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents lEncode As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lImages As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lChar As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
