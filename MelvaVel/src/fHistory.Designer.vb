<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fHistory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fHistory))
        Me.bLoad = New System.Windows.Forms.Button()
        Me.bhelp = New System.Windows.Forms.Button()
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bcan = New System.Windows.Forms.Button()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.bclose = New System.Windows.Forms.Button()
        Me.ListB = New System.Windows.Forms.ListBox()
        Me.bAdd = New System.Windows.Forms.Button()
        Me.bEdit = New System.Windows.Forms.Button()
        Me.bDel = New System.Windows.Forms.Button()
        Me.BDelHis = New System.Windows.Forms.Button()
        Me.lStatus = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bBrowse = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'bLoad
        '
        Me.bLoad.Location = New System.Drawing.Point(141, 1)
        Me.bLoad.Name = "bLoad"
        Me.bLoad.Size = New System.Drawing.Size(75, 23)
        Me.bLoad.TabIndex = 39
        Me.bLoad.Text = "Load"
        Me.bLoad.UseVisualStyleBackColor = True
        Me.bLoad.Visible = False
        '
        'bhelp
        '
        Me.bhelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bhelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bhelp.Location = New System.Drawing.Point(4, 361)
        Me.bhelp.Name = "bhelp"
        Me.bhelp.Size = New System.Drawing.Size(75, 23)
        Me.bhelp.TabIndex = 8
        Me.bhelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bhelp, "Get the Help")
        Me.bhelp.UseVisualStyleBackColor = True
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(268, 3)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 37
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(327, 3)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 36
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(222, 1)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 35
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
        Me.Label1.Location = New System.Drawing.Point(1, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 18)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "History"
        '
        'bcan
        '
        Me.bcan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bcan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcan.Location = New System.Drawing.Point(243, 360)
        Me.bcan.Name = "bcan"
        Me.bcan.Size = New System.Drawing.Size(83, 24)
        Me.bcan.TabIndex = 3
        Me.bcan.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bcan, "Cancel")
        Me.bcan.UseVisualStyleBackColor = True
        '
        'Bsave
        '
        Me.Bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsave.Location = New System.Drawing.Point(327, 360)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(90, 24)
        Me.Bsave.TabIndex = 2
        Me.Bsave.Text = "&Save"
        Me.ToolTip.SetToolTip(Me.Bsave, "Save history")
        Me.Bsave.UseVisualStyleBackColor = True
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(392, 3)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(25, 23)
        Me.bclose.TabIndex = 9
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'ListB
        '
        Me.ListB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListB.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListB.FormattingEnabled = True
        Me.ListB.HorizontalScrollbar = True
        Me.ListB.ItemHeight = 15
        Me.ListB.Location = New System.Drawing.Point(4, 56)
        Me.ListB.Name = "ListB"
        Me.ListB.Size = New System.Drawing.Size(305, 259)
        Me.ListB.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.ListB, "Current history list")
        '
        'bAdd
        '
        Me.bAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAdd.Location = New System.Drawing.Point(312, 56)
        Me.bAdd.Name = "bAdd"
        Me.bAdd.Size = New System.Drawing.Size(105, 24)
        Me.bAdd.TabIndex = 5
        Me.bAdd.Text = "Add"
        Me.ToolTip.SetToolTip(Me.bAdd, "Add a URL")
        Me.bAdd.UseVisualStyleBackColor = True
        '
        'bEdit
        '
        Me.bEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bEdit.Location = New System.Drawing.Point(312, 86)
        Me.bEdit.Name = "bEdit"
        Me.bEdit.Size = New System.Drawing.Size(105, 24)
        Me.bEdit.TabIndex = 6
        Me.bEdit.Text = "Edit"
        Me.ToolTip.SetToolTip(Me.bEdit, "Edit selected URL")
        Me.bEdit.UseVisualStyleBackColor = True
        '
        'bDel
        '
        Me.bDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDel.Location = New System.Drawing.Point(312, 116)
        Me.bDel.Name = "bDel"
        Me.bDel.Size = New System.Drawing.Size(105, 24)
        Me.bDel.TabIndex = 7
        Me.bDel.Text = "Remove"
        Me.ToolTip.SetToolTip(Me.bDel, "Remove selected URL")
        Me.bDel.UseVisualStyleBackColor = True
        '
        'BDelHis
        '
        Me.BDelHis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BDelHis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BDelHis.Location = New System.Drawing.Point(312, 146)
        Me.BDelHis.Name = "BDelHis"
        Me.BDelHis.Size = New System.Drawing.Size(105, 24)
        Me.BDelHis.TabIndex = 4
        Me.BDelHis.Text = "Delete history"
        Me.ToolTip.SetToolTip(Me.BDelHis, "Clear the browsed URL history")
        Me.BDelHis.UseVisualStyleBackColor = True
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStatus.Location = New System.Drawing.Point(3, 31)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(396, 23)
        Me.lStatus.TabIndex = 48
        Me.lStatus.Text = "The history of browsed URLs' are gathered here. You can manage it or clear"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 328)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(405, 30)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "It will be safe enough to hide your browsed URLs from other persons by clearing t" & _
            "he history"
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ShowAlways = True
        '
        'bBrowse
        '
        Me.bBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bBrowse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bBrowse.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bBrowse.Location = New System.Drawing.Point(312, 291)
        Me.bBrowse.Name = "bBrowse"
        Me.bBrowse.Size = New System.Drawing.Size(105, 24)
        Me.bBrowse.TabIndex = 50
        Me.bBrowse.Text = "&Browse"
        Me.ToolTip.SetToolTip(Me.bBrowse, "Browse selected URL")
        Me.bBrowse.UseVisualStyleBackColor = True
        '
        'fHistory
        '
        Me.AcceptButton = Me.Bsave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(419, 390)
        Me.ControlBox = False
        Me.Controls.Add(Me.bBrowse)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.BDelHis)
        Me.Controls.Add(Me.bDel)
        Me.Controls.Add(Me.bEdit)
        Me.Controls.Add(Me.bAdd)
        Me.Controls.Add(Me.ListB)
        Me.Controls.Add(Me.bcan)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.bLoad)
        Me.Controls.Add(Me.bhelp)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fHistory"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bLoad As System.Windows.Forms.Button
    Friend WithEvents bhelp As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bcan As System.Windows.Forms.Button
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents ListB As System.Windows.Forms.ListBox
    Friend WithEvents bAdd As System.Windows.Forms.Button
    Friend WithEvents bEdit As System.Windows.Forms.Button
    Friend WithEvents bDel As System.Windows.Forms.Button
    Friend WithEvents BDelHis As System.Windows.Forms.Button
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents bBrowse As System.Windows.Forms.Button
End Class
