<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fWhatsNew
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fWhatsNew))
        Me.w = New System.Windows.Forms.WebBrowser
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bOk = New System.Windows.Forms.Button
        Me.bhelp = New System.Windows.Forms.Button
        Me.chkNew = New System.Windows.Forms.CheckBox
        Me.bclose = New System.Windows.Forms.Button
        Me.bReload = New System.Windows.Forms.Button
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.sys = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'w
        '
        Me.w.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.w.Location = New System.Drawing.Point(6, 31)
        Me.w.MinimumSize = New System.Drawing.Size(20, 20)
        Me.w.Name = "w"
        Me.w.ScriptErrorsSuppressed = True
        Me.w.Size = New System.Drawing.Size(586, 513)
        Me.w.TabIndex = 0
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
        Me.bOk.Location = New System.Drawing.Point(517, 550)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(75, 23)
        Me.bOk.TabIndex = 77
        Me.bOk.Text = "&OK"
        Me.ToolTip.SetToolTip(Me.bOk, "Accept")
        Me.bOk.UseVisualStyleBackColor = True
        '
        'bhelp
        '
        Me.bhelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bhelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bhelp.Location = New System.Drawing.Point(436, 550)
        Me.bhelp.Name = "bhelp"
        Me.bhelp.Size = New System.Drawing.Size(75, 23)
        Me.bhelp.TabIndex = 78
        Me.bhelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bhelp, "Get the help")
        Me.bhelp.UseVisualStyleBackColor = True
        '
        'chkNew
        '
        Me.chkNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkNew.AutoSize = True
        Me.chkNew.BackColor = System.Drawing.Color.Transparent
        Me.chkNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkNew.Location = New System.Drawing.Point(6, 554)
        Me.chkNew.Name = "chkNew"
        Me.chkNew.Size = New System.Drawing.Size(159, 17)
        Me.chkNew.TabIndex = 79
        Me.chkNew.Text = "Show what is new at startup"
        Me.ToolTip.SetToolTip(Me.chkNew, "Show what is new at startup")
        Me.chkNew.UseVisualStyleBackColor = False
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(567, 3)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(25, 23)
        Me.bclose.TabIndex = 84
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'bReload
        '
        Me.bReload.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bReload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bReload.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bReload.Location = New System.Drawing.Point(290, 550)
        Me.bReload.Name = "bReload"
        Me.bReload.Size = New System.Drawing.Size(140, 23)
        Me.bReload.TabIndex = 85
        Me.bReload.Text = "Reload the content"
        Me.ToolTip.SetToolTip(Me.bReload, "Show what is new ")
        Me.bReload.UseVisualStyleBackColor = True
        Me.bReload.Visible = False
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(269, 6)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 83
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(328, 6)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 82
        Me.Y.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(2, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 18)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "New features of WebPlaza"
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(223, 6)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 81
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'fWhatsNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(597, 582)
        Me.ControlBox = False
        Me.Controls.Add(Me.bReload)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.chkNew)
        Me.Controls.Add(Me.bhelp)
        Me.Controls.Add(Me.bOk)
        Me.Controls.Add(Me.w)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fWhatsNew"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents w As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents bhelp As System.Windows.Forms.Button
    Friend WithEvents chkNew As System.Windows.Forms.CheckBox
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents bReload As System.Windows.Forms.Button
End Class
