<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fCustome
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
        Me.bblank = New System.Windows.Forms.Button
        Me.bdefURL = New System.Windows.Forms.Button
        Me.bcurrent = New System.Windows.Forms.Button
        Me.grsp = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lStatus = New System.Windows.Forms.Label
        Me.rblast = New System.Windows.Forms.RadioButton
        Me.rbHome = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbAdd = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbtabCustom = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.rbtabBlank = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.rbtabSystem = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbtadd = New System.Windows.Forms.ComboBox
        Me.btbrowse = New System.Windows.Forms.Button
        Me.btcurr = New System.Windows.Forms.Button
        Me.chksound = New System.Windows.Forms.CheckBox
        Me.bsave = New System.Windows.Forms.Button
        Me.bcan = New System.Windows.Forms.Button
        Me.bhelp = New System.Windows.Forms.Button
        Me.OpenD = New System.Windows.Forms.OpenFileDialog
        Me.bDefault = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.BDelHis = New System.Windows.Forms.Button
        Me.grsp.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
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
        Me.Label1.Size = New System.Drawing.Size(140, 18)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Customize options"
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
        'bblank
        '
        Me.bblank.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bblank.Location = New System.Drawing.Point(113, 91)
        Me.bblank.Name = "bblank"
        Me.bblank.Size = New System.Drawing.Size(82, 23)
        Me.bblank.TabIndex = 4
        Me.bblank.Text = "Use blank"
        Me.ToolTip.SetToolTip(Me.bblank, "No home page")
        Me.bblank.UseVisualStyleBackColor = True
        '
        'bdefURL
        '
        Me.bdefURL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bdefURL.Location = New System.Drawing.Point(201, 91)
        Me.bdefURL.Name = "bdefURL"
        Me.bdefURL.Size = New System.Drawing.Size(82, 23)
        Me.bdefURL.TabIndex = 5
        Me.bdefURL.Text = "Use default"
        Me.ToolTip.SetToolTip(Me.bdefURL, "Default home page")
        Me.bdefURL.UseVisualStyleBackColor = True
        '
        'bcurrent
        '
        Me.bcurrent.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcurrent.Location = New System.Drawing.Point(289, 91)
        Me.bcurrent.Name = "bcurrent"
        Me.bcurrent.Size = New System.Drawing.Size(82, 23)
        Me.bcurrent.TabIndex = 6
        Me.bcurrent.Text = "Use current"
        Me.ToolTip.SetToolTip(Me.bcurrent, "Current browsed page")
        Me.bcurrent.UseVisualStyleBackColor = True
        '
        'grsp
        '
        Me.grsp.BackColor = System.Drawing.Color.Transparent
        Me.grsp.Controls.Add(Me.Label3)
        Me.grsp.Controls.Add(Me.lStatus)
        Me.grsp.Controls.Add(Me.rblast)
        Me.grsp.Controls.Add(Me.rbHome)
        Me.grsp.Controls.Add(Me.Label2)
        Me.grsp.Controls.Add(Me.cmbAdd)
        Me.grsp.Controls.Add(Me.bblank)
        Me.grsp.Controls.Add(Me.bcurrent)
        Me.grsp.Controls.Add(Me.bdefURL)
        Me.grsp.Location = New System.Drawing.Point(5, 29)
        Me.grsp.Name = "grsp"
        Me.grsp.Size = New System.Drawing.Size(381, 183)
        Me.grsp.TabIndex = 50
        Me.grsp.TabStop = False
        Me.grsp.Text = "Home page"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(345, 33)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "The last page you browsed, will be assigned as the homepage. This becomes a varia" & _
            "ble"
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStatus.Location = New System.Drawing.Point(26, 39)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(345, 22)
        Me.lStatus.TabIndex = 29
        Me.lStatus.Text = "Here you can assign a URL to start as the home page of the browser"
        '
        'rblast
        '
        Me.rblast.AutoSize = True
        Me.rblast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rblast.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rblast.Location = New System.Drawing.Point(9, 125)
        Me.rblast.Name = "rblast"
        Me.rblast.Size = New System.Drawing.Size(88, 17)
        Me.rblast.TabIndex = 28
        Me.rblast.TabStop = True
        Me.rblast.Text = "Use last URL"
        Me.ToolTip.SetToolTip(Me.rblast, "Automatically change home page to the last page browsed")
        Me.rblast.UseVisualStyleBackColor = True
        '
        'rbHome
        '
        Me.rbHome.AutoSize = True
        Me.rbHome.Checked = True
        Me.rbHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbHome.Location = New System.Drawing.Point(9, 19)
        Me.rbHome.Name = "rbHome"
        Me.rbHome.Size = New System.Drawing.Size(94, 17)
        Me.rbHome.TabIndex = 27
        Me.rbHome.TabStop = True
        Me.rbHome.Text = "Specified URL"
        Me.ToolTip.SetToolTip(Me.rbHome, "You may able to select a specific URL")
        Me.rbHome.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(43, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Home URL"
        '
        'cmbAdd
        '
        Me.cmbAdd.FormattingEnabled = True
        Me.cmbAdd.Location = New System.Drawing.Point(113, 64)
        Me.cmbAdd.Name = "cmbAdd"
        Me.cmbAdd.Size = New System.Drawing.Size(258, 21)
        Me.cmbAdd.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.cmbAdd, "Current home page")
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.rbtabCustom)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.rbtabBlank)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.rbtabSystem)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cmbtadd)
        Me.GroupBox1.Controls.Add(Me.btbrowse)
        Me.GroupBox1.Controls.Add(Me.btcurr)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 218)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(381, 207)
        Me.GroupBox1.TabIndex = 51
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tab pages"
        '
        'rbtabCustom
        '
        Me.rbtabCustom.AutoSize = True
        Me.rbtabCustom.Checked = True
        Me.rbtabCustom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtabCustom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtabCustom.Location = New System.Drawing.Point(9, 19)
        Me.rbtabCustom.Name = "rbtabCustom"
        Me.rbtabCustom.Size = New System.Drawing.Size(108, 17)
        Me.rbtabCustom.TabIndex = 33
        Me.rbtabCustom.TabStop = True
        Me.rbtabCustom.Text = "Use specific URL"
        Me.ToolTip.SetToolTip(Me.rbtabCustom, "You may able to select a specific URL")
        Me.rbtabCustom.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(26, 179)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(349, 22)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "It will remain blank when opening a new tab"
        '
        'rbtabBlank
        '
        Me.rbtabBlank.AutoSize = True
        Me.rbtabBlank.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtabBlank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtabBlank.Location = New System.Drawing.Point(9, 159)
        Me.rbtabBlank.Name = "rbtabBlank"
        Me.rbtabBlank.Size = New System.Drawing.Size(73, 17)
        Me.rbtabBlank.TabIndex = 31
        Me.rbtabBlank.Text = "Use blank"
        Me.ToolTip.SetToolTip(Me.rbtabBlank, "Keep tab as a blank page")
        Me.rbtabBlank.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(26, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(322, 18)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Use default message for the new tab"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(338, 22)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Whenever you open a new tab, you can use this URL"
        '
        'rbtabSystem
        '
        Me.rbtabSystem.AutoSize = True
        Me.rbtabSystem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtabSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtabSystem.Location = New System.Drawing.Point(9, 118)
        Me.rbtabSystem.Name = "rbtabSystem"
        Me.rbtabSystem.Size = New System.Drawing.Size(124, 17)
        Me.rbtabSystem.TabIndex = 28
        Me.rbtabSystem.Text = "Use system message"
        Me.ToolTip.SetToolTip(Me.rbtabSystem, "Use the tab message")
        Me.rbtabSystem.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(43, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Tab URL"
        '
        'cmbtadd
        '
        Me.cmbtadd.FormattingEnabled = True
        Me.cmbtadd.Location = New System.Drawing.Point(113, 64)
        Me.cmbtadd.Name = "cmbtadd"
        Me.cmbtadd.Size = New System.Drawing.Size(258, 21)
        Me.cmbtadd.TabIndex = 10
        Me.ToolTip.SetToolTip(Me.cmbtadd, "Tab URL")
        '
        'btbrowse
        '
        Me.btbrowse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btbrowse.Location = New System.Drawing.Point(289, 91)
        Me.btbrowse.Name = "btbrowse"
        Me.btbrowse.Size = New System.Drawing.Size(82, 23)
        Me.btbrowse.TabIndex = 9
        Me.btbrowse.Text = "Browse..."
        Me.ToolTip.SetToolTip(Me.btbrowse, "Browse a web page")
        Me.btbrowse.UseVisualStyleBackColor = True
        '
        'btcurr
        '
        Me.btcurr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btcurr.Location = New System.Drawing.Point(201, 91)
        Me.btcurr.Name = "btcurr"
        Me.btcurr.Size = New System.Drawing.Size(82, 23)
        Me.btcurr.TabIndex = 8
        Me.btcurr.Text = "Use current"
        Me.ToolTip.SetToolTip(Me.btcurr, "Current browsed page")
        Me.btcurr.UseVisualStyleBackColor = True
        '
        'chksound
        '
        Me.chksound.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chksound.AutoSize = True
        Me.chksound.BackColor = System.Drawing.Color.Transparent
        Me.chksound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chksound.Location = New System.Drawing.Point(5, 437)
        Me.chksound.Name = "chksound"
        Me.chksound.Size = New System.Drawing.Size(134, 17)
        Me.chksound.TabIndex = 32
        Me.chksound.Text = "Use navigation sounds"
        Me.ToolTip.SetToolTip(Me.chksound, "Play a sound when navigating pages")
        Me.chksound.UseVisualStyleBackColor = False
        '
        'bsave
        '
        Me.bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bsave.Location = New System.Drawing.Point(317, 460)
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
        Me.bcan.Location = New System.Drawing.Point(239, 460)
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
        Me.bhelp.Location = New System.Drawing.Point(3, 460)
        Me.bhelp.Name = "bhelp"
        Me.bhelp.Size = New System.Drawing.Size(75, 23)
        Me.bhelp.TabIndex = 3
        Me.bhelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bhelp, "Get the help")
        Me.bhelp.UseVisualStyleBackColor = True
        '
        'OpenD
        '
        Me.OpenD.Filter = "Web pages (*.htm, *.mht, *.php)|*.htm; *.mht;*.php|All files (*.*)|*.*"
        '
        'bDefault
        '
        Me.bDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDefault.Location = New System.Drawing.Point(81, 460)
        Me.bDefault.Name = "bDefault"
        Me.bDefault.Size = New System.Drawing.Size(75, 23)
        Me.bDefault.TabIndex = 52
        Me.bDefault.Text = "Default"
        Me.ToolTip.SetToolTip(Me.bDefault, "Load default settings")
        Me.bDefault.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ShowAlways = True
        '
        'BDelHis
        '
        Me.BDelHis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BDelHis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BDelHis.Location = New System.Drawing.Point(287, 430)
        Me.BDelHis.Name = "BDelHis"
        Me.BDelHis.Size = New System.Drawing.Size(105, 24)
        Me.BDelHis.TabIndex = 53
        Me.BDelHis.Text = "Delete history"
        Me.ToolTip.SetToolTip(Me.BDelHis, "Delete browser history")
        Me.BDelHis.UseVisualStyleBackColor = True
        '
        'fCustome
        '
        Me.AcceptButton = Me.bsave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(394, 486)
        Me.ControlBox = False
        Me.Controls.Add(Me.BDelHis)
        Me.Controls.Add(Me.bDefault)
        Me.Controls.Add(Me.bhelp)
        Me.Controls.Add(Me.bcan)
        Me.Controls.Add(Me.bsave)
        Me.Controls.Add(Me.chksound)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grsp)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "fCustome"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.grsp.ResumeLayout(False)
        Me.grsp.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents bblank As System.Windows.Forms.Button
    Friend WithEvents bdefURL As System.Windows.Forms.Button
    Friend WithEvents bcurrent As System.Windows.Forms.Button
    Friend WithEvents grsp As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAdd As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rblast As System.Windows.Forms.RadioButton
    Friend WithEvents rbHome As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtabBlank As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rbtabSystem As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbtadd As System.Windows.Forms.ComboBox
    Friend WithEvents btbrowse As System.Windows.Forms.Button
    Friend WithEvents btcurr As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chksound As System.Windows.Forms.CheckBox
    Friend WithEvents bsave As System.Windows.Forms.Button
    Friend WithEvents bcan As System.Windows.Forms.Button
    Friend WithEvents bhelp As System.Windows.Forms.Button
    Friend WithEvents OpenD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents rbtabCustom As System.Windows.Forms.RadioButton
    Friend WithEvents bDefault As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents BDelHis As System.Windows.Forms.Button
End Class
