<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APropos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(APropos))
        Me.logo = New System.Windows.Forms.PictureBox
        Me.btnFermer = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblCopy = New System.Windows.Forms.Label
        Me.lblLicence = New System.Windows.Forms.Label
        Me.txtLicence = New System.Windows.Forms.TextBox
        Me.gbAvertissement = New System.Windows.Forms.GroupBox
        Me.lblAvertissement = New System.Windows.Forms.Label
        Me.gbAvertissement.SuspendLayout()
        Me.SuspendLayout()
        '
        'logo
        '
        Me.logo.AccessibleDescription = resources.GetString("logo.AccessibleDescription")
        Me.logo.AccessibleName = resources.GetString("logo.AccessibleName")
        Me.logo.Anchor = CType(resources.GetObject("logo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.logo.BackColor = System.Drawing.Color.White
        Me.logo.BackgroundImage = CType(resources.GetObject("logo.BackgroundImage"), System.Drawing.Image)
        Me.logo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.logo.Dock = CType(resources.GetObject("logo.Dock"), System.Windows.Forms.DockStyle)
        Me.logo.Enabled = CType(resources.GetObject("logo.Enabled"), Boolean)
        Me.logo.Font = CType(resources.GetObject("logo.Font"), System.Drawing.Font)
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.ImeMode = CType(resources.GetObject("logo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.logo.Location = CType(resources.GetObject("logo.Location"), System.Drawing.Point)
        Me.logo.Name = "logo"
        Me.logo.RightToLeft = CType(resources.GetObject("logo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.logo.Size = CType(resources.GetObject("logo.Size"), System.Drawing.Size)
        Me.logo.SizeMode = CType(resources.GetObject("logo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.logo.TabIndex = CType(resources.GetObject("logo.TabIndex"), Integer)
        Me.logo.TabStop = False
        Me.logo.Text = resources.GetString("logo.Text")
        Me.logo.Visible = CType(resources.GetObject("logo.Visible"), Boolean)
        '
        'btnFermer
        '
        Me.btnFermer.AccessibleDescription = resources.GetString("btnFermer.AccessibleDescription")
        Me.btnFermer.AccessibleName = resources.GetString("btnFermer.AccessibleName")
        Me.btnFermer.Anchor = CType(resources.GetObject("btnFermer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnFermer.BackgroundImage = CType(resources.GetObject("btnFermer.BackgroundImage"), System.Drawing.Image)
        Me.btnFermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFermer.Dock = CType(resources.GetObject("btnFermer.Dock"), System.Windows.Forms.DockStyle)
        Me.btnFermer.Enabled = CType(resources.GetObject("btnFermer.Enabled"), Boolean)
        Me.btnFermer.FlatStyle = CType(resources.GetObject("btnFermer.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnFermer.Font = CType(resources.GetObject("btnFermer.Font"), System.Drawing.Font)
        Me.btnFermer.Image = CType(resources.GetObject("btnFermer.Image"), System.Drawing.Image)
        Me.btnFermer.ImageAlign = CType(resources.GetObject("btnFermer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnFermer.ImageIndex = CType(resources.GetObject("btnFermer.ImageIndex"), Integer)
        Me.btnFermer.ImeMode = CType(resources.GetObject("btnFermer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnFermer.Location = CType(resources.GetObject("btnFermer.Location"), System.Drawing.Point)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.RightToLeft = CType(resources.GetObject("btnFermer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnFermer.Size = CType(resources.GetObject("btnFermer.Size"), System.Drawing.Size)
        Me.btnFermer.TabIndex = CType(resources.GetObject("btnFermer.TabIndex"), Integer)
        Me.btnFermer.Text = resources.GetString("btnFermer.Text")
        Me.btnFermer.TextAlign = CType(resources.GetObject("btnFermer.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnFermer.Visible = CType(resources.GetObject("btnFermer.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'lblCopy
        '
        Me.lblCopy.AccessibleDescription = resources.GetString("lblCopy.AccessibleDescription")
        Me.lblCopy.AccessibleName = resources.GetString("lblCopy.AccessibleName")
        Me.lblCopy.Anchor = CType(resources.GetObject("lblCopy.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblCopy.AutoSize = CType(resources.GetObject("lblCopy.AutoSize"), Boolean)
        Me.lblCopy.BackColor = System.Drawing.Color.White
        Me.lblCopy.Dock = CType(resources.GetObject("lblCopy.Dock"), System.Windows.Forms.DockStyle)
        Me.lblCopy.Enabled = CType(resources.GetObject("lblCopy.Enabled"), Boolean)
        Me.lblCopy.Font = CType(resources.GetObject("lblCopy.Font"), System.Drawing.Font)
        Me.lblCopy.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblCopy.Image = CType(resources.GetObject("lblCopy.Image"), System.Drawing.Image)
        Me.lblCopy.ImageAlign = CType(resources.GetObject("lblCopy.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblCopy.ImageIndex = CType(resources.GetObject("lblCopy.ImageIndex"), Integer)
        Me.lblCopy.ImeMode = CType(resources.GetObject("lblCopy.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblCopy.Location = CType(resources.GetObject("lblCopy.Location"), System.Drawing.Point)
        Me.lblCopy.Name = "lblCopy"
        Me.lblCopy.RightToLeft = CType(resources.GetObject("lblCopy.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblCopy.Size = CType(resources.GetObject("lblCopy.Size"), System.Drawing.Size)
        Me.lblCopy.TabIndex = CType(resources.GetObject("lblCopy.TabIndex"), Integer)
        Me.lblCopy.Text = resources.GetString("lblCopy.Text")
        Me.lblCopy.TextAlign = CType(resources.GetObject("lblCopy.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblCopy.Visible = CType(resources.GetObject("lblCopy.Visible"), Boolean)
        '
        'lblLicence
        '
        Me.lblLicence.AccessibleDescription = resources.GetString("lblLicence.AccessibleDescription")
        Me.lblLicence.AccessibleName = resources.GetString("lblLicence.AccessibleName")
        Me.lblLicence.Anchor = CType(resources.GetObject("lblLicence.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblLicence.AutoSize = CType(resources.GetObject("lblLicence.AutoSize"), Boolean)
        Me.lblLicence.Dock = CType(resources.GetObject("lblLicence.Dock"), System.Windows.Forms.DockStyle)
        Me.lblLicence.Enabled = CType(resources.GetObject("lblLicence.Enabled"), Boolean)
        Me.lblLicence.Font = CType(resources.GetObject("lblLicence.Font"), System.Drawing.Font)
        Me.lblLicence.Image = CType(resources.GetObject("lblLicence.Image"), System.Drawing.Image)
        Me.lblLicence.ImageAlign = CType(resources.GetObject("lblLicence.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblLicence.ImageIndex = CType(resources.GetObject("lblLicence.ImageIndex"), Integer)
        Me.lblLicence.ImeMode = CType(resources.GetObject("lblLicence.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblLicence.Location = CType(resources.GetObject("lblLicence.Location"), System.Drawing.Point)
        Me.lblLicence.Name = "lblLicence"
        Me.lblLicence.RightToLeft = CType(resources.GetObject("lblLicence.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblLicence.Size = CType(resources.GetObject("lblLicence.Size"), System.Drawing.Size)
        Me.lblLicence.TabIndex = CType(resources.GetObject("lblLicence.TabIndex"), Integer)
        Me.lblLicence.Text = resources.GetString("lblLicence.Text")
        Me.lblLicence.TextAlign = CType(resources.GetObject("lblLicence.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblLicence.Visible = CType(resources.GetObject("lblLicence.Visible"), Boolean)
        '
        'txtLicence
        '
        Me.txtLicence.AccessibleDescription = resources.GetString("txtLicence.AccessibleDescription")
        Me.txtLicence.AccessibleName = resources.GetString("txtLicence.AccessibleName")
        Me.txtLicence.Anchor = CType(resources.GetObject("txtLicence.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtLicence.AutoSize = CType(resources.GetObject("txtLicence.AutoSize"), Boolean)
        Me.txtLicence.BackgroundImage = CType(resources.GetObject("txtLicence.BackgroundImage"), System.Drawing.Image)
        Me.txtLicence.Dock = CType(resources.GetObject("txtLicence.Dock"), System.Windows.Forms.DockStyle)
        Me.txtLicence.Enabled = CType(resources.GetObject("txtLicence.Enabled"), Boolean)
        Me.txtLicence.Font = CType(resources.GetObject("txtLicence.Font"), System.Drawing.Font)
        Me.txtLicence.ImeMode = CType(resources.GetObject("txtLicence.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtLicence.Location = CType(resources.GetObject("txtLicence.Location"), System.Drawing.Point)
        Me.txtLicence.MaxLength = CType(resources.GetObject("txtLicence.MaxLength"), Integer)
        Me.txtLicence.Multiline = CType(resources.GetObject("txtLicence.Multiline"), Boolean)
        Me.txtLicence.Name = "txtLicence"
        Me.txtLicence.PasswordChar = CType(resources.GetObject("txtLicence.PasswordChar"), Char)
        Me.txtLicence.ReadOnly = True
        Me.txtLicence.RightToLeft = CType(resources.GetObject("txtLicence.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtLicence.ScrollBars = CType(resources.GetObject("txtLicence.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtLicence.Size = CType(resources.GetObject("txtLicence.Size"), System.Drawing.Size)
        Me.txtLicence.TabIndex = CType(resources.GetObject("txtLicence.TabIndex"), Integer)
        Me.txtLicence.Text = resources.GetString("txtLicence.Text")
        Me.txtLicence.TextAlign = CType(resources.GetObject("txtLicence.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtLicence.Visible = CType(resources.GetObject("txtLicence.Visible"), Boolean)
        Me.txtLicence.WordWrap = CType(resources.GetObject("txtLicence.WordWrap"), Boolean)
        '
        'gbAvertissement
        '
        Me.gbAvertissement.AccessibleDescription = resources.GetString("gbAvertissement.AccessibleDescription")
        Me.gbAvertissement.AccessibleName = resources.GetString("gbAvertissement.AccessibleName")
        Me.gbAvertissement.Anchor = CType(resources.GetObject("gbAvertissement.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gbAvertissement.BackgroundImage = CType(resources.GetObject("gbAvertissement.BackgroundImage"), System.Drawing.Image)
        Me.gbAvertissement.Controls.Add(Me.lblAvertissement)
        Me.gbAvertissement.Cursor = System.Windows.Forms.Cursors.Default
        Me.gbAvertissement.Dock = CType(resources.GetObject("gbAvertissement.Dock"), System.Windows.Forms.DockStyle)
        Me.gbAvertissement.Enabled = CType(resources.GetObject("gbAvertissement.Enabled"), Boolean)
        Me.gbAvertissement.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.gbAvertissement.Font = CType(resources.GetObject("gbAvertissement.Font"), System.Drawing.Font)
        Me.gbAvertissement.ImeMode = CType(resources.GetObject("gbAvertissement.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gbAvertissement.Location = CType(resources.GetObject("gbAvertissement.Location"), System.Drawing.Point)
        Me.gbAvertissement.Name = "gbAvertissement"
        Me.gbAvertissement.RightToLeft = CType(resources.GetObject("gbAvertissement.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.gbAvertissement.Size = CType(resources.GetObject("gbAvertissement.Size"), System.Drawing.Size)
        Me.gbAvertissement.TabIndex = CType(resources.GetObject("gbAvertissement.TabIndex"), Integer)
        Me.gbAvertissement.TabStop = False
        Me.gbAvertissement.Text = resources.GetString("gbAvertissement.Text")
        Me.gbAvertissement.Visible = CType(resources.GetObject("gbAvertissement.Visible"), Boolean)
        '
        'lblAvertissement
        '
        Me.lblAvertissement.AccessibleDescription = resources.GetString("lblAvertissement.AccessibleDescription")
        Me.lblAvertissement.AccessibleName = resources.GetString("lblAvertissement.AccessibleName")
        Me.lblAvertissement.Anchor = CType(resources.GetObject("lblAvertissement.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblAvertissement.AutoSize = CType(resources.GetObject("lblAvertissement.AutoSize"), Boolean)
        Me.lblAvertissement.Dock = CType(resources.GetObject("lblAvertissement.Dock"), System.Windows.Forms.DockStyle)
        Me.lblAvertissement.Enabled = CType(resources.GetObject("lblAvertissement.Enabled"), Boolean)
        Me.lblAvertissement.Font = CType(resources.GetObject("lblAvertissement.Font"), System.Drawing.Font)
        Me.lblAvertissement.Image = CType(resources.GetObject("lblAvertissement.Image"), System.Drawing.Image)
        Me.lblAvertissement.ImageAlign = CType(resources.GetObject("lblAvertissement.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblAvertissement.ImageIndex = CType(resources.GetObject("lblAvertissement.ImageIndex"), Integer)
        Me.lblAvertissement.ImeMode = CType(resources.GetObject("lblAvertissement.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblAvertissement.Location = CType(resources.GetObject("lblAvertissement.Location"), System.Drawing.Point)
        Me.lblAvertissement.Name = "lblAvertissement"
        Me.lblAvertissement.RightToLeft = CType(resources.GetObject("lblAvertissement.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblAvertissement.Size = CType(resources.GetObject("lblAvertissement.Size"), System.Drawing.Size)
        Me.lblAvertissement.TabIndex = CType(resources.GetObject("lblAvertissement.TabIndex"), Integer)
        Me.lblAvertissement.Text = resources.GetString("lblAvertissement.Text")
        Me.lblAvertissement.TextAlign = CType(resources.GetObject("lblAvertissement.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblAvertissement.Visible = CType(resources.GetObject("lblAvertissement.Visible"), Boolean)
        '
        'APropos
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnFermer
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.gbAvertissement)
        Me.Controls.Add(Me.txtLicence)
        Me.Controls.Add(Me.lblLicence)
        Me.Controls.Add(Me.lblCopy)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.logo)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "APropos"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.gbAvertissement.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

  Friend WithEvents logo As System.Windows.Forms.PictureBox
  Friend WithEvents btnFermer As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents lblLicence As System.Windows.Forms.Label
  Friend WithEvents txtLicence As System.Windows.Forms.TextBox
  Friend WithEvents lblAvertissement As System.Windows.Forms.Label
  Friend WithEvents gbAvertissement As System.Windows.Forms.GroupBox
  Friend WithEvents lblCopy As System.Windows.Forms.Label
End Class
