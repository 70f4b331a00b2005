Partial Public Class Enregistrer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnValider As System.Windows.Forms.Button
    Friend WithEvents btnAnnuler As System.Windows.Forms.Button
    Friend WithEvents txtKey1 As System.Windows.Forms.TextBox
    Friend WithEvents txtKey2 As System.Windows.Forms.TextBox
    Friend WithEvents txtKey3 As System.Windows.Forms.TextBox
    Friend WithEvents lblLicence As System.Windows.Forms.Label
    Friend WithEvents txtKey4 As System.Windows.Forms.TextBox
    Friend WithEvents ep As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtKey5 As System.Windows.Forms.TextBox
    Friend WithEvents txtKey6 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblObtenirLicence As System.Windows.Forms.LinkLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim rm As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Enregistrer))
        Me.txtKey1 = New System.Windows.Forms.TextBox
        Me.txtKey2 = New System.Windows.Forms.TextBox
        Me.txtKey3 = New System.Windows.Forms.TextBox
        Me.txtKey4 = New System.Windows.Forms.TextBox
        Me.txtKey5 = New System.Windows.Forms.TextBox
        Me.txtKey6 = New System.Windows.Forms.TextBox
        Me.lblLicence = New System.Windows.Forms.Label
        Me.btnValider = New System.Windows.Forms.Button
        Me.btnAnnuler = New System.Windows.Forms.Button
        Me.lblObtenirLicence = New System.Windows.Forms.LinkLabel
        Me.ep = New System.Windows.Forms.ErrorProvider
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'txtKey1
        '
        Me.txtKey1.AccessibleDescription = rm.GetString("txtKey1.AccessibleDescription")
        Me.txtKey1.AccessibleName = rm.GetString("txtKey1.AccessibleName")
        Me.txtKey1.Anchor = CType(rm.GetObject("txtKey1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtKey1.AutoSize = CType(rm.GetObject("txtKey1.AutoSize"), Boolean)
        Me.txtKey1.BackgroundImage = CType(rm.GetObject("txtKey1.BackgroundImage"), System.Drawing.Image)
        Me.txtKey1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKey1.Dock = CType(rm.GetObject("txtKey1.Dock"), System.Windows.Forms.DockStyle)
        Me.txtKey1.Enabled = CType(rm.GetObject("txtKey1.Enabled"), Boolean)
        Me.ep.SetError(Me.txtKey1, rm.GetString("txtKey1.Error"))
        Me.txtKey1.Font = CType(rm.GetObject("txtKey1.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtKey1, CType(rm.GetObject("txtKey1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtKey1, CType(rm.GetObject("txtKey1.IconPadding"), Integer))
        Me.txtKey1.ImeMode = CType(rm.GetObject("txtKey1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtKey1.Location = CType(rm.GetObject("txtKey1.Location"), System.Drawing.Point)
        Me.txtKey1.MaxLength = CType(rm.GetObject("txtKey1.MaxLength"), Integer)
        Me.txtKey1.Multiline = CType(rm.GetObject("txtKey1.Multiline"), Boolean)
        Me.txtKey1.Name = "txtKey1"
        Me.txtKey1.PasswordChar = CType(rm.GetObject("txtKey1.PasswordChar"), Char)
        Me.txtKey1.RightToLeft = CType(rm.GetObject("txtKey1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtKey1.ScrollBars = CType(rm.GetObject("txtKey1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtKey1.Size = CType(rm.GetObject("txtKey1.Size"), System.Drawing.Size)
        Me.txtKey1.TabIndex = CType(rm.GetObject("txtKey1.TabIndex"), Integer)
        Me.txtKey1.Text = rm.GetString("txtKey1.Text")
        Me.txtKey1.TextAlign = CType(rm.GetObject("txtKey1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtKey1.Visible = CType(rm.GetObject("txtKey1.Visible"), Boolean)
        Me.txtKey1.WordWrap = CType(rm.GetObject("txtKey1.WordWrap"), Boolean)
        '
        'txtKey2
        '
        Me.txtKey2.AccessibleDescription = rm.GetString("txtKey2.AccessibleDescription")
        Me.txtKey2.AccessibleName = rm.GetString("txtKey2.AccessibleName")
        Me.txtKey2.Anchor = CType(rm.GetObject("txtKey2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtKey2.AutoSize = CType(rm.GetObject("txtKey2.AutoSize"), Boolean)
        Me.txtKey2.BackgroundImage = CType(rm.GetObject("txtKey2.BackgroundImage"), System.Drawing.Image)
        Me.txtKey2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKey2.Dock = CType(rm.GetObject("txtKey2.Dock"), System.Windows.Forms.DockStyle)
        Me.txtKey2.Enabled = CType(rm.GetObject("txtKey2.Enabled"), Boolean)
        Me.ep.SetError(Me.txtKey2, rm.GetString("txtKey2.Error"))
        Me.txtKey2.Font = CType(rm.GetObject("txtKey2.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtKey2, CType(rm.GetObject("txtKey2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtKey2, CType(rm.GetObject("txtKey2.IconPadding"), Integer))
        Me.txtKey2.ImeMode = CType(rm.GetObject("txtKey2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtKey2.Location = CType(rm.GetObject("txtKey2.Location"), System.Drawing.Point)
        Me.txtKey2.MaxLength = CType(rm.GetObject("txtKey2.MaxLength"), Integer)
        Me.txtKey2.Multiline = CType(rm.GetObject("txtKey2.Multiline"), Boolean)
        Me.txtKey2.Name = "txtKey2"
        Me.txtKey2.PasswordChar = CType(rm.GetObject("txtKey2.PasswordChar"), Char)
        Me.txtKey2.RightToLeft = CType(rm.GetObject("txtKey2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtKey2.ScrollBars = CType(rm.GetObject("txtKey2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtKey2.Size = CType(rm.GetObject("txtKey2.Size"), System.Drawing.Size)
        Me.txtKey2.TabIndex = CType(rm.GetObject("txtKey2.TabIndex"), Integer)
        Me.txtKey2.Text = rm.GetString("txtKey2.Text")
        Me.txtKey2.TextAlign = CType(rm.GetObject("txtKey2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtKey2.Visible = CType(rm.GetObject("txtKey2.Visible"), Boolean)
        Me.txtKey2.WordWrap = CType(rm.GetObject("txtKey2.WordWrap"), Boolean)
        '
        'txtKey3
        '
        Me.txtKey3.AccessibleDescription = rm.GetString("txtKey3.AccessibleDescription")
        Me.txtKey3.AccessibleName = rm.GetString("txtKey3.AccessibleName")
        Me.txtKey3.Anchor = CType(rm.GetObject("txtKey3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtKey3.AutoSize = CType(rm.GetObject("txtKey3.AutoSize"), Boolean)
        Me.txtKey3.BackgroundImage = CType(rm.GetObject("txtKey3.BackgroundImage"), System.Drawing.Image)
        Me.txtKey3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKey3.Dock = CType(rm.GetObject("txtKey3.Dock"), System.Windows.Forms.DockStyle)
        Me.txtKey3.Enabled = CType(rm.GetObject("txtKey3.Enabled"), Boolean)
        Me.ep.SetError(Me.txtKey3, rm.GetString("txtKey3.Error"))
        Me.txtKey3.Font = CType(rm.GetObject("txtKey3.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtKey3, CType(rm.GetObject("txtKey3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtKey3, CType(rm.GetObject("txtKey3.IconPadding"), Integer))
        Me.txtKey3.ImeMode = CType(rm.GetObject("txtKey3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtKey3.Location = CType(rm.GetObject("txtKey3.Location"), System.Drawing.Point)
        Me.txtKey3.MaxLength = CType(rm.GetObject("txtKey3.MaxLength"), Integer)
        Me.txtKey3.Multiline = CType(rm.GetObject("txtKey3.Multiline"), Boolean)
        Me.txtKey3.Name = "txtKey3"
        Me.txtKey3.PasswordChar = CType(rm.GetObject("txtKey3.PasswordChar"), Char)
        Me.txtKey3.RightToLeft = CType(rm.GetObject("txtKey3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtKey3.ScrollBars = CType(rm.GetObject("txtKey3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtKey3.Size = CType(rm.GetObject("txtKey3.Size"), System.Drawing.Size)
        Me.txtKey3.TabIndex = CType(rm.GetObject("txtKey3.TabIndex"), Integer)
        Me.txtKey3.Text = rm.GetString("txtKey3.Text")
        Me.txtKey3.TextAlign = CType(rm.GetObject("txtKey3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtKey3.Visible = CType(rm.GetObject("txtKey3.Visible"), Boolean)
        Me.txtKey3.WordWrap = CType(rm.GetObject("txtKey3.WordWrap"), Boolean)
        '
        'txtKey4
        '
        Me.txtKey4.AccessibleDescription = rm.GetString("txtKey4.AccessibleDescription")
        Me.txtKey4.AccessibleName = rm.GetString("txtKey4.AccessibleName")
        Me.txtKey4.Anchor = CType(rm.GetObject("txtKey4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtKey4.AutoSize = CType(rm.GetObject("txtKey4.AutoSize"), Boolean)
        Me.txtKey4.BackgroundImage = CType(rm.GetObject("txtKey4.BackgroundImage"), System.Drawing.Image)
        Me.txtKey4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKey4.Dock = CType(rm.GetObject("txtKey4.Dock"), System.Windows.Forms.DockStyle)
        Me.txtKey4.Enabled = CType(rm.GetObject("txtKey4.Enabled"), Boolean)
        Me.ep.SetError(Me.txtKey4, rm.GetString("txtKey4.Error"))
        Me.txtKey4.Font = CType(rm.GetObject("txtKey4.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtKey4, CType(rm.GetObject("txtKey4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtKey4, CType(rm.GetObject("txtKey4.IconPadding"), Integer))
        Me.txtKey4.ImeMode = CType(rm.GetObject("txtKey4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtKey4.Location = CType(rm.GetObject("txtKey4.Location"), System.Drawing.Point)
        Me.txtKey4.MaxLength = CType(rm.GetObject("txtKey4.MaxLength"), Integer)
        Me.txtKey4.Multiline = CType(rm.GetObject("txtKey4.Multiline"), Boolean)
        Me.txtKey4.Name = "txtKey4"
        Me.txtKey4.PasswordChar = CType(rm.GetObject("txtKey4.PasswordChar"), Char)
        Me.txtKey4.RightToLeft = CType(rm.GetObject("txtKey4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtKey4.ScrollBars = CType(rm.GetObject("txtKey4.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtKey4.Size = CType(rm.GetObject("txtKey4.Size"), System.Drawing.Size)
        Me.txtKey4.TabIndex = CType(rm.GetObject("txtKey4.TabIndex"), Integer)
        Me.txtKey4.Text = rm.GetString("txtKey4.Text")
        Me.txtKey4.TextAlign = CType(rm.GetObject("txtKey4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtKey4.Visible = CType(rm.GetObject("txtKey4.Visible"), Boolean)
        Me.txtKey4.WordWrap = CType(rm.GetObject("txtKey4.WordWrap"), Boolean)
        '
        'txtKey5
        '
        Me.txtKey5.AccessibleDescription = rm.GetString("txtKey5.AccessibleDescription")
        Me.txtKey5.AccessibleName = rm.GetString("txtKey5.AccessibleName")
        Me.txtKey5.Anchor = CType(rm.GetObject("txtKey5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtKey5.AutoSize = CType(rm.GetObject("txtKey5.AutoSize"), Boolean)
        Me.txtKey5.BackgroundImage = CType(rm.GetObject("txtKey5.BackgroundImage"), System.Drawing.Image)
        Me.txtKey5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKey5.Dock = CType(rm.GetObject("txtKey5.Dock"), System.Windows.Forms.DockStyle)
        Me.txtKey5.Enabled = CType(rm.GetObject("txtKey5.Enabled"), Boolean)
        Me.ep.SetError(Me.txtKey5, rm.GetString("txtKey5.Error"))
        Me.txtKey5.Font = CType(rm.GetObject("txtKey5.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtKey5, CType(rm.GetObject("txtKey5.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtKey5, CType(rm.GetObject("txtKey5.IconPadding"), Integer))
        Me.txtKey5.ImeMode = CType(rm.GetObject("txtKey5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtKey5.Location = CType(rm.GetObject("txtKey5.Location"), System.Drawing.Point)
        Me.txtKey5.MaxLength = CType(rm.GetObject("txtKey5.MaxLength"), Integer)
        Me.txtKey5.Multiline = CType(rm.GetObject("txtKey5.Multiline"), Boolean)
        Me.txtKey5.Name = "txtKey5"
        Me.txtKey5.PasswordChar = CType(rm.GetObject("txtKey5.PasswordChar"), Char)
        Me.txtKey5.RightToLeft = CType(rm.GetObject("txtKey5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtKey5.ScrollBars = CType(rm.GetObject("txtKey5.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtKey5.Size = CType(rm.GetObject("txtKey5.Size"), System.Drawing.Size)
        Me.txtKey5.TabIndex = CType(rm.GetObject("txtKey5.TabIndex"), Integer)
        Me.txtKey5.Text = rm.GetString("txtKey5.Text")
        Me.txtKey5.TextAlign = CType(rm.GetObject("txtKey5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtKey5.Visible = CType(rm.GetObject("txtKey5.Visible"), Boolean)
        Me.txtKey5.WordWrap = CType(rm.GetObject("txtKey5.WordWrap"), Boolean)
        '
        'txtKey6
        '
        Me.txtKey6.AccessibleDescription = rm.GetString("txtKey6.AccessibleDescription")
        Me.txtKey6.AccessibleName = rm.GetString("txtKey6.AccessibleName")
        Me.txtKey6.Anchor = CType(rm.GetObject("txtKey6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtKey6.AutoSize = CType(rm.GetObject("txtKey6.AutoSize"), Boolean)
        Me.txtKey6.BackgroundImage = CType(rm.GetObject("txtKey6.BackgroundImage"), System.Drawing.Image)
        Me.txtKey6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKey6.Dock = CType(rm.GetObject("txtKey6.Dock"), System.Windows.Forms.DockStyle)
        Me.txtKey6.Enabled = CType(rm.GetObject("txtKey6.Enabled"), Boolean)
        Me.ep.SetError(Me.txtKey6, rm.GetString("txtKey6.Error"))
        Me.txtKey6.Font = CType(rm.GetObject("txtKey6.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtKey6, CType(rm.GetObject("txtKey6.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtKey6, CType(rm.GetObject("txtKey6.IconPadding"), Integer))
        Me.txtKey6.ImeMode = CType(rm.GetObject("txtKey6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtKey6.Location = CType(rm.GetObject("txtKey6.Location"), System.Drawing.Point)
        Me.txtKey6.MaxLength = CType(rm.GetObject("txtKey6.MaxLength"), Integer)
        Me.txtKey6.Multiline = CType(rm.GetObject("txtKey6.Multiline"), Boolean)
        Me.txtKey6.Name = "txtKey6"
        Me.txtKey6.PasswordChar = CType(rm.GetObject("txtKey6.PasswordChar"), Char)
        Me.txtKey6.RightToLeft = CType(rm.GetObject("txtKey6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtKey6.ScrollBars = CType(rm.GetObject("txtKey6.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtKey6.Size = CType(rm.GetObject("txtKey6.Size"), System.Drawing.Size)
        Me.txtKey6.TabIndex = CType(rm.GetObject("txtKey6.TabIndex"), Integer)
        Me.txtKey6.Text = rm.GetString("txtKey6.Text")
        Me.txtKey6.TextAlign = CType(rm.GetObject("txtKey6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtKey6.Visible = CType(rm.GetObject("txtKey6.Visible"), Boolean)
        Me.txtKey6.WordWrap = CType(rm.GetObject("txtKey6.WordWrap"), Boolean)
        '
        'lblLicence
        '
        Me.lblLicence.AccessibleDescription = rm.GetString("lblLicence.AccessibleDescription")
        Me.lblLicence.AccessibleName = rm.GetString("lblLicence.AccessibleName")
        Me.lblLicence.Anchor = CType(rm.GetObject("lblLicence.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblLicence.AutoSize = CType(rm.GetObject("lblLicence.AutoSize"), Boolean)
        Me.lblLicence.Dock = CType(rm.GetObject("lblLicence.Dock"), System.Windows.Forms.DockStyle)
        Me.lblLicence.Enabled = CType(rm.GetObject("lblLicence.Enabled"), Boolean)
        Me.ep.SetError(Me.lblLicence, rm.GetString("lblLicence.Error"))
        Me.lblLicence.Font = CType(rm.GetObject("lblLicence.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblLicence, CType(rm.GetObject("lblLicence.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblLicence, CType(rm.GetObject("lblLicence.IconPadding"), Integer))
        Me.lblLicence.Image = CType(rm.GetObject("lblLicence.Image"), System.Drawing.Image)
        Me.lblLicence.ImageAlign = CType(rm.GetObject("lblLicence.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblLicence.ImageIndex = CType(rm.GetObject("lblLicence.ImageIndex"), Integer)
        Me.lblLicence.ImeMode = CType(rm.GetObject("lblLicence.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblLicence.Location = CType(rm.GetObject("lblLicence.Location"), System.Drawing.Point)
        Me.lblLicence.Name = "lblLicence"
        Me.lblLicence.RightToLeft = CType(rm.GetObject("lblLicence.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblLicence.Size = CType(rm.GetObject("lblLicence.Size"), System.Drawing.Size)
        Me.lblLicence.TabIndex = CType(rm.GetObject("lblLicence.TabIndex"), Integer)
        Me.lblLicence.Text = rm.GetString("lblLicence.Text")
        Me.lblLicence.TextAlign = CType(rm.GetObject("lblLicence.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblLicence.Visible = CType(rm.GetObject("lblLicence.Visible"), Boolean)
        '
        'btnValider
        '
        Me.btnValider.AccessibleDescription = rm.GetString("btnValider.AccessibleDescription")
        Me.btnValider.AccessibleName = rm.GetString("btnValider.AccessibleName")
        Me.btnValider.Anchor = CType(rm.GetObject("btnValider.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnValider.BackgroundImage = CType(rm.GetObject("btnValider.BackgroundImage"), System.Drawing.Image)
        Me.btnValider.Dock = CType(rm.GetObject("btnValider.Dock"), System.Windows.Forms.DockStyle)
        Me.btnValider.Enabled = CType(rm.GetObject("btnValider.Enabled"), Boolean)
        Me.ep.SetError(Me.btnValider, rm.GetString("btnValider.Error"))
        Me.btnValider.FlatStyle = CType(rm.GetObject("btnValider.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnValider.Font = CType(rm.GetObject("btnValider.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.btnValider, CType(rm.GetObject("btnValider.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.btnValider, CType(rm.GetObject("btnValider.IconPadding"), Integer))
        Me.btnValider.Image = CType(rm.GetObject("btnValider.Image"), System.Drawing.Image)
        Me.btnValider.ImageAlign = CType(rm.GetObject("btnValider.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnValider.ImageIndex = CType(rm.GetObject("btnValider.ImageIndex"), Integer)
        Me.btnValider.ImeMode = CType(rm.GetObject("btnValider.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnValider.Location = CType(rm.GetObject("btnValider.Location"), System.Drawing.Point)
        Me.btnValider.Name = "btnValider"
        Me.btnValider.RightToLeft = CType(rm.GetObject("btnValider.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnValider.Size = CType(rm.GetObject("btnValider.Size"), System.Drawing.Size)
        Me.btnValider.TabIndex = CType(rm.GetObject("btnValider.TabIndex"), Integer)
        Me.btnValider.Text = rm.GetString("btnValider.Text")
        Me.btnValider.TextAlign = CType(rm.GetObject("btnValider.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnValider.Visible = CType(rm.GetObject("btnValider.Visible"), Boolean)
        '
        'btnAnnuler
        '
        Me.btnAnnuler.AccessibleDescription = rm.GetString("btnAnnuler.AccessibleDescription")
        Me.btnAnnuler.AccessibleName = rm.GetString("btnAnnuler.AccessibleName")
        Me.btnAnnuler.Anchor = CType(rm.GetObject("btnAnnuler.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAnnuler.BackgroundImage = CType(rm.GetObject("btnAnnuler.BackgroundImage"), System.Drawing.Image)
        Me.btnAnnuler.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnuler.Dock = CType(rm.GetObject("btnAnnuler.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAnnuler.Enabled = CType(rm.GetObject("btnAnnuler.Enabled"), Boolean)
        Me.ep.SetError(Me.btnAnnuler, rm.GetString("btnAnnuler.Error"))
        Me.btnAnnuler.FlatStyle = CType(rm.GetObject("btnAnnuler.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAnnuler.Font = CType(rm.GetObject("btnAnnuler.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.btnAnnuler, CType(rm.GetObject("btnAnnuler.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.btnAnnuler, CType(rm.GetObject("btnAnnuler.IconPadding"), Integer))
        Me.btnAnnuler.Image = CType(rm.GetObject("btnAnnuler.Image"), System.Drawing.Image)
        Me.btnAnnuler.ImageAlign = CType(rm.GetObject("btnAnnuler.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAnnuler.ImageIndex = CType(rm.GetObject("btnAnnuler.ImageIndex"), Integer)
        Me.btnAnnuler.ImeMode = CType(rm.GetObject("btnAnnuler.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAnnuler.Location = CType(rm.GetObject("btnAnnuler.Location"), System.Drawing.Point)
        Me.btnAnnuler.Name = "btnAnnuler"
        Me.btnAnnuler.RightToLeft = CType(rm.GetObject("btnAnnuler.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAnnuler.Size = CType(rm.GetObject("btnAnnuler.Size"), System.Drawing.Size)
        Me.btnAnnuler.TabIndex = CType(rm.GetObject("btnAnnuler.TabIndex"), Integer)
        Me.btnAnnuler.Text = rm.GetString("btnAnnuler.Text")
        Me.btnAnnuler.TextAlign = CType(rm.GetObject("btnAnnuler.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnAnnuler.Visible = CType(rm.GetObject("btnAnnuler.Visible"), Boolean)
        '
        'lblObtenirLicence
        '
        Me.lblObtenirLicence.AccessibleDescription = rm.GetString("lblObtenirLicence.AccessibleDescription")
        Me.lblObtenirLicence.AccessibleName = rm.GetString("lblObtenirLicence.AccessibleName")
        Me.lblObtenirLicence.Anchor = CType(rm.GetObject("lblObtenirLicence.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblObtenirLicence.AutoSize = CType(rm.GetObject("lblObtenirLicence.AutoSize"), Boolean)
        Me.lblObtenirLicence.Dock = CType(rm.GetObject("lblObtenirLicence.Dock"), System.Windows.Forms.DockStyle)
        Me.lblObtenirLicence.Enabled = CType(rm.GetObject("lblObtenirLicence.Enabled"), Boolean)
        Me.ep.SetError(Me.lblObtenirLicence, rm.GetString("lblObtenirLicence.Error"))
        Me.lblObtenirLicence.Font = CType(rm.GetObject("lblObtenirLicence.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblObtenirLicence, CType(rm.GetObject("lblObtenirLicence.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblObtenirLicence, CType(rm.GetObject("lblObtenirLicence.IconPadding"), Integer))
        Me.lblObtenirLicence.Image = CType(rm.GetObject("lblObtenirLicence.Image"), System.Drawing.Image)
        Me.lblObtenirLicence.ImageAlign = CType(rm.GetObject("lblObtenirLicence.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblObtenirLicence.ImageIndex = CType(rm.GetObject("lblObtenirLicence.ImageIndex"), Integer)
        Me.lblObtenirLicence.ImeMode = CType(rm.GetObject("lblObtenirLicence.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblObtenirLicence.LinkArea = CType(rm.GetObject("lblObtenirLicence.LinkArea"), System.Windows.Forms.LinkArea)
        Me.lblObtenirLicence.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lblObtenirLicence.Location = CType(rm.GetObject("lblObtenirLicence.Location"), System.Drawing.Point)
        Me.lblObtenirLicence.Name = "lblObtenirLicence"
        Me.lblObtenirLicence.RightToLeft = CType(rm.GetObject("lblObtenirLicence.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblObtenirLicence.Size = CType(rm.GetObject("lblObtenirLicence.Size"), System.Drawing.Size)
        Me.lblObtenirLicence.TabIndex = CType(rm.GetObject("lblObtenirLicence.TabIndex"), Integer)
        Me.lblObtenirLicence.TabStop = True
        Me.lblObtenirLicence.Text = rm.GetString("lblObtenirLicence.Text")
        Me.lblObtenirLicence.TextAlign = CType(rm.GetObject("lblObtenirLicence.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblObtenirLicence.Visible = CType(rm.GetObject("lblObtenirLicence.Visible"), Boolean)
        '
        'ep
        '
        Me.ep.ContainerControl = Me
        Me.ep.Icon = CType(rm.GetObject("ep.Icon"), System.Drawing.Icon)
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = rm.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = rm.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(rm.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = CType(rm.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Dock = CType(rm.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(rm.GetObject("PictureBox1.Enabled"), Boolean)
        Me.ep.SetError(Me.PictureBox1, rm.GetString("PictureBox1.Error"))
        Me.PictureBox1.Font = CType(rm.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.PictureBox1, CType(rm.GetObject("PictureBox1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.PictureBox1, CType(rm.GetObject("PictureBox1.IconPadding"), Integer))
        Me.PictureBox1.Image = CType(rm.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(rm.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(rm.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(rm.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(rm.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(rm.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(rm.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = rm.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(rm.GetObject("PictureBox1.Visible"), Boolean)
        '
        'Enregistrer
        '
        Me.AccessibleDescription = rm.GetString("$this.AccessibleDescription")
        Me.AccessibleName = rm.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(rm.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(rm.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(rm.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(rm.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(rm.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnAnnuler
        Me.ClientSize = CType(rm.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblObtenirLicence)
        Me.Controls.Add(Me.btnAnnuler)
        Me.Controls.Add(Me.btnValider)
        Me.Controls.Add(Me.lblLicence)
        Me.Controls.Add(Me.txtKey6)
        Me.Controls.Add(Me.txtKey5)
        Me.Controls.Add(Me.txtKey4)
        Me.Controls.Add(Me.txtKey3)
        Me.Controls.Add(Me.txtKey2)
        Me.Controls.Add(Me.txtKey1)
        Me.Enabled = CType(rm.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(rm.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(rm.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(rm.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(rm.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(rm.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(rm.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Enregistrer"
        Me.RightToLeft = CType(rm.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(rm.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = rm.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
