<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fText
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fText))
        Me.bOk = New System.Windows.Forms.Button
        Me.bclose = New System.Windows.Forms.Button
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.lTitle = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Bcopy = New System.Windows.Forms.Button
        Me.BGetBody = New System.Windows.Forms.Button
        Me.bHTML = New System.Windows.Forms.Button
        Me.bhelp = New System.Windows.Forms.Button
        Me.bSelectAll = New System.Windows.Forms.Button
        Me.tBody = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'bOk
        '
        Me.bOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOk.Location = New System.Drawing.Point(422, 517)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(89, 23)
        Me.bOk.TabIndex = 2
        Me.bOk.Text = "&OK"
        Me.ToolTip.SetToolTip(Me.bOk, "Accept")
        Me.bOk.UseVisualStyleBackColor = True
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = Global.MelvaVel.My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(488, 2)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(25, 23)
        Me.bclose.TabIndex = 31
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(285, -1)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 30
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(344, -1)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 29
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(239, -1)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 28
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
        Me.lTitle.Location = New System.Drawing.Point(4, 4)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(102, 18)
        Me.lTitle.TabIndex = 27
        Me.lTitle.Text = "Page content"
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ShowAlways = True
        '
        'Bcopy
        '
        Me.Bcopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcopy.Location = New System.Drawing.Point(4, 27)
        Me.Bcopy.Name = "Bcopy"
        Me.Bcopy.Size = New System.Drawing.Size(89, 23)
        Me.Bcopy.TabIndex = 32
        Me.Bcopy.Text = "&Copy"
        Me.ToolTip.SetToolTip(Me.Bcopy, "Copy selected text")
        Me.Bcopy.UseVisualStyleBackColor = True
        '
        'BGetBody
        '
        Me.BGetBody.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BGetBody.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BGetBody.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BGetBody.Location = New System.Drawing.Point(327, 27)
        Me.BGetBody.Name = "BGetBody"
        Me.BGetBody.Size = New System.Drawing.Size(89, 23)
        Me.BGetBody.TabIndex = 33
        Me.BGetBody.Text = "&Body text"
        Me.ToolTip.SetToolTip(Me.BGetBody, "Extract body text")
        Me.BGetBody.UseVisualStyleBackColor = True
        '
        'bHTML
        '
        Me.bHTML.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bHTML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHTML.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHTML.Location = New System.Drawing.Point(422, 27)
        Me.bHTML.Name = "bHTML"
        Me.bHTML.Size = New System.Drawing.Size(89, 23)
        Me.bHTML.TabIndex = 34
        Me.bHTML.Text = "&HTML"
        Me.ToolTip.SetToolTip(Me.bHTML, "Extract HTML code")
        Me.bHTML.UseVisualStyleBackColor = True
        '
        'bhelp
        '
        Me.bhelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bhelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bhelp.Location = New System.Drawing.Point(4, 517)
        Me.bhelp.Name = "bhelp"
        Me.bhelp.Size = New System.Drawing.Size(75, 23)
        Me.bhelp.TabIndex = 35
        Me.bhelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bhelp, "Get the help")
        Me.bhelp.UseVisualStyleBackColor = True
        '
        'bSelectAll
        '
        Me.bSelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSelectAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSelectAll.Location = New System.Drawing.Point(99, 27)
        Me.bSelectAll.Name = "bSelectAll"
        Me.bSelectAll.Size = New System.Drawing.Size(89, 23)
        Me.bSelectAll.TabIndex = 33
        Me.bSelectAll.Text = "Select &all"
        Me.ToolTip.SetToolTip(Me.bSelectAll, "Select all text")
        Me.bSelectAll.UseVisualStyleBackColor = True
        '
        'tBody
        '
        Me.tBody.AcceptsReturn = True
        Me.tBody.AcceptsTab = True
        Me.tBody.BackColor = System.Drawing.Color.Honeydew
        Me.tBody.Location = New System.Drawing.Point(4, 56)
        Me.tBody.Multiline = True
        Me.tBody.Name = "tBody"
        Me.tBody.ReadOnly = True
        Me.tBody.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tBody.Size = New System.Drawing.Size(505, 455)
        Me.tBody.TabIndex = 1
        '
        'fText
        '
        Me.AcceptButton = Me.bOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.MelvaVel.My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(514, 544)
        Me.ControlBox = False
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.bhelp)
        Me.Controls.Add(Me.bHTML)
        Me.Controls.Add(Me.bSelectAll)
        Me.Controls.Add(Me.BGetBody)
        Me.Controls.Add(Me.Bcopy)
        Me.Controls.Add(Me.tBody)
        Me.Controls.Add(Me.bOk)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.lTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fText"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents tBody As System.Windows.Forms.TextBox
    Friend WithEvents Bcopy As System.Windows.Forms.Button
    Friend WithEvents BGetBody As System.Windows.Forms.Button
    Friend WithEvents bSelectAll As System.Windows.Forms.Button
    Friend WithEvents bHTML As System.Windows.Forms.Button
    Friend WithEvents bhelp As System.Windows.Forms.Button
End Class
