Partial Class Support
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnFermer As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lnkWeb As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSupport As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkContact As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitre As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
     Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Support))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnFermer = New System.Windows.Forms.Button
        Me.lblTitre = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lnkWeb = New System.Windows.Forms.LinkLabel
        Me.lnkSupport = New System.Windows.Forms.LinkLabel
        Me.lnkContact = New System.Windows.Forms.LinkLabel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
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
        'lblTitre
        '
        Me.lblTitre.AccessibleDescription = resources.GetString("lblTitre.AccessibleDescription")
        Me.lblTitre.AccessibleName = resources.GetString("lblTitre.AccessibleName")
        Me.lblTitre.Anchor = CType(resources.GetObject("lblTitre.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTitre.AutoSize = CType(resources.GetObject("lblTitre.AutoSize"), Boolean)
        Me.lblTitre.Dock = CType(resources.GetObject("lblTitre.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTitre.Enabled = CType(resources.GetObject("lblTitre.Enabled"), Boolean)
        Me.lblTitre.Font = CType(resources.GetObject("lblTitre.Font"), System.Drawing.Font)
        Me.lblTitre.Image = CType(resources.GetObject("lblTitre.Image"), System.Drawing.Image)
        Me.lblTitre.ImageAlign = CType(resources.GetObject("lblTitre.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTitre.ImageIndex = CType(resources.GetObject("lblTitre.ImageIndex"), Integer)
        Me.lblTitre.ImeMode = CType(resources.GetObject("lblTitre.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTitre.Location = CType(resources.GetObject("lblTitre.Location"), System.Drawing.Point)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = CType(resources.GetObject("lblTitre.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTitre.Size = CType(resources.GetObject("lblTitre.Size"), System.Drawing.Size)
        Me.lblTitre.TabIndex = CType(resources.GetObject("lblTitre.TabIndex"), Integer)
        Me.lblTitre.Text = resources.GetString("lblTitre.Text")
        Me.lblTitre.TextAlign = CType(resources.GetObject("lblTitre.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblTitre.Visible = CType(resources.GetObject("lblTitre.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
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
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'lnkWeb
        '
        Me.lnkWeb.AccessibleDescription = resources.GetString("lnkWeb.AccessibleDescription")
        Me.lnkWeb.AccessibleName = resources.GetString("lnkWeb.AccessibleName")
        Me.lnkWeb.Anchor = CType(resources.GetObject("lnkWeb.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lnkWeb.AutoSize = CType(resources.GetObject("lnkWeb.AutoSize"), Boolean)
        Me.lnkWeb.Dock = CType(resources.GetObject("lnkWeb.Dock"), System.Windows.Forms.DockStyle)
        Me.lnkWeb.Enabled = CType(resources.GetObject("lnkWeb.Enabled"), Boolean)
        Me.lnkWeb.Font = CType(resources.GetObject("lnkWeb.Font"), System.Drawing.Font)
        Me.lnkWeb.Image = CType(resources.GetObject("lnkWeb.Image"), System.Drawing.Image)
        Me.lnkWeb.ImageAlign = CType(resources.GetObject("lnkWeb.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lnkWeb.ImageIndex = CType(resources.GetObject("lnkWeb.ImageIndex"), Integer)
        Me.lnkWeb.ImeMode = CType(resources.GetObject("lnkWeb.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lnkWeb.LinkArea = CType(resources.GetObject("lnkWeb.LinkArea"), System.Windows.Forms.LinkArea)
        Me.lnkWeb.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lnkWeb.Location = CType(resources.GetObject("lnkWeb.Location"), System.Drawing.Point)
        Me.lnkWeb.Name = "lnkWeb"
        Me.lnkWeb.RightToLeft = CType(resources.GetObject("lnkWeb.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lnkWeb.Size = CType(resources.GetObject("lnkWeb.Size"), System.Drawing.Size)
        Me.lnkWeb.TabIndex = CType(resources.GetObject("lnkWeb.TabIndex"), Integer)
        Me.lnkWeb.TabStop = True
        Me.lnkWeb.Text = resources.GetString("lnkWeb.Text")
        Me.lnkWeb.TextAlign = CType(resources.GetObject("lnkWeb.TextAlign"), System.Drawing.ContentAlignment)
        Me.lnkWeb.Visible = CType(resources.GetObject("lnkWeb.Visible"), Boolean)
        '
        'lnkSupport
        '
        Me.lnkSupport.AccessibleDescription = resources.GetString("lnkSupport.AccessibleDescription")
        Me.lnkSupport.AccessibleName = resources.GetString("lnkSupport.AccessibleName")
        Me.lnkSupport.Anchor = CType(resources.GetObject("lnkSupport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lnkSupport.AutoSize = CType(resources.GetObject("lnkSupport.AutoSize"), Boolean)
        Me.lnkSupport.Dock = CType(resources.GetObject("lnkSupport.Dock"), System.Windows.Forms.DockStyle)
        Me.lnkSupport.Enabled = CType(resources.GetObject("lnkSupport.Enabled"), Boolean)
        Me.lnkSupport.Font = CType(resources.GetObject("lnkSupport.Font"), System.Drawing.Font)
        Me.lnkSupport.Image = CType(resources.GetObject("lnkSupport.Image"), System.Drawing.Image)
        Me.lnkSupport.ImageAlign = CType(resources.GetObject("lnkSupport.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lnkSupport.ImageIndex = CType(resources.GetObject("lnkSupport.ImageIndex"), Integer)
        Me.lnkSupport.ImeMode = CType(resources.GetObject("lnkSupport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lnkSupport.LinkArea = CType(resources.GetObject("lnkSupport.LinkArea"), System.Windows.Forms.LinkArea)
        Me.lnkSupport.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lnkSupport.Location = CType(resources.GetObject("lnkSupport.Location"), System.Drawing.Point)
        Me.lnkSupport.Name = "lnkSupport"
        Me.lnkSupport.RightToLeft = CType(resources.GetObject("lnkSupport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lnkSupport.Size = CType(resources.GetObject("lnkSupport.Size"), System.Drawing.Size)
        Me.lnkSupport.TabIndex = CType(resources.GetObject("lnkSupport.TabIndex"), Integer)
        Me.lnkSupport.TabStop = True
        Me.lnkSupport.Text = resources.GetString("lnkSupport.Text")
        Me.lnkSupport.TextAlign = CType(resources.GetObject("lnkSupport.TextAlign"), System.Drawing.ContentAlignment)
        Me.lnkSupport.Visible = CType(resources.GetObject("lnkSupport.Visible"), Boolean)
        '
        'lnkContact
        '
        Me.lnkContact.AccessibleDescription = resources.GetString("lnkContact.AccessibleDescription")
        Me.lnkContact.AccessibleName = resources.GetString("lnkContact.AccessibleName")
        Me.lnkContact.Anchor = CType(resources.GetObject("lnkContact.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lnkContact.AutoSize = CType(resources.GetObject("lnkContact.AutoSize"), Boolean)
        Me.lnkContact.Dock = CType(resources.GetObject("lnkContact.Dock"), System.Windows.Forms.DockStyle)
        Me.lnkContact.Enabled = CType(resources.GetObject("lnkContact.Enabled"), Boolean)
        Me.lnkContact.Font = CType(resources.GetObject("lnkContact.Font"), System.Drawing.Font)
        Me.lnkContact.Image = CType(resources.GetObject("lnkContact.Image"), System.Drawing.Image)
        Me.lnkContact.ImageAlign = CType(resources.GetObject("lnkContact.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lnkContact.ImageIndex = CType(resources.GetObject("lnkContact.ImageIndex"), Integer)
        Me.lnkContact.ImeMode = CType(resources.GetObject("lnkContact.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lnkContact.LinkArea = CType(resources.GetObject("lnkContact.LinkArea"), System.Windows.Forms.LinkArea)
        Me.lnkContact.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lnkContact.Location = CType(resources.GetObject("lnkContact.Location"), System.Drawing.Point)
        Me.lnkContact.Name = "lnkContact"
        Me.lnkContact.RightToLeft = CType(resources.GetObject("lnkContact.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lnkContact.Size = CType(resources.GetObject("lnkContact.Size"), System.Drawing.Size)
        Me.lnkContact.TabIndex = CType(resources.GetObject("lnkContact.TabIndex"), Integer)
        Me.lnkContact.TabStop = True
        Me.lnkContact.Text = resources.GetString("lnkContact.Text")
        Me.lnkContact.TextAlign = CType(resources.GetObject("lnkContact.TextAlign"), System.Drawing.ContentAlignment)
        Me.lnkContact.Visible = CType(resources.GetObject("lnkContact.Visible"), Boolean)
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = resources.GetString("TextBox1.AccessibleDescription")
        Me.TextBox1.AccessibleName = resources.GetString("TextBox1.AccessibleName")
        Me.TextBox1.Anchor = CType(resources.GetObject("TextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.AutoSize = CType(resources.GetObject("TextBox1.AutoSize"), Boolean)
        Me.TextBox1.BackgroundImage = CType(resources.GetObject("TextBox1.BackgroundImage"), System.Drawing.Image)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Dock = CType(resources.GetObject("TextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox1.Enabled = CType(resources.GetObject("TextBox1.Enabled"), Boolean)
        Me.TextBox1.Font = CType(resources.GetObject("TextBox1.Font"), System.Drawing.Font)
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox1.ImeMode = CType(resources.GetObject("TextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox1.Location = CType(resources.GetObject("TextBox1.Location"), System.Drawing.Point)
        Me.TextBox1.MaxLength = CType(resources.GetObject("TextBox1.MaxLength"), Integer)
        Me.TextBox1.Multiline = CType(resources.GetObject("TextBox1.Multiline"), Boolean)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = CType(resources.GetObject("TextBox1.PasswordChar"), Char)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.RightToLeft = CType(resources.GetObject("TextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox1.ScrollBars = CType(resources.GetObject("TextBox1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox1.Size = CType(resources.GetObject("TextBox1.Size"), System.Drawing.Size)
        Me.TextBox1.TabIndex = CType(resources.GetObject("TextBox1.TabIndex"), Integer)
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.TextAlign = CType(resources.GetObject("TextBox1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox1.Visible = CType(resources.GetObject("TextBox1.Visible"), Boolean)
        Me.TextBox1.WordWrap = CType(resources.GetObject("TextBox1.WordWrap"), Boolean)
        '
        'Support
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lnkWeb)
        Me.Controls.Add(Me.lnkSupport)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lnkContact)
        Me.Controls.Add(Me.TextBox1)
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
        Me.Name = "Support"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub 
End Class
