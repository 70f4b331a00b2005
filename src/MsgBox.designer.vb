<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MsgBox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pictIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents btnOui As System.Windows.Forms.Button
    Friend WithEvents btnNon As System.Windows.Forms.Button
    Friend WithEvents btnOuiTous As System.Windows.Forms.Button
    Friend WithEvents btnNonTous As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MsgBox))
        Me.btnOui = New System.Windows.Forms.Button
        Me.btnNon = New System.Windows.Forms.Button
        Me.btnOuiTous = New System.Windows.Forms.Button
        Me.btnNonTous = New System.Windows.Forms.Button
        Me.lblMsg = New System.Windows.Forms.Label
        Me.pictIcon = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'btnOui
        '
        Me.btnOui.AccessibleDescription = resources.GetString("btnOui.AccessibleDescription")
        Me.btnOui.AccessibleName = resources.GetString("btnOui.AccessibleName")
        Me.btnOui.Anchor = CType(resources.GetObject("btnOui.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnOui.BackgroundImage = CType(resources.GetObject("btnOui.BackgroundImage"), System.Drawing.Image)
        Me.btnOui.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOui.Dock = CType(resources.GetObject("btnOui.Dock"), System.Windows.Forms.DockStyle)
        Me.btnOui.Enabled = CType(resources.GetObject("btnOui.Enabled"), Boolean)
        Me.btnOui.FlatStyle = CType(resources.GetObject("btnOui.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnOui.Font = CType(resources.GetObject("btnOui.Font"), System.Drawing.Font)
        Me.btnOui.Image = CType(resources.GetObject("btnOui.Image"), System.Drawing.Image)
        Me.btnOui.ImageAlign = CType(resources.GetObject("btnOui.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnOui.ImageIndex = CType(resources.GetObject("btnOui.ImageIndex"), Integer)
        Me.btnOui.ImeMode = CType(resources.GetObject("btnOui.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnOui.Location = CType(resources.GetObject("btnOui.Location"), System.Drawing.Point)
        Me.btnOui.Name = "btnOui"
        Me.btnOui.RightToLeft = CType(resources.GetObject("btnOui.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnOui.Size = CType(resources.GetObject("btnOui.Size"), System.Drawing.Size)
        Me.btnOui.TabIndex = CType(resources.GetObject("btnOui.TabIndex"), Integer)
        Me.btnOui.Text = resources.GetString("btnOui.Text")
        Me.btnOui.TextAlign = CType(resources.GetObject("btnOui.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnOui.Visible = CType(resources.GetObject("btnOui.Visible"), Boolean)
        '
        'btnNon
        '
        Me.btnNon.AccessibleDescription = resources.GetString("btnNon.AccessibleDescription")
        Me.btnNon.AccessibleName = resources.GetString("btnNon.AccessibleName")
        Me.btnNon.Anchor = CType(resources.GetObject("btnNon.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnNon.BackgroundImage = CType(resources.GetObject("btnNon.BackgroundImage"), System.Drawing.Image)
        Me.btnNon.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnNon.Dock = CType(resources.GetObject("btnNon.Dock"), System.Windows.Forms.DockStyle)
        Me.btnNon.Enabled = CType(resources.GetObject("btnNon.Enabled"), Boolean)
        Me.btnNon.FlatStyle = CType(resources.GetObject("btnNon.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnNon.Font = CType(resources.GetObject("btnNon.Font"), System.Drawing.Font)
        Me.btnNon.Image = CType(resources.GetObject("btnNon.Image"), System.Drawing.Image)
        Me.btnNon.ImageAlign = CType(resources.GetObject("btnNon.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnNon.ImageIndex = CType(resources.GetObject("btnNon.ImageIndex"), Integer)
        Me.btnNon.ImeMode = CType(resources.GetObject("btnNon.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnNon.Location = CType(resources.GetObject("btnNon.Location"), System.Drawing.Point)
        Me.btnNon.Name = "btnNon"
        Me.btnNon.RightToLeft = CType(resources.GetObject("btnNon.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnNon.Size = CType(resources.GetObject("btnNon.Size"), System.Drawing.Size)
        Me.btnNon.TabIndex = CType(resources.GetObject("btnNon.TabIndex"), Integer)
        Me.btnNon.Text = resources.GetString("btnNon.Text")
        Me.btnNon.TextAlign = CType(resources.GetObject("btnNon.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnNon.Visible = CType(resources.GetObject("btnNon.Visible"), Boolean)
        '
        'btnOuiTous
        '
        Me.btnOuiTous.AccessibleDescription = resources.GetString("btnOuiTous.AccessibleDescription")
        Me.btnOuiTous.AccessibleName = resources.GetString("btnOuiTous.AccessibleName")
        Me.btnOuiTous.Anchor = CType(resources.GetObject("btnOuiTous.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnOuiTous.BackgroundImage = CType(resources.GetObject("btnOuiTous.BackgroundImage"), System.Drawing.Image)
        Me.btnOuiTous.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnOuiTous.Dock = CType(resources.GetObject("btnOuiTous.Dock"), System.Windows.Forms.DockStyle)
        Me.btnOuiTous.Enabled = CType(resources.GetObject("btnOuiTous.Enabled"), Boolean)
        Me.btnOuiTous.FlatStyle = CType(resources.GetObject("btnOuiTous.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnOuiTous.Font = CType(resources.GetObject("btnOuiTous.Font"), System.Drawing.Font)
        Me.btnOuiTous.Image = CType(resources.GetObject("btnOuiTous.Image"), System.Drawing.Image)
        Me.btnOuiTous.ImageAlign = CType(resources.GetObject("btnOuiTous.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnOuiTous.ImageIndex = CType(resources.GetObject("btnOuiTous.ImageIndex"), Integer)
        Me.btnOuiTous.ImeMode = CType(resources.GetObject("btnOuiTous.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnOuiTous.Location = CType(resources.GetObject("btnOuiTous.Location"), System.Drawing.Point)
        Me.btnOuiTous.Name = "btnOuiTous"
        Me.btnOuiTous.RightToLeft = CType(resources.GetObject("btnOuiTous.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnOuiTous.Size = CType(resources.GetObject("btnOuiTous.Size"), System.Drawing.Size)
        Me.btnOuiTous.TabIndex = CType(resources.GetObject("btnOuiTous.TabIndex"), Integer)
        Me.btnOuiTous.Text = resources.GetString("btnOuiTous.Text")
        Me.btnOuiTous.TextAlign = CType(resources.GetObject("btnOuiTous.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnOuiTous.Visible = CType(resources.GetObject("btnOuiTous.Visible"), Boolean)
        '
        'btnNonTous
        '
        Me.btnNonTous.AccessibleDescription = resources.GetString("btnNonTous.AccessibleDescription")
        Me.btnNonTous.AccessibleName = resources.GetString("btnNonTous.AccessibleName")
        Me.btnNonTous.Anchor = CType(resources.GetObject("btnNonTous.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnNonTous.BackgroundImage = CType(resources.GetObject("btnNonTous.BackgroundImage"), System.Drawing.Image)
        Me.btnNonTous.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNonTous.Dock = CType(resources.GetObject("btnNonTous.Dock"), System.Windows.Forms.DockStyle)
        Me.btnNonTous.Enabled = CType(resources.GetObject("btnNonTous.Enabled"), Boolean)
        Me.btnNonTous.FlatStyle = CType(resources.GetObject("btnNonTous.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnNonTous.Font = CType(resources.GetObject("btnNonTous.Font"), System.Drawing.Font)
        Me.btnNonTous.Image = CType(resources.GetObject("btnNonTous.Image"), System.Drawing.Image)
        Me.btnNonTous.ImageAlign = CType(resources.GetObject("btnNonTous.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnNonTous.ImageIndex = CType(resources.GetObject("btnNonTous.ImageIndex"), Integer)
        Me.btnNonTous.ImeMode = CType(resources.GetObject("btnNonTous.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnNonTous.Location = CType(resources.GetObject("btnNonTous.Location"), System.Drawing.Point)
        Me.btnNonTous.Name = "btnNonTous"
        Me.btnNonTous.RightToLeft = CType(resources.GetObject("btnNonTous.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnNonTous.Size = CType(resources.GetObject("btnNonTous.Size"), System.Drawing.Size)
        Me.btnNonTous.TabIndex = CType(resources.GetObject("btnNonTous.TabIndex"), Integer)
        Me.btnNonTous.Text = resources.GetString("btnNonTous.Text")
        Me.btnNonTous.TextAlign = CType(resources.GetObject("btnNonTous.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnNonTous.Visible = CType(resources.GetObject("btnNonTous.Visible"), Boolean)
        '
        'lblMsg
        '
        Me.lblMsg.AccessibleDescription = resources.GetString("lblMsg.AccessibleDescription")
        Me.lblMsg.AccessibleName = resources.GetString("lblMsg.AccessibleName")
        Me.lblMsg.Anchor = CType(resources.GetObject("lblMsg.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblMsg.AutoSize = CType(resources.GetObject("lblMsg.AutoSize"), Boolean)
        Me.lblMsg.Dock = CType(resources.GetObject("lblMsg.Dock"), System.Windows.Forms.DockStyle)
        Me.lblMsg.Enabled = CType(resources.GetObject("lblMsg.Enabled"), Boolean)
        Me.lblMsg.Font = CType(resources.GetObject("lblMsg.Font"), System.Drawing.Font)
        Me.lblMsg.Image = CType(resources.GetObject("lblMsg.Image"), System.Drawing.Image)
        Me.lblMsg.ImageAlign = CType(resources.GetObject("lblMsg.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblMsg.ImageIndex = CType(resources.GetObject("lblMsg.ImageIndex"), Integer)
        Me.lblMsg.ImeMode = CType(resources.GetObject("lblMsg.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblMsg.Location = CType(resources.GetObject("lblMsg.Location"), System.Drawing.Point)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.RightToLeft = CType(resources.GetObject("lblMsg.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblMsg.Size = CType(resources.GetObject("lblMsg.Size"), System.Drawing.Size)
        Me.lblMsg.TabIndex = CType(resources.GetObject("lblMsg.TabIndex"), Integer)
        Me.lblMsg.Text = resources.GetString("lblMsg.Text")
        Me.lblMsg.TextAlign = CType(resources.GetObject("lblMsg.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblMsg.Visible = CType(resources.GetObject("lblMsg.Visible"), Boolean)
        '
        'pictIcon
        '
        Me.pictIcon.AccessibleDescription = resources.GetString("pictIcon.AccessibleDescription")
        Me.pictIcon.AccessibleName = resources.GetString("pictIcon.AccessibleName")
        Me.pictIcon.Anchor = CType(resources.GetObject("pictIcon.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pictIcon.BackgroundImage = CType(resources.GetObject("pictIcon.BackgroundImage"), System.Drawing.Image)
        Me.pictIcon.Dock = CType(resources.GetObject("pictIcon.Dock"), System.Windows.Forms.DockStyle)
        Me.pictIcon.Enabled = CType(resources.GetObject("pictIcon.Enabled"), Boolean)
        Me.pictIcon.Font = CType(resources.GetObject("pictIcon.Font"), System.Drawing.Font)
        Me.pictIcon.Image = CType(resources.GetObject("pictIcon.Image"), System.Drawing.Image)
        Me.pictIcon.ImeMode = CType(resources.GetObject("pictIcon.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pictIcon.Location = CType(resources.GetObject("pictIcon.Location"), System.Drawing.Point)
        Me.pictIcon.Name = "pictIcon"
        Me.pictIcon.RightToLeft = CType(resources.GetObject("pictIcon.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pictIcon.Size = CType(resources.GetObject("pictIcon.Size"), System.Drawing.Size)
        Me.pictIcon.SizeMode = CType(resources.GetObject("pictIcon.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pictIcon.TabIndex = CType(resources.GetObject("pictIcon.TabIndex"), Integer)
        Me.pictIcon.TabStop = False
        Me.pictIcon.Text = resources.GetString("pictIcon.Text")
        Me.pictIcon.Visible = CType(resources.GetObject("pictIcon.Visible"), Boolean)
        '
        'MsgBox
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.pictIcon)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.btnNonTous)
        Me.Controls.Add(Me.btnOuiTous)
        Me.Controls.Add(Me.btnNon)
        Me.Controls.Add(Me.btnOui)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "MsgBox"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
