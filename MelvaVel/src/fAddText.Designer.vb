<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fAddText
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fAddText))
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.lTitle = New System.Windows.Forms.Label
        Me.bclose = New System.Windows.Forms.Button
        Me.bcan = New System.Windows.Forms.Button
        Me.bOk = New System.Windows.Forms.Button
        Me.tURL = New System.Windows.Forms.TextBox
        Me.lStatus = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(179, 7)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 41
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(238, 7)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 40
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(133, 5)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 39
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'lTitle
        '
        Me.lTitle.AutoSize = True
        Me.lTitle.BackColor = System.Drawing.Color.Transparent
        Me.lTitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle.ForeColor = System.Drawing.Color.Black
        Me.lTitle.Location = New System.Drawing.Point(2, 6)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(39, 18)
        Me.lTitle.TabIndex = 6
        Me.lTitle.Text = "URL"
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(360, 1)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(25, 23)
        Me.bclose.TabIndex = 4
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'bcan
        '
        Me.bcan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bcan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bcan.Location = New System.Drawing.Point(209, 76)
        Me.bcan.Name = "bcan"
        Me.bcan.Size = New System.Drawing.Size(83, 24)
        Me.bcan.TabIndex = 3
        Me.bcan.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bcan, "Cancel")
        Me.bcan.UseVisualStyleBackColor = True
        '
        'bOk
        '
        Me.bOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOk.Location = New System.Drawing.Point(293, 76)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(90, 24)
        Me.bOk.TabIndex = 2
        Me.bOk.Text = "&OK"
        Me.ToolTip.SetToolTip(Me.bOk, "Accept")
        Me.bOk.UseVisualStyleBackColor = True
        '
        'tURL
        '
        Me.tURL.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.tURL.Location = New System.Drawing.Point(42, 39)
        Me.tURL.Name = "tURL"
        Me.tURL.Size = New System.Drawing.Size(339, 23)
        Me.tURL.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.tURL, "Enter URL here")
        '
        'lStatus
        '
        Me.lStatus.AutoSize = True
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStatus.Location = New System.Drawing.Point(5, 43)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(38, 13)
        Me.lStatus.TabIndex = 5
        Me.lStatus.Text = "URL : "
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ShowAlways = True
        '
        'fAddText
        '
        Me.AcceptButton = Me.bOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bcan
        Me.ClientSize = New System.Drawing.Size(385, 104)
        Me.ControlBox = False
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.tURL)
        Me.Controls.Add(Me.bcan)
        Me.Controls.Add(Me.bOk)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.lTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fAddText"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents bcan As System.Windows.Forms.Button
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents tURL As System.Windows.Forms.TextBox
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
