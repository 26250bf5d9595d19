<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTabs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fTabs))
        Me.bclose = New System.Windows.Forms.Button
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.FlowP = New System.Windows.Forms.FlowLayoutPanel
        Me.bhelp = New System.Windows.Forms.Button
        Me.bcan = New System.Windows.Forms.Button
        Me.bex = New System.Windows.Forms.Button
        Me.lStatus = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.bLoad = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(565, 1)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(25, 23)
        Me.bclose.TabIndex = 26
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(269, 1)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 25
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(328, 1)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 24
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(223, 1)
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
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(2, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 18)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Open tabs"
        '
        'FlowP
        '
        Me.FlowP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowP.AutoScroll = True
        Me.FlowP.AutoSize = True
        Me.FlowP.BackColor = System.Drawing.Color.Transparent
        Me.FlowP.Location = New System.Drawing.Point(8, 55)
        Me.FlowP.MaximumSize = New System.Drawing.Size(600, 400)
        Me.FlowP.Name = "FlowP"
        Me.FlowP.Size = New System.Drawing.Size(578, 173)
        Me.FlowP.TabIndex = 27
        Me.ToolTip.SetToolTip(Me.FlowP, "Current loaded tabs")
        '
        'bhelp
        '
        Me.bhelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bhelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bhelp.Location = New System.Drawing.Point(5, 277)
        Me.bhelp.Name = "bhelp"
        Me.bhelp.Size = New System.Drawing.Size(75, 23)
        Me.bhelp.TabIndex = 30
        Me.bhelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bhelp, "Get the help")
        Me.bhelp.UseVisualStyleBackColor = True
        '
        'bcan
        '
        Me.bcan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bcan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcan.Location = New System.Drawing.Point(381, 277)
        Me.bcan.Name = "bcan"
        Me.bcan.Size = New System.Drawing.Size(83, 24)
        Me.bcan.TabIndex = 29
        Me.bcan.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bcan, "Cancel")
        Me.bcan.UseVisualStyleBackColor = True
        '
        'bex
        '
        Me.bex.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bex.Location = New System.Drawing.Point(465, 277)
        Me.bex.Name = "bex"
        Me.bex.Size = New System.Drawing.Size(125, 24)
        Me.bex.TabIndex = 28
        Me.bex.Text = "Exit WebPlaza"
        Me.ToolTip.SetToolTip(Me.bex, "Exit WebPlaza")
        Me.bex.UseVisualStyleBackColor = True
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStatus.Location = New System.Drawing.Point(2, 31)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(474, 22)
        Me.lStatus.TabIndex = 31
        Me.lStatus.Text = "You have open several tabs. You can see a summary of all open tabs in following"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 242)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(345, 33)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Click on a image to switch tab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use tab close to close choosen ta" & _
            "bs"
        '
        'bLoad
        '
        Me.bLoad.Location = New System.Drawing.Point(142, 1)
        Me.bLoad.Name = "bLoad"
        Me.bLoad.Size = New System.Drawing.Size(75, 23)
        Me.bLoad.TabIndex = 33
        Me.bLoad.Text = "Load"
        Me.bLoad.UseVisualStyleBackColor = True
        Me.bLoad.Visible = False
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 5000
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 100
        Me.ToolTip.ShowAlways = True
        '
        'fTabs
        '
        Me.AcceptButton = Me.bex
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(591, 307)
        Me.ControlBox = False
        Me.Controls.Add(Me.bLoad)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FlowP)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.bhelp)
        Me.Controls.Add(Me.bcan)
        Me.Controls.Add(Me.bex)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fTabs"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FlowP As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents bhelp As System.Windows.Forms.Button
    Friend WithEvents bcan As System.Windows.Forms.Button
    Friend WithEvents bex As System.Windows.Forms.Button
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bLoad As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
