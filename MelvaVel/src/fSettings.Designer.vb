<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSettings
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
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.bclose = New System.Windows.Forms.Button
        Me.grTabs = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbTabPos = New System.Windows.Forms.ComboBox
        Me.grLabels = New System.Windows.Forms.GroupBox
        Me.chkTitle = New System.Windows.Forms.CheckBox
        Me.chkZone = New System.Windows.Forms.CheckBox
        Me.chkStatus = New System.Windows.Forms.CheckBox
        Me.bTColour = New System.Windows.Forms.Button
        Me.bZColour = New System.Windows.Forms.Button
        Me.bSColour = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.nUpdate = New System.Windows.Forms.NumericUpDown
        Me.chkFull = New System.Windows.Forms.CheckBox
        Me.bsave = New System.Windows.Forms.Button
        Me.bcan = New System.Windows.Forms.Button
        Me.bhelp = New System.Windows.Forms.Button
        Me.ColorD = New System.Windows.Forms.ColorDialog
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.grTabs.SuspendLayout()
        Me.grLabels.SuspendLayout()
        CType(Me.nUpdate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(269, 6)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 20
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(328, 6)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 19
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(223, 6)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 18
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
        Me.Label1.Location = New System.Drawing.Point(2, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 18)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Settings"
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(369, 3)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(25, 23)
        Me.bclose.TabIndex = 21
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'grTabs
        '
        Me.grTabs.BackColor = System.Drawing.Color.Transparent
        Me.grTabs.Controls.Add(Me.Label2)
        Me.grTabs.Controls.Add(Me.cmbTabPos)
        Me.grTabs.Location = New System.Drawing.Point(5, 29)
        Me.grTabs.Name = "grTabs"
        Me.grTabs.Size = New System.Drawing.Size(381, 52)
        Me.grTabs.TabIndex = 50
        Me.grTabs.TabStop = False
        Me.grTabs.Text = "Tabs"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(9, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Tab position"
        '
        'cmbTabPos
        '
        Me.cmbTabPos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTabPos.FormattingEnabled = True
        Me.cmbTabPos.Items.AddRange(New Object() {"Top", "Bottom", "Left", "Right"})
        Me.cmbTabPos.Location = New System.Drawing.Point(113, 19)
        Me.cmbTabPos.Name = "cmbTabPos"
        Me.cmbTabPos.Size = New System.Drawing.Size(121, 21)
        Me.cmbTabPos.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.cmbTabPos, "Where the tabs of the main window stand")
        '
        'grLabels
        '
        Me.grLabels.BackColor = System.Drawing.Color.Transparent
        Me.grLabels.Controls.Add(Me.chkTitle)
        Me.grLabels.Controls.Add(Me.bTColour)
        Me.grLabels.Controls.Add(Me.chkZone)
        Me.grLabels.Controls.Add(Me.bZColour)
        Me.grLabels.Controls.Add(Me.chkStatus)
        Me.grLabels.Controls.Add(Me.bSColour)
        Me.grLabels.Controls.Add(Me.Label3)
        Me.grLabels.Controls.Add(Me.nUpdate)
        Me.grLabels.Location = New System.Drawing.Point(5, 87)
        Me.grLabels.Name = "grLabels"
        Me.grLabels.Size = New System.Drawing.Size(381, 134)
        Me.grLabels.TabIndex = 51
        Me.grLabels.TabStop = False
        Me.grLabels.Text = "Labels"
        '
        'chkTitle
        '
        Me.chkTitle.AutoSize = True
        Me.chkTitle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkTitle.Location = New System.Drawing.Point(9, 20)
        Me.chkTitle.Name = "chkTitle"
        Me.chkTitle.Size = New System.Drawing.Size(75, 17)
        Me.chkTitle.TabIndex = 5
        Me.chkTitle.Text = "Show title"
        Me.ToolTip.SetToolTip(Me.chkTitle, "Show the page title above the address")
        Me.chkTitle.UseVisualStyleBackColor = True
        '
        'bTColour
        '
        Me.bTColour.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bTColour.Location = New System.Drawing.Point(289, 16)
        Me.bTColour.Name = "bTColour"
        Me.bTColour.Size = New System.Drawing.Size(82, 23)
        Me.bTColour.TabIndex = 6
        Me.bTColour.Text = "Colour..."
        Me.ToolTip.SetToolTip(Me.bTColour, "Colour of the title")
        '
        'chkZone
        '
        Me.chkZone.AutoSize = True
        Me.chkZone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkZone.Location = New System.Drawing.Point(9, 49)
        Me.chkZone.Name = "chkZone"
        Me.chkZone.Size = New System.Drawing.Size(79, 17)
        Me.chkZone.TabIndex = 7
        Me.chkZone.Text = "Show zone"
        Me.ToolTip.SetToolTip(Me.chkZone, "Show whether the page is a local file or from the Internet")
        Me.chkZone.UseVisualStyleBackColor = True
        '
        'bZColour
        '
        Me.bZColour.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bZColour.Location = New System.Drawing.Point(289, 45)
        Me.bZColour.Name = "bZColour"
        Me.bZColour.Size = New System.Drawing.Size(82, 23)
        Me.bZColour.TabIndex = 8
        Me.bZColour.Text = "Colour..."
        Me.ToolTip.SetToolTip(Me.bZColour, "Colour of the zone")
        '
        'chkStatus
        '
        Me.chkStatus.AutoSize = True
        Me.chkStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkStatus.Location = New System.Drawing.Point(9, 78)
        Me.chkStatus.Name = "chkStatus"
        Me.chkStatus.Size = New System.Drawing.Size(85, 17)
        Me.chkStatus.TabIndex = 9
        Me.chkStatus.Text = "Show status"
        Me.ToolTip.SetToolTip(Me.chkStatus, "Show the status text at the bottom")
        Me.chkStatus.UseVisualStyleBackColor = True
        '
        'bSColour
        '
        Me.bSColour.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSColour.Location = New System.Drawing.Point(289, 74)
        Me.bSColour.Name = "bSColour"
        Me.bSColour.Size = New System.Drawing.Size(82, 23)
        Me.bSColour.TabIndex = 10
        Me.bSColour.Text = "Colour..."
        Me.ToolTip.SetToolTip(Me.bSColour, "Colour of the status")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(26, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 13)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Status update interval (ms)"
        '
        'nUpdate
        '
        Me.nUpdate.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nUpdate.Location = New System.Drawing.Point(289, 105)
        Me.nUpdate.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.nUpdate.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nUpdate.Name = "nUpdate"
        Me.nUpdate.Size = New System.Drawing.Size(82, 20)
        Me.nUpdate.TabIndex = 11
        Me.ToolTip.SetToolTip(Me.nUpdate, "How often the status, zone and buttons follow the page")
        Me.nUpdate.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'chkFull
        '
        Me.chkFull.AutoSize = True
        Me.chkFull.BackColor = System.Drawing.Color.Transparent
        Me.chkFull.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkFull.Location = New System.Drawing.Point(5, 231)
        Me.chkFull.Name = "chkFull"
        Me.chkFull.Size = New System.Drawing.Size(143, 17)
        Me.chkFull.TabIndex = 12
        Me.chkFull.Text = "Start in full screen mode"
        Me.ToolTip.SetToolTip(Me.chkFull, "Open the main window in full screen")
        Me.chkFull.UseVisualStyleBackColor = False
        '
        'bsave
        '
        Me.bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bsave.Location = New System.Drawing.Point(317, 258)
        Me.bsave.Name = "bsave"
        Me.bsave.Size = New System.Drawing.Size(75, 23)
        Me.bsave.TabIndex = 1
        Me.bsave.Text = "Save"
        Me.ToolTip.SetToolTip(Me.bsave, "Save settings")
        Me.bsave.UseVisualStyleBackColor = True
        '
        'bcan
        '
        Me.bcan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bcan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcan.Location = New System.Drawing.Point(239, 258)
        Me.bcan.Name = "bcan"
        Me.bcan.Size = New System.Drawing.Size(75, 23)
        Me.bcan.TabIndex = 2
        Me.bcan.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bcan, "Cancel")
        Me.bcan.UseVisualStyleBackColor = True
        '
        'bhelp
        '
        Me.bhelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bhelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bhelp.Location = New System.Drawing.Point(3, 258)
        Me.bhelp.Name = "bhelp"
        Me.bhelp.Size = New System.Drawing.Size(75, 23)
        Me.bhelp.TabIndex = 3
        Me.bhelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bhelp, "Get the help")
        Me.bhelp.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ShowAlways = True
        '
        'fSettings
        '
        Me.AcceptButton = Me.bsave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(394, 284)
        Me.ControlBox = False
        Me.Controls.Add(Me.bhelp)
        Me.Controls.Add(Me.bcan)
        Me.Controls.Add(Me.bsave)
        Me.Controls.Add(Me.chkFull)
        Me.Controls.Add(Me.grLabels)
        Me.Controls.Add(Me.grTabs)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "fSettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.grTabs.ResumeLayout(False)
        Me.grTabs.PerformLayout()
        Me.grLabels.ResumeLayout(False)
        Me.grLabels.PerformLayout()
        CType(Me.nUpdate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents grTabs As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbTabPos As System.Windows.Forms.ComboBox
    Friend WithEvents grLabels As System.Windows.Forms.GroupBox
    Friend WithEvents chkTitle As System.Windows.Forms.CheckBox
    Friend WithEvents chkZone As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatus As System.Windows.Forms.CheckBox
    Friend WithEvents bTColour As System.Windows.Forms.Button
    Friend WithEvents bZColour As System.Windows.Forms.Button
    Friend WithEvents bSColour As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nUpdate As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkFull As System.Windows.Forms.CheckBox
    Friend WithEvents bsave As System.Windows.Forms.Button
    Friend WithEvents bcan As System.Windows.Forms.Button
    Friend WithEvents bhelp As System.Windows.Forms.Button
    Friend WithEvents ColorD As System.Windows.Forms.ColorDialog
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
