Imports System.Drawing.Imaging
Imports System.Resources

Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

#Region " Composants Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(mainForm))
        Me.btnInPath = New System.Windows.Forms.Button
        Me.objFolder = New System.Windows.Forms.FolderBrowserDialog
        Me.txtInPath = New System.Windows.Forms.TextBox
        Me.lstFormat = New System.Windows.Forms.ListView
        Me.img = New System.Windows.Forms.ImageList(Me.components)
        Me.txtLargeur = New System.Windows.Forms.TextBox
        Me.txtHauteur = New System.Windows.Forms.TextBox
        Me.tbQualite = New System.Windows.Forms.TrackBar
        Me.chkProportion = New System.Windows.Forms.CheckBox
        Me.txtOutDirectory = New System.Windows.Forms.TextBox
        Me.logo = New System.Windows.Forms.PictureBox
        Me.gbImage = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblQualite = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtResolution = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblQualiteInt = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblHauteur = New System.Windows.Forms.Label
        Me.cmbProportion = New System.Windows.Forms.ComboBox
        Me.lblLargeur = New System.Windows.Forms.Label
        Me.lblRepertoire = New System.Windows.Forms.Label
        Me.btnSupprimer = New System.Windows.Forms.Button
        Me.btnAjouter = New System.Windows.Forms.Button
        Me.lblInPath = New System.Windows.Forms.Label
        Me.btnValider = New System.Windows.Forms.Button
        Me.mainMenu = New System.Windows.Forms.MainMenu
        Me.mnuFichier = New System.Windows.Forms.MenuItem
        Me.mnuQuitter = New System.Windows.Forms.MenuItem
        Me.mnuLangue = New System.Windows.Forms.MenuItem
        Me.mnuFrancais = New System.Windows.Forms.MenuItem
        Me.mnuAnglais = New System.Windows.Forms.MenuItem
        Me.mnuAide = New System.Windows.Forms.MenuItem
        Me.mnuAide2 = New System.Windows.Forms.MenuItem
        Me.mnuSupport = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuEnregistrer = New System.Windows.Forms.MenuItem
        Me.mnuAcheter = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuApropos = New System.Windows.Forms.MenuItem
        Me.btnSupprimerTout = New System.Windows.Forms.Button
        Me.gbFichier = New System.Windows.Forms.GroupBox
        Me.cmbFormat = New System.Windows.Forms.ComboBox
        Me.lblFormat = New System.Windows.Forms.Label
        Me.pnlFichier = New System.Windows.Forms.Panel
        Me.txtIndice = New System.Windows.Forms.NumericUpDown
        Me.lblIndex = New System.Windows.Forms.Label
        Me.txtNom = New System.Windows.Forms.TextBox
        Me.lblNom = New System.Windows.Forms.Label
        Me.chkNom = New System.Windows.Forms.CheckBox
        Me.pbPreview = New System.Windows.Forms.PictureBox
        Me.gbPreview = New System.Windows.Forms.GroupBox
        Me.pbImage = New System.Windows.Forms.ProgressBar
        Me.btnAnnuler = New System.Windows.Forms.Button
        Me.ep = New System.Windows.Forms.ErrorProvider
        Me.btnQuitter = New System.Windows.Forms.Button
        Me.pnlFond = New System.Windows.Forms.Panel
        Me.lblCopyright = New System.Windows.Forms.LinkLabel
        Me.lblCopy = New System.Windows.Forms.LinkLabel
        Me.lblTrial = New System.Windows.Forms.Label
        CType(Me.tbQualite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbImage.SuspendLayout()
        Me.gbFichier.SuspendLayout()
        Me.pnlFichier.SuspendLayout()
        CType(Me.txtIndice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPreview.SuspendLayout()
        Me.pnlFond.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnInPath
        '
        Me.btnInPath.AccessibleDescription = resources.GetString("btnInPath.AccessibleDescription")
        Me.btnInPath.AccessibleName = resources.GetString("btnInPath.AccessibleName")
        Me.btnInPath.Anchor = CType(resources.GetObject("btnInPath.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnInPath.BackgroundImage = CType(resources.GetObject("btnInPath.BackgroundImage"), System.Drawing.Image)
        Me.btnInPath.Dock = CType(resources.GetObject("btnInPath.Dock"), System.Windows.Forms.DockStyle)
        Me.btnInPath.Enabled = CType(resources.GetObject("btnInPath.Enabled"), Boolean)
        Me.ep.SetError(Me.btnInPath, resources.GetString("btnInPath.Error"))
        Me.btnInPath.FlatStyle = CType(resources.GetObject("btnInPath.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnInPath.Font = CType(resources.GetObject("btnInPath.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.btnInPath, CType(resources.GetObject("btnInPath.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.btnInPath, CType(resources.GetObject("btnInPath.IconPadding"), Integer))
        Me.btnInPath.Image = CType(resources.GetObject("btnInPath.Image"), System.Drawing.Image)
        Me.btnInPath.ImageAlign = CType(resources.GetObject("btnInPath.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnInPath.ImageIndex = CType(resources.GetObject("btnInPath.ImageIndex"), Integer)
        Me.btnInPath.ImeMode = CType(resources.GetObject("btnInPath.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnInPath.Location = CType(resources.GetObject("btnInPath.Location"), System.Drawing.Point)
        Me.btnInPath.Name = "btnInPath"
        Me.btnInPath.RightToLeft = CType(resources.GetObject("btnInPath.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnInPath.Size = CType(resources.GetObject("btnInPath.Size"), System.Drawing.Size)
        Me.btnInPath.TabIndex = CType(resources.GetObject("btnInPath.TabIndex"), Integer)
        Me.btnInPath.Text = resources.GetString("btnInPath.Text")
        Me.btnInPath.TextAlign = CType(resources.GetObject("btnInPath.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnInPath.Visible = CType(resources.GetObject("btnInPath.Visible"), Boolean)
        '
        'objFolder
        '
        Me.objFolder.Description = resources.GetString("objFolder.Description")
        Me.objFolder.SelectedPath = resources.GetString("objFolder.SelectedPath")
        Me.objFolder.ShowNewFolderButton = False
        '
        'txtInPath
        '
        Me.txtInPath.AccessibleDescription = resources.GetString("txtInPath.AccessibleDescription")
        Me.txtInPath.AccessibleName = resources.GetString("txtInPath.AccessibleName")
        Me.txtInPath.Anchor = CType(resources.GetObject("txtInPath.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtInPath.AutoSize = CType(resources.GetObject("txtInPath.AutoSize"), Boolean)
        Me.txtInPath.BackColor = System.Drawing.Color.White
        Me.txtInPath.BackgroundImage = CType(resources.GetObject("txtInPath.BackgroundImage"), System.Drawing.Image)
        Me.txtInPath.Dock = CType(resources.GetObject("txtInPath.Dock"), System.Windows.Forms.DockStyle)
        Me.txtInPath.Enabled = CType(resources.GetObject("txtInPath.Enabled"), Boolean)
        Me.ep.SetError(Me.txtInPath, resources.GetString("txtInPath.Error"))
        Me.txtInPath.Font = CType(resources.GetObject("txtInPath.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtInPath, CType(resources.GetObject("txtInPath.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtInPath, CType(resources.GetObject("txtInPath.IconPadding"), Integer))
        Me.txtInPath.ImeMode = CType(resources.GetObject("txtInPath.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtInPath.Location = CType(resources.GetObject("txtInPath.Location"), System.Drawing.Point)
        Me.txtInPath.MaxLength = CType(resources.GetObject("txtInPath.MaxLength"), Integer)
        Me.txtInPath.Multiline = CType(resources.GetObject("txtInPath.Multiline"), Boolean)
        Me.txtInPath.Name = "txtInPath"
        Me.txtInPath.PasswordChar = CType(resources.GetObject("txtInPath.PasswordChar"), Char)
        Me.txtInPath.ReadOnly = True
        Me.txtInPath.RightToLeft = CType(resources.GetObject("txtInPath.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtInPath.ScrollBars = CType(resources.GetObject("txtInPath.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtInPath.Size = CType(resources.GetObject("txtInPath.Size"), System.Drawing.Size)
        Me.txtInPath.TabIndex = CType(resources.GetObject("txtInPath.TabIndex"), Integer)
        Me.txtInPath.Text = resources.GetString("txtInPath.Text")
        Me.txtInPath.TextAlign = CType(resources.GetObject("txtInPath.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtInPath.Visible = CType(resources.GetObject("txtInPath.Visible"), Boolean)
        Me.txtInPath.WordWrap = CType(resources.GetObject("txtInPath.WordWrap"), Boolean)
        '
        'lstFormat
        '
        Me.lstFormat.AccessibleDescription = resources.GetString("lstFormat.AccessibleDescription")
        Me.lstFormat.AccessibleName = resources.GetString("lstFormat.AccessibleName")
        Me.lstFormat.Alignment = CType(resources.GetObject("lstFormat.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lstFormat.Anchor = CType(resources.GetObject("lstFormat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstFormat.BackgroundImage = CType(resources.GetObject("lstFormat.BackgroundImage"), System.Drawing.Image)
        Me.lstFormat.Dock = CType(resources.GetObject("lstFormat.Dock"), System.Windows.Forms.DockStyle)
        Me.lstFormat.Enabled = CType(resources.GetObject("lstFormat.Enabled"), Boolean)
        Me.ep.SetError(Me.lstFormat, resources.GetString("lstFormat.Error"))
        Me.lstFormat.Font = CType(resources.GetObject("lstFormat.Font"), System.Drawing.Font)
        Me.lstFormat.FullRowSelect = True
        Me.lstFormat.GridLines = True
        Me.lstFormat.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ep.SetIconAlignment(Me.lstFormat, CType(resources.GetObject("lstFormat.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lstFormat, CType(resources.GetObject("lstFormat.IconPadding"), Integer))
        Me.lstFormat.ImeMode = CType(resources.GetObject("lstFormat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstFormat.LabelWrap = CType(resources.GetObject("lstFormat.LabelWrap"), Boolean)
        Me.lstFormat.Location = CType(resources.GetObject("lstFormat.Location"), System.Drawing.Point)
        Me.lstFormat.MultiSelect = False
        Me.lstFormat.Name = "lstFormat"
        Me.lstFormat.RightToLeft = CType(resources.GetObject("lstFormat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstFormat.Size = CType(resources.GetObject("lstFormat.Size"), System.Drawing.Size)
        Me.lstFormat.SmallImageList = Me.img
        Me.lstFormat.TabIndex = CType(resources.GetObject("lstFormat.TabIndex"), Integer)
        Me.lstFormat.Text = resources.GetString("lstFormat.Text")
        Me.lstFormat.View = System.Windows.Forms.View.Details
        Me.lstFormat.Visible = CType(resources.GetObject("lstFormat.Visible"), Boolean)
        '
        'img
        '
        Me.img.ImageSize = CType(resources.GetObject("img.ImageSize"), System.Drawing.Size)
        Me.img.ImageStream = CType(resources.GetObject("img.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img.TransparentColor = System.Drawing.Color.Transparent
        '
        'txtLargeur
        '
        Me.txtLargeur.AccessibleDescription = resources.GetString("txtLargeur.AccessibleDescription")
        Me.txtLargeur.AccessibleName = resources.GetString("txtLargeur.AccessibleName")
        Me.txtLargeur.Anchor = CType(resources.GetObject("txtLargeur.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtLargeur.AutoSize = CType(resources.GetObject("txtLargeur.AutoSize"), Boolean)
        Me.txtLargeur.BackgroundImage = CType(resources.GetObject("txtLargeur.BackgroundImage"), System.Drawing.Image)
        Me.txtLargeur.Dock = CType(resources.GetObject("txtLargeur.Dock"), System.Windows.Forms.DockStyle)
        Me.txtLargeur.Enabled = CType(resources.GetObject("txtLargeur.Enabled"), Boolean)
        Me.ep.SetError(Me.txtLargeur, resources.GetString("txtLargeur.Error"))
        Me.txtLargeur.Font = CType(resources.GetObject("txtLargeur.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtLargeur, CType(resources.GetObject("txtLargeur.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtLargeur, CType(resources.GetObject("txtLargeur.IconPadding"), Integer))
        Me.txtLargeur.ImeMode = CType(resources.GetObject("txtLargeur.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtLargeur.Location = CType(resources.GetObject("txtLargeur.Location"), System.Drawing.Point)
        Me.txtLargeur.MaxLength = CType(resources.GetObject("txtLargeur.MaxLength"), Integer)
        Me.txtLargeur.Multiline = CType(resources.GetObject("txtLargeur.Multiline"), Boolean)
        Me.txtLargeur.Name = "txtLargeur"
        Me.txtLargeur.PasswordChar = CType(resources.GetObject("txtLargeur.PasswordChar"), Char)
        Me.txtLargeur.RightToLeft = CType(resources.GetObject("txtLargeur.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtLargeur.ScrollBars = CType(resources.GetObject("txtLargeur.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtLargeur.Size = CType(resources.GetObject("txtLargeur.Size"), System.Drawing.Size)
        Me.txtLargeur.TabIndex = CType(resources.GetObject("txtLargeur.TabIndex"), Integer)
        Me.txtLargeur.Text = resources.GetString("txtLargeur.Text")
        Me.txtLargeur.TextAlign = CType(resources.GetObject("txtLargeur.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtLargeur.Visible = CType(resources.GetObject("txtLargeur.Visible"), Boolean)
        Me.txtLargeur.WordWrap = CType(resources.GetObject("txtLargeur.WordWrap"), Boolean)
        '
        'txtHauteur
        '
        Me.txtHauteur.AccessibleDescription = resources.GetString("txtHauteur.AccessibleDescription")
        Me.txtHauteur.AccessibleName = resources.GetString("txtHauteur.AccessibleName")
        Me.txtHauteur.Anchor = CType(resources.GetObject("txtHauteur.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtHauteur.AutoSize = CType(resources.GetObject("txtHauteur.AutoSize"), Boolean)
        Me.txtHauteur.BackgroundImage = CType(resources.GetObject("txtHauteur.BackgroundImage"), System.Drawing.Image)
        Me.txtHauteur.Dock = CType(resources.GetObject("txtHauteur.Dock"), System.Windows.Forms.DockStyle)
        Me.txtHauteur.Enabled = CType(resources.GetObject("txtHauteur.Enabled"), Boolean)
        Me.ep.SetError(Me.txtHauteur, resources.GetString("txtHauteur.Error"))
        Me.txtHauteur.Font = CType(resources.GetObject("txtHauteur.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtHauteur, CType(resources.GetObject("txtHauteur.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtHauteur, CType(resources.GetObject("txtHauteur.IconPadding"), Integer))
        Me.txtHauteur.ImeMode = CType(resources.GetObject("txtHauteur.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtHauteur.Location = CType(resources.GetObject("txtHauteur.Location"), System.Drawing.Point)
        Me.txtHauteur.MaxLength = CType(resources.GetObject("txtHauteur.MaxLength"), Integer)
        Me.txtHauteur.Multiline = CType(resources.GetObject("txtHauteur.Multiline"), Boolean)
        Me.txtHauteur.Name = "txtHauteur"
        Me.txtHauteur.PasswordChar = CType(resources.GetObject("txtHauteur.PasswordChar"), Char)
        Me.txtHauteur.RightToLeft = CType(resources.GetObject("txtHauteur.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtHauteur.ScrollBars = CType(resources.GetObject("txtHauteur.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtHauteur.Size = CType(resources.GetObject("txtHauteur.Size"), System.Drawing.Size)
        Me.txtHauteur.TabIndex = CType(resources.GetObject("txtHauteur.TabIndex"), Integer)
        Me.txtHauteur.Text = resources.GetString("txtHauteur.Text")
        Me.txtHauteur.TextAlign = CType(resources.GetObject("txtHauteur.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtHauteur.Visible = CType(resources.GetObject("txtHauteur.Visible"), Boolean)
        Me.txtHauteur.WordWrap = CType(resources.GetObject("txtHauteur.WordWrap"), Boolean)
        '
        'tbQualite
        '
        Me.tbQualite.AccessibleDescription = resources.GetString("tbQualite.AccessibleDescription")
        Me.tbQualite.AccessibleName = resources.GetString("tbQualite.AccessibleName")
        Me.tbQualite.Anchor = CType(resources.GetObject("tbQualite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbQualite.BackgroundImage = CType(resources.GetObject("tbQualite.BackgroundImage"), System.Drawing.Image)
        Me.tbQualite.Dock = CType(resources.GetObject("tbQualite.Dock"), System.Windows.Forms.DockStyle)
        Me.tbQualite.Enabled = CType(resources.GetObject("tbQualite.Enabled"), Boolean)
        Me.ep.SetError(Me.tbQualite, resources.GetString("tbQualite.Error"))
        Me.tbQualite.Font = CType(resources.GetObject("tbQualite.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.tbQualite, CType(resources.GetObject("tbQualite.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.tbQualite, CType(resources.GetObject("tbQualite.IconPadding"), Integer))
        Me.tbQualite.ImeMode = CType(resources.GetObject("tbQualite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbQualite.LargeChange = 10
        Me.tbQualite.Location = CType(resources.GetObject("tbQualite.Location"), System.Drawing.Point)
        Me.tbQualite.Maximum = 100
        Me.tbQualite.Minimum = 1
        Me.tbQualite.Name = "tbQualite"
        Me.tbQualite.Orientation = CType(resources.GetObject("tbQualite.Orientation"), System.Windows.Forms.Orientation)
        Me.tbQualite.RightToLeft = CType(resources.GetObject("tbQualite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbQualite.Size = CType(resources.GetObject("tbQualite.Size"), System.Drawing.Size)
        Me.tbQualite.SmallChange = 10
        Me.tbQualite.TabIndex = CType(resources.GetObject("tbQualite.TabIndex"), Integer)
        Me.tbQualite.Text = resources.GetString("tbQualite.Text")
        Me.tbQualite.TickFrequency = 10
        Me.tbQualite.Value = 80
        Me.tbQualite.Visible = CType(resources.GetObject("tbQualite.Visible"), Boolean)
        '
        'chkProportion
        '
        Me.chkProportion.AccessibleDescription = resources.GetString("chkProportion.AccessibleDescription")
        Me.chkProportion.AccessibleName = resources.GetString("chkProportion.AccessibleName")
        Me.chkProportion.Anchor = CType(resources.GetObject("chkProportion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkProportion.Appearance = CType(resources.GetObject("chkProportion.Appearance"), System.Windows.Forms.Appearance)
        Me.chkProportion.BackgroundImage = CType(resources.GetObject("chkProportion.BackgroundImage"), System.Drawing.Image)
        Me.chkProportion.CheckAlign = CType(resources.GetObject("chkProportion.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkProportion.Dock = CType(resources.GetObject("chkProportion.Dock"), System.Windows.Forms.DockStyle)
        Me.chkProportion.Enabled = CType(resources.GetObject("chkProportion.Enabled"), Boolean)
        Me.ep.SetError(Me.chkProportion, resources.GetString("chkProportion.Error"))
        Me.chkProportion.FlatStyle = CType(resources.GetObject("chkProportion.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkProportion.Font = CType(resources.GetObject("chkProportion.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.chkProportion, CType(resources.GetObject("chkProportion.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.chkProportion, CType(resources.GetObject("chkProportion.IconPadding"), Integer))
        Me.chkProportion.Image = CType(resources.GetObject("chkProportion.Image"), System.Drawing.Image)
        Me.chkProportion.ImageAlign = CType(resources.GetObject("chkProportion.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkProportion.ImageIndex = CType(resources.GetObject("chkProportion.ImageIndex"), Integer)
        Me.chkProportion.ImeMode = CType(resources.GetObject("chkProportion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkProportion.Location = CType(resources.GetObject("chkProportion.Location"), System.Drawing.Point)
        Me.chkProportion.Name = "chkProportion"
        Me.chkProportion.RightToLeft = CType(resources.GetObject("chkProportion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkProportion.Size = CType(resources.GetObject("chkProportion.Size"), System.Drawing.Size)
        Me.chkProportion.TabIndex = CType(resources.GetObject("chkProportion.TabIndex"), Integer)
        Me.chkProportion.Text = resources.GetString("chkProportion.Text")
        Me.chkProportion.TextAlign = CType(resources.GetObject("chkProportion.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkProportion.Visible = CType(resources.GetObject("chkProportion.Visible"), Boolean)
        '
        'txtOutDirectory
        '
        Me.txtOutDirectory.AccessibleDescription = resources.GetString("txtOutDirectory.AccessibleDescription")
        Me.txtOutDirectory.AccessibleName = resources.GetString("txtOutDirectory.AccessibleName")
        Me.txtOutDirectory.Anchor = CType(resources.GetObject("txtOutDirectory.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtOutDirectory.AutoSize = CType(resources.GetObject("txtOutDirectory.AutoSize"), Boolean)
        Me.txtOutDirectory.BackgroundImage = CType(resources.GetObject("txtOutDirectory.BackgroundImage"), System.Drawing.Image)
        Me.txtOutDirectory.Dock = CType(resources.GetObject("txtOutDirectory.Dock"), System.Windows.Forms.DockStyle)
        Me.txtOutDirectory.Enabled = CType(resources.GetObject("txtOutDirectory.Enabled"), Boolean)
        Me.ep.SetError(Me.txtOutDirectory, resources.GetString("txtOutDirectory.Error"))
        Me.txtOutDirectory.Font = CType(resources.GetObject("txtOutDirectory.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtOutDirectory, CType(resources.GetObject("txtOutDirectory.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtOutDirectory, CType(resources.GetObject("txtOutDirectory.IconPadding"), Integer))
        Me.txtOutDirectory.ImeMode = CType(resources.GetObject("txtOutDirectory.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtOutDirectory.Location = CType(resources.GetObject("txtOutDirectory.Location"), System.Drawing.Point)
        Me.txtOutDirectory.MaxLength = CType(resources.GetObject("txtOutDirectory.MaxLength"), Integer)
        Me.txtOutDirectory.Multiline = CType(resources.GetObject("txtOutDirectory.Multiline"), Boolean)
        Me.txtOutDirectory.Name = "txtOutDirectory"
        Me.txtOutDirectory.PasswordChar = CType(resources.GetObject("txtOutDirectory.PasswordChar"), Char)
        Me.txtOutDirectory.RightToLeft = CType(resources.GetObject("txtOutDirectory.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtOutDirectory.ScrollBars = CType(resources.GetObject("txtOutDirectory.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtOutDirectory.Size = CType(resources.GetObject("txtOutDirectory.Size"), System.Drawing.Size)
        Me.txtOutDirectory.TabIndex = CType(resources.GetObject("txtOutDirectory.TabIndex"), Integer)
        Me.txtOutDirectory.Text = resources.GetString("txtOutDirectory.Text")
        Me.txtOutDirectory.TextAlign = CType(resources.GetObject("txtOutDirectory.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtOutDirectory.Visible = CType(resources.GetObject("txtOutDirectory.Visible"), Boolean)
        Me.txtOutDirectory.WordWrap = CType(resources.GetObject("txtOutDirectory.WordWrap"), Boolean)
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
        Me.ep.SetError(Me.logo, resources.GetString("logo.Error"))
        Me.logo.Font = CType(resources.GetObject("logo.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.logo, CType(resources.GetObject("logo.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.logo, CType(resources.GetObject("logo.IconPadding"), Integer))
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
        'gbImage
        '
        Me.gbImage.AccessibleDescription = resources.GetString("gbImage.AccessibleDescription")
        Me.gbImage.AccessibleName = resources.GetString("gbImage.AccessibleName")
        Me.gbImage.Anchor = CType(resources.GetObject("gbImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gbImage.BackgroundImage = CType(resources.GetObject("gbImage.BackgroundImage"), System.Drawing.Image)
        Me.gbImage.Controls.Add(Me.Label3)
        Me.gbImage.Controls.Add(Me.lblQualite)
        Me.gbImage.Controls.Add(Me.Label4)
        Me.gbImage.Controls.Add(Me.txtResolution)
        Me.gbImage.Controls.Add(Me.Label7)
        Me.gbImage.Controls.Add(Me.Label5)
        Me.gbImage.Controls.Add(Me.lblQualiteInt)
        Me.gbImage.Controls.Add(Me.Label2)
        Me.gbImage.Controls.Add(Me.Label1)
        Me.gbImage.Controls.Add(Me.lblHauteur)
        Me.gbImage.Controls.Add(Me.cmbProportion)
        Me.gbImage.Controls.Add(Me.txtLargeur)
        Me.gbImage.Controls.Add(Me.txtHauteur)
        Me.gbImage.Controls.Add(Me.chkProportion)
        Me.gbImage.Controls.Add(Me.lblLargeur)
        Me.gbImage.Controls.Add(Me.tbQualite)
        Me.gbImage.Dock = CType(resources.GetObject("gbImage.Dock"), System.Windows.Forms.DockStyle)
        Me.gbImage.Enabled = CType(resources.GetObject("gbImage.Enabled"), Boolean)
        Me.ep.SetError(Me.gbImage, resources.GetString("gbImage.Error"))
        Me.gbImage.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.gbImage.Font = CType(resources.GetObject("gbImage.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.gbImage, CType(resources.GetObject("gbImage.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.gbImage, CType(resources.GetObject("gbImage.IconPadding"), Integer))
        Me.gbImage.ImeMode = CType(resources.GetObject("gbImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gbImage.Location = CType(resources.GetObject("gbImage.Location"), System.Drawing.Point)
        Me.gbImage.Name = "gbImage"
        Me.gbImage.RightToLeft = CType(resources.GetObject("gbImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.gbImage.Size = CType(resources.GetObject("gbImage.Size"), System.Drawing.Size)
        Me.gbImage.TabIndex = CType(resources.GetObject("gbImage.TabIndex"), Integer)
        Me.gbImage.TabStop = False
        Me.gbImage.Text = resources.GetString("gbImage.Text")
        Me.gbImage.Visible = CType(resources.GetObject("gbImage.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.ep.SetError(Me.Label3, resources.GetString("Label3.Error"))
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.Label3, CType(resources.GetObject("Label3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.Label3, CType(resources.GetObject("Label3.IconPadding"), Integer))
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
        'lblQualite
        '
        Me.lblQualite.AccessibleDescription = resources.GetString("lblQualite.AccessibleDescription")
        Me.lblQualite.AccessibleName = resources.GetString("lblQualite.AccessibleName")
        Me.lblQualite.Anchor = CType(resources.GetObject("lblQualite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblQualite.AutoSize = CType(resources.GetObject("lblQualite.AutoSize"), Boolean)
        Me.lblQualite.Dock = CType(resources.GetObject("lblQualite.Dock"), System.Windows.Forms.DockStyle)
        Me.lblQualite.Enabled = CType(resources.GetObject("lblQualite.Enabled"), Boolean)
        Me.ep.SetError(Me.lblQualite, resources.GetString("lblQualite.Error"))
        Me.lblQualite.Font = CType(resources.GetObject("lblQualite.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblQualite, CType(resources.GetObject("lblQualite.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblQualite, CType(resources.GetObject("lblQualite.IconPadding"), Integer))
        Me.lblQualite.Image = CType(resources.GetObject("lblQualite.Image"), System.Drawing.Image)
        Me.lblQualite.ImageAlign = CType(resources.GetObject("lblQualite.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblQualite.ImageIndex = CType(resources.GetObject("lblQualite.ImageIndex"), Integer)
        Me.lblQualite.ImeMode = CType(resources.GetObject("lblQualite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblQualite.Location = CType(resources.GetObject("lblQualite.Location"), System.Drawing.Point)
        Me.lblQualite.Name = "lblQualite"
        Me.lblQualite.RightToLeft = CType(resources.GetObject("lblQualite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblQualite.Size = CType(resources.GetObject("lblQualite.Size"), System.Drawing.Size)
        Me.lblQualite.TabIndex = CType(resources.GetObject("lblQualite.TabIndex"), Integer)
        Me.lblQualite.Text = resources.GetString("lblQualite.Text")
        Me.lblQualite.TextAlign = CType(resources.GetObject("lblQualite.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblQualite.Visible = CType(resources.GetObject("lblQualite.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.ep.SetError(Me.Label4, resources.GetString("Label4.Error"))
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.Label4, CType(resources.GetObject("Label4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.Label4, CType(resources.GetObject("Label4.IconPadding"), Integer))
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'txtResolution
        '
        Me.txtResolution.AccessibleDescription = resources.GetString("txtResolution.AccessibleDescription")
        Me.txtResolution.AccessibleName = resources.GetString("txtResolution.AccessibleName")
        Me.txtResolution.Anchor = CType(resources.GetObject("txtResolution.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtResolution.AutoSize = CType(resources.GetObject("txtResolution.AutoSize"), Boolean)
        Me.txtResolution.BackgroundImage = CType(resources.GetObject("txtResolution.BackgroundImage"), System.Drawing.Image)
        Me.txtResolution.Dock = CType(resources.GetObject("txtResolution.Dock"), System.Windows.Forms.DockStyle)
        Me.txtResolution.Enabled = CType(resources.GetObject("txtResolution.Enabled"), Boolean)
        Me.ep.SetError(Me.txtResolution, resources.GetString("txtResolution.Error"))
        Me.txtResolution.Font = CType(resources.GetObject("txtResolution.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtResolution, CType(resources.GetObject("txtResolution.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtResolution, CType(resources.GetObject("txtResolution.IconPadding"), Integer))
        Me.txtResolution.ImeMode = CType(resources.GetObject("txtResolution.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtResolution.Location = CType(resources.GetObject("txtResolution.Location"), System.Drawing.Point)
        Me.txtResolution.MaxLength = CType(resources.GetObject("txtResolution.MaxLength"), Integer)
        Me.txtResolution.Multiline = CType(resources.GetObject("txtResolution.Multiline"), Boolean)
        Me.txtResolution.Name = "txtResolution"
        Me.txtResolution.PasswordChar = CType(resources.GetObject("txtResolution.PasswordChar"), Char)
        Me.txtResolution.RightToLeft = CType(resources.GetObject("txtResolution.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtResolution.ScrollBars = CType(resources.GetObject("txtResolution.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtResolution.Size = CType(resources.GetObject("txtResolution.Size"), System.Drawing.Size)
        Me.txtResolution.TabIndex = CType(resources.GetObject("txtResolution.TabIndex"), Integer)
        Me.txtResolution.Text = resources.GetString("txtResolution.Text")
        Me.txtResolution.TextAlign = CType(resources.GetObject("txtResolution.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtResolution.Visible = CType(resources.GetObject("txtResolution.Visible"), Boolean)
        Me.txtResolution.WordWrap = CType(resources.GetObject("txtResolution.WordWrap"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.ep.SetError(Me.Label7, resources.GetString("Label7.Error"))
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.Label7, CType(resources.GetObject("Label7.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.Label7, CType(resources.GetObject("Label7.IconPadding"), Integer))
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.ep.SetError(Me.Label5, resources.GetString("Label5.Error"))
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.Label5, CType(resources.GetObject("Label5.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.Label5, CType(resources.GetObject("Label5.IconPadding"), Integer))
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
        'lblQualiteInt
        '
        Me.lblQualiteInt.AccessibleDescription = resources.GetString("lblQualiteInt.AccessibleDescription")
        Me.lblQualiteInt.AccessibleName = resources.GetString("lblQualiteInt.AccessibleName")
        Me.lblQualiteInt.Anchor = CType(resources.GetObject("lblQualiteInt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblQualiteInt.AutoSize = CType(resources.GetObject("lblQualiteInt.AutoSize"), Boolean)
        Me.lblQualiteInt.Dock = CType(resources.GetObject("lblQualiteInt.Dock"), System.Windows.Forms.DockStyle)
        Me.lblQualiteInt.Enabled = CType(resources.GetObject("lblQualiteInt.Enabled"), Boolean)
        Me.ep.SetError(Me.lblQualiteInt, resources.GetString("lblQualiteInt.Error"))
        Me.lblQualiteInt.Font = CType(resources.GetObject("lblQualiteInt.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblQualiteInt, CType(resources.GetObject("lblQualiteInt.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblQualiteInt, CType(resources.GetObject("lblQualiteInt.IconPadding"), Integer))
        Me.lblQualiteInt.Image = CType(resources.GetObject("lblQualiteInt.Image"), System.Drawing.Image)
        Me.lblQualiteInt.ImageAlign = CType(resources.GetObject("lblQualiteInt.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblQualiteInt.ImageIndex = CType(resources.GetObject("lblQualiteInt.ImageIndex"), Integer)
        Me.lblQualiteInt.ImeMode = CType(resources.GetObject("lblQualiteInt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblQualiteInt.Location = CType(resources.GetObject("lblQualiteInt.Location"), System.Drawing.Point)
        Me.lblQualiteInt.Name = "lblQualiteInt"
        Me.lblQualiteInt.RightToLeft = CType(resources.GetObject("lblQualiteInt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblQualiteInt.Size = CType(resources.GetObject("lblQualiteInt.Size"), System.Drawing.Size)
        Me.lblQualiteInt.TabIndex = CType(resources.GetObject("lblQualiteInt.TabIndex"), Integer)
        Me.lblQualiteInt.Text = resources.GetString("lblQualiteInt.Text")
        Me.lblQualiteInt.TextAlign = CType(resources.GetObject("lblQualiteInt.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblQualiteInt.Visible = CType(resources.GetObject("lblQualiteInt.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.ep.SetError(Me.Label2, resources.GetString("Label2.Error"))
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.Label2, CType(resources.GetObject("Label2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.Label2, CType(resources.GetObject("Label2.IconPadding"), Integer))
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
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.ep.SetError(Me.Label1, resources.GetString("Label1.Error"))
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.Label1, CType(resources.GetObject("Label1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.Label1, CType(resources.GetObject("Label1.IconPadding"), Integer))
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
        'lblHauteur
        '
        Me.lblHauteur.AccessibleDescription = resources.GetString("lblHauteur.AccessibleDescription")
        Me.lblHauteur.AccessibleName = resources.GetString("lblHauteur.AccessibleName")
        Me.lblHauteur.Anchor = CType(resources.GetObject("lblHauteur.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblHauteur.AutoSize = CType(resources.GetObject("lblHauteur.AutoSize"), Boolean)
        Me.lblHauteur.Dock = CType(resources.GetObject("lblHauteur.Dock"), System.Windows.Forms.DockStyle)
        Me.lblHauteur.Enabled = CType(resources.GetObject("lblHauteur.Enabled"), Boolean)
        Me.ep.SetError(Me.lblHauteur, resources.GetString("lblHauteur.Error"))
        Me.lblHauteur.Font = CType(resources.GetObject("lblHauteur.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblHauteur, CType(resources.GetObject("lblHauteur.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblHauteur, CType(resources.GetObject("lblHauteur.IconPadding"), Integer))
        Me.lblHauteur.Image = CType(resources.GetObject("lblHauteur.Image"), System.Drawing.Image)
        Me.lblHauteur.ImageAlign = CType(resources.GetObject("lblHauteur.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblHauteur.ImageIndex = CType(resources.GetObject("lblHauteur.ImageIndex"), Integer)
        Me.lblHauteur.ImeMode = CType(resources.GetObject("lblHauteur.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblHauteur.Location = CType(resources.GetObject("lblHauteur.Location"), System.Drawing.Point)
        Me.lblHauteur.Name = "lblHauteur"
        Me.lblHauteur.RightToLeft = CType(resources.GetObject("lblHauteur.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblHauteur.Size = CType(resources.GetObject("lblHauteur.Size"), System.Drawing.Size)
        Me.lblHauteur.TabIndex = CType(resources.GetObject("lblHauteur.TabIndex"), Integer)
        Me.lblHauteur.Text = resources.GetString("lblHauteur.Text")
        Me.lblHauteur.TextAlign = CType(resources.GetObject("lblHauteur.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblHauteur.Visible = CType(resources.GetObject("lblHauteur.Visible"), Boolean)
        '
        'cmbProportion
        '
        Me.cmbProportion.AccessibleDescription = resources.GetString("cmbProportion.AccessibleDescription")
        Me.cmbProportion.AccessibleName = resources.GetString("cmbProportion.AccessibleName")
        Me.cmbProportion.Anchor = CType(resources.GetObject("cmbProportion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmbProportion.BackgroundImage = CType(resources.GetObject("cmbProportion.BackgroundImage"), System.Drawing.Image)
        Me.cmbProportion.Dock = CType(resources.GetObject("cmbProportion.Dock"), System.Windows.Forms.DockStyle)
        Me.cmbProportion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProportion.Enabled = CType(resources.GetObject("cmbProportion.Enabled"), Boolean)
        Me.ep.SetError(Me.cmbProportion, resources.GetString("cmbProportion.Error"))
        Me.cmbProportion.Font = CType(resources.GetObject("cmbProportion.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.cmbProportion, CType(resources.GetObject("cmbProportion.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.cmbProportion, CType(resources.GetObject("cmbProportion.IconPadding"), Integer))
        Me.cmbProportion.ImeMode = CType(resources.GetObject("cmbProportion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmbProportion.IntegralHeight = CType(resources.GetObject("cmbProportion.IntegralHeight"), Boolean)
        Me.cmbProportion.ItemHeight = CType(resources.GetObject("cmbProportion.ItemHeight"), Integer)
        Me.cmbProportion.Items.AddRange(New Object() {resources.GetString("cmbProportion.Items"), resources.GetString("cmbProportion.Items1")})
        Me.cmbProportion.Location = CType(resources.GetObject("cmbProportion.Location"), System.Drawing.Point)
        Me.cmbProportion.MaxDropDownItems = CType(resources.GetObject("cmbProportion.MaxDropDownItems"), Integer)
        Me.cmbProportion.MaxLength = CType(resources.GetObject("cmbProportion.MaxLength"), Integer)
        Me.cmbProportion.Name = "cmbProportion"
        Me.cmbProportion.RightToLeft = CType(resources.GetObject("cmbProportion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmbProportion.Size = CType(resources.GetObject("cmbProportion.Size"), System.Drawing.Size)
        Me.cmbProportion.TabIndex = CType(resources.GetObject("cmbProportion.TabIndex"), Integer)
        Me.cmbProportion.Text = resources.GetString("cmbProportion.Text")
        Me.cmbProportion.Visible = CType(resources.GetObject("cmbProportion.Visible"), Boolean)
        '
        'lblLargeur
        '
        Me.lblLargeur.AccessibleDescription = resources.GetString("lblLargeur.AccessibleDescription")
        Me.lblLargeur.AccessibleName = resources.GetString("lblLargeur.AccessibleName")
        Me.lblLargeur.Anchor = CType(resources.GetObject("lblLargeur.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblLargeur.AutoSize = CType(resources.GetObject("lblLargeur.AutoSize"), Boolean)
        Me.lblLargeur.Dock = CType(resources.GetObject("lblLargeur.Dock"), System.Windows.Forms.DockStyle)
        Me.lblLargeur.Enabled = CType(resources.GetObject("lblLargeur.Enabled"), Boolean)
        Me.ep.SetError(Me.lblLargeur, resources.GetString("lblLargeur.Error"))
        Me.lblLargeur.Font = CType(resources.GetObject("lblLargeur.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblLargeur, CType(resources.GetObject("lblLargeur.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblLargeur, CType(resources.GetObject("lblLargeur.IconPadding"), Integer))
        Me.lblLargeur.Image = CType(resources.GetObject("lblLargeur.Image"), System.Drawing.Image)
        Me.lblLargeur.ImageAlign = CType(resources.GetObject("lblLargeur.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblLargeur.ImageIndex = CType(resources.GetObject("lblLargeur.ImageIndex"), Integer)
        Me.lblLargeur.ImeMode = CType(resources.GetObject("lblLargeur.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblLargeur.Location = CType(resources.GetObject("lblLargeur.Location"), System.Drawing.Point)
        Me.lblLargeur.Name = "lblLargeur"
        Me.lblLargeur.RightToLeft = CType(resources.GetObject("lblLargeur.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblLargeur.Size = CType(resources.GetObject("lblLargeur.Size"), System.Drawing.Size)
        Me.lblLargeur.TabIndex = CType(resources.GetObject("lblLargeur.TabIndex"), Integer)
        Me.lblLargeur.Text = resources.GetString("lblLargeur.Text")
        Me.lblLargeur.TextAlign = CType(resources.GetObject("lblLargeur.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblLargeur.Visible = CType(resources.GetObject("lblLargeur.Visible"), Boolean)
        '
        'lblRepertoire
        '
        Me.lblRepertoire.AccessibleDescription = resources.GetString("lblRepertoire.AccessibleDescription")
        Me.lblRepertoire.AccessibleName = resources.GetString("lblRepertoire.AccessibleName")
        Me.lblRepertoire.Anchor = CType(resources.GetObject("lblRepertoire.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblRepertoire.AutoSize = CType(resources.GetObject("lblRepertoire.AutoSize"), Boolean)
        Me.lblRepertoire.Dock = CType(resources.GetObject("lblRepertoire.Dock"), System.Windows.Forms.DockStyle)
        Me.lblRepertoire.Enabled = CType(resources.GetObject("lblRepertoire.Enabled"), Boolean)
        Me.ep.SetError(Me.lblRepertoire, resources.GetString("lblRepertoire.Error"))
        Me.lblRepertoire.Font = CType(resources.GetObject("lblRepertoire.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblRepertoire, CType(resources.GetObject("lblRepertoire.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblRepertoire, CType(resources.GetObject("lblRepertoire.IconPadding"), Integer))
        Me.lblRepertoire.Image = CType(resources.GetObject("lblRepertoire.Image"), System.Drawing.Image)
        Me.lblRepertoire.ImageAlign = CType(resources.GetObject("lblRepertoire.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblRepertoire.ImageIndex = CType(resources.GetObject("lblRepertoire.ImageIndex"), Integer)
        Me.lblRepertoire.ImeMode = CType(resources.GetObject("lblRepertoire.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblRepertoire.Location = CType(resources.GetObject("lblRepertoire.Location"), System.Drawing.Point)
        Me.lblRepertoire.Name = "lblRepertoire"
        Me.lblRepertoire.RightToLeft = CType(resources.GetObject("lblRepertoire.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblRepertoire.Size = CType(resources.GetObject("lblRepertoire.Size"), System.Drawing.Size)
        Me.lblRepertoire.TabIndex = CType(resources.GetObject("lblRepertoire.TabIndex"), Integer)
        Me.lblRepertoire.Text = resources.GetString("lblRepertoire.Text")
        Me.lblRepertoire.TextAlign = CType(resources.GetObject("lblRepertoire.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblRepertoire.Visible = CType(resources.GetObject("lblRepertoire.Visible"), Boolean)
        '
        'btnSupprimer
        '
        Me.btnSupprimer.AccessibleDescription = resources.GetString("btnSupprimer.AccessibleDescription")
        Me.btnSupprimer.AccessibleName = resources.GetString("btnSupprimer.AccessibleName")
        Me.btnSupprimer.Anchor = CType(resources.GetObject("btnSupprimer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSupprimer.BackgroundImage = CType(resources.GetObject("btnSupprimer.BackgroundImage"), System.Drawing.Image)
        Me.btnSupprimer.Dock = CType(resources.GetObject("btnSupprimer.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSupprimer.Enabled = CType(resources.GetObject("btnSupprimer.Enabled"), Boolean)
        Me.ep.SetError(Me.btnSupprimer, resources.GetString("btnSupprimer.Error"))
        Me.btnSupprimer.FlatStyle = CType(resources.GetObject("btnSupprimer.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSupprimer.Font = CType(resources.GetObject("btnSupprimer.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.btnSupprimer, CType(resources.GetObject("btnSupprimer.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.btnSupprimer, CType(resources.GetObject("btnSupprimer.IconPadding"), Integer))
        Me.btnSupprimer.Image = CType(resources.GetObject("btnSupprimer.Image"), System.Drawing.Image)
        Me.btnSupprimer.ImageAlign = CType(resources.GetObject("btnSupprimer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSupprimer.ImageIndex = CType(resources.GetObject("btnSupprimer.ImageIndex"), Integer)
        Me.btnSupprimer.ImeMode = CType(resources.GetObject("btnSupprimer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSupprimer.Location = CType(resources.GetObject("btnSupprimer.Location"), System.Drawing.Point)
        Me.btnSupprimer.Name = "btnSupprimer"
        Me.btnSupprimer.RightToLeft = CType(resources.GetObject("btnSupprimer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSupprimer.Size = CType(resources.GetObject("btnSupprimer.Size"), System.Drawing.Size)
        Me.btnSupprimer.TabIndex = CType(resources.GetObject("btnSupprimer.TabIndex"), Integer)
        Me.btnSupprimer.Text = resources.GetString("btnSupprimer.Text")
        Me.btnSupprimer.TextAlign = CType(resources.GetObject("btnSupprimer.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnSupprimer.Visible = CType(resources.GetObject("btnSupprimer.Visible"), Boolean)
        '
        'btnAjouter
        '
        Me.btnAjouter.AccessibleDescription = resources.GetString("btnAjouter.AccessibleDescription")
        Me.btnAjouter.AccessibleName = resources.GetString("btnAjouter.AccessibleName")
        Me.btnAjouter.Anchor = CType(resources.GetObject("btnAjouter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAjouter.BackgroundImage = CType(resources.GetObject("btnAjouter.BackgroundImage"), System.Drawing.Image)
        Me.btnAjouter.Dock = CType(resources.GetObject("btnAjouter.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAjouter.Enabled = CType(resources.GetObject("btnAjouter.Enabled"), Boolean)
        Me.ep.SetError(Me.btnAjouter, resources.GetString("btnAjouter.Error"))
        Me.btnAjouter.FlatStyle = CType(resources.GetObject("btnAjouter.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAjouter.Font = CType(resources.GetObject("btnAjouter.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.btnAjouter, CType(resources.GetObject("btnAjouter.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.btnAjouter, CType(resources.GetObject("btnAjouter.IconPadding"), Integer))
        Me.btnAjouter.Image = CType(resources.GetObject("btnAjouter.Image"), System.Drawing.Image)
        Me.btnAjouter.ImageAlign = CType(resources.GetObject("btnAjouter.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAjouter.ImageIndex = CType(resources.GetObject("btnAjouter.ImageIndex"), Integer)
        Me.btnAjouter.ImeMode = CType(resources.GetObject("btnAjouter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAjouter.Location = CType(resources.GetObject("btnAjouter.Location"), System.Drawing.Point)
        Me.btnAjouter.Name = "btnAjouter"
        Me.btnAjouter.RightToLeft = CType(resources.GetObject("btnAjouter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAjouter.Size = CType(resources.GetObject("btnAjouter.Size"), System.Drawing.Size)
        Me.btnAjouter.TabIndex = CType(resources.GetObject("btnAjouter.TabIndex"), Integer)
        Me.btnAjouter.Text = resources.GetString("btnAjouter.Text")
        Me.btnAjouter.TextAlign = CType(resources.GetObject("btnAjouter.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnAjouter.Visible = CType(resources.GetObject("btnAjouter.Visible"), Boolean)
        '
        'lblInPath
        '
        Me.lblInPath.AccessibleDescription = resources.GetString("lblInPath.AccessibleDescription")
        Me.lblInPath.AccessibleName = resources.GetString("lblInPath.AccessibleName")
        Me.lblInPath.Anchor = CType(resources.GetObject("lblInPath.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblInPath.AutoSize = CType(resources.GetObject("lblInPath.AutoSize"), Boolean)
        Me.lblInPath.Dock = CType(resources.GetObject("lblInPath.Dock"), System.Windows.Forms.DockStyle)
        Me.lblInPath.Enabled = CType(resources.GetObject("lblInPath.Enabled"), Boolean)
        Me.ep.SetError(Me.lblInPath, resources.GetString("lblInPath.Error"))
        Me.lblInPath.Font = CType(resources.GetObject("lblInPath.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblInPath, CType(resources.GetObject("lblInPath.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblInPath, CType(resources.GetObject("lblInPath.IconPadding"), Integer))
        Me.lblInPath.Image = CType(resources.GetObject("lblInPath.Image"), System.Drawing.Image)
        Me.lblInPath.ImageAlign = CType(resources.GetObject("lblInPath.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblInPath.ImageIndex = CType(resources.GetObject("lblInPath.ImageIndex"), Integer)
        Me.lblInPath.ImeMode = CType(resources.GetObject("lblInPath.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblInPath.Location = CType(resources.GetObject("lblInPath.Location"), System.Drawing.Point)
        Me.lblInPath.Name = "lblInPath"
        Me.lblInPath.RightToLeft = CType(resources.GetObject("lblInPath.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblInPath.Size = CType(resources.GetObject("lblInPath.Size"), System.Drawing.Size)
        Me.lblInPath.TabIndex = CType(resources.GetObject("lblInPath.TabIndex"), Integer)
        Me.lblInPath.Text = resources.GetString("lblInPath.Text")
        Me.lblInPath.TextAlign = CType(resources.GetObject("lblInPath.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblInPath.Visible = CType(resources.GetObject("lblInPath.Visible"), Boolean)
        '
        'btnValider
        '
        Me.btnValider.AccessibleDescription = resources.GetString("btnValider.AccessibleDescription")
        Me.btnValider.AccessibleName = resources.GetString("btnValider.AccessibleName")
        Me.btnValider.Anchor = CType(resources.GetObject("btnValider.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnValider.BackgroundImage = CType(resources.GetObject("btnValider.BackgroundImage"), System.Drawing.Image)
        Me.btnValider.Dock = CType(resources.GetObject("btnValider.Dock"), System.Windows.Forms.DockStyle)
        Me.btnValider.Enabled = CType(resources.GetObject("btnValider.Enabled"), Boolean)
        Me.ep.SetError(Me.btnValider, resources.GetString("btnValider.Error"))
        Me.btnValider.FlatStyle = CType(resources.GetObject("btnValider.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnValider.Font = CType(resources.GetObject("btnValider.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.btnValider, CType(resources.GetObject("btnValider.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.btnValider, CType(resources.GetObject("btnValider.IconPadding"), Integer))
        Me.btnValider.Image = CType(resources.GetObject("btnValider.Image"), System.Drawing.Image)
        Me.btnValider.ImageAlign = CType(resources.GetObject("btnValider.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnValider.ImageIndex = CType(resources.GetObject("btnValider.ImageIndex"), Integer)
        Me.btnValider.ImeMode = CType(resources.GetObject("btnValider.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnValider.Location = CType(resources.GetObject("btnValider.Location"), System.Drawing.Point)
        Me.btnValider.Name = "btnValider"
        Me.btnValider.RightToLeft = CType(resources.GetObject("btnValider.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnValider.Size = CType(resources.GetObject("btnValider.Size"), System.Drawing.Size)
        Me.btnValider.TabIndex = CType(resources.GetObject("btnValider.TabIndex"), Integer)
        Me.btnValider.Text = resources.GetString("btnValider.Text")
        Me.btnValider.TextAlign = CType(resources.GetObject("btnValider.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnValider.Visible = CType(resources.GetObject("btnValider.Visible"), Boolean)
        '
        'mainMenu
        '
        Me.mainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFichier, Me.mnuLangue, Me.mnuAide})
        Me.mainMenu.RightToLeft = CType(resources.GetObject("mainMenu.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuFichier
        '
        Me.mnuFichier.Enabled = CType(resources.GetObject("mnuFichier.Enabled"), Boolean)
        Me.mnuFichier.Index = 0
        Me.mnuFichier.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuQuitter})
        Me.mnuFichier.Shortcut = CType(resources.GetObject("mnuFichier.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFichier.ShowShortcut = CType(resources.GetObject("mnuFichier.ShowShortcut"), Boolean)
        Me.mnuFichier.Text = resources.GetString("mnuFichier.Text")
        Me.mnuFichier.Visible = CType(resources.GetObject("mnuFichier.Visible"), Boolean)
        '
        'mnuQuitter
        '
        Me.mnuQuitter.Enabled = CType(resources.GetObject("mnuQuitter.Enabled"), Boolean)
        Me.mnuQuitter.Index = 0
        Me.mnuQuitter.Shortcut = CType(resources.GetObject("mnuQuitter.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuQuitter.ShowShortcut = CType(resources.GetObject("mnuQuitter.ShowShortcut"), Boolean)
        Me.mnuQuitter.Text = resources.GetString("mnuQuitter.Text")
        Me.mnuQuitter.Visible = CType(resources.GetObject("mnuQuitter.Visible"), Boolean)
        '
        'mnuLangue
        '
        Me.mnuLangue.Enabled = CType(resources.GetObject("mnuLangue.Enabled"), Boolean)
        Me.mnuLangue.Index = 1
        Me.mnuLangue.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFrancais, Me.mnuAnglais})
        Me.mnuLangue.Shortcut = CType(resources.GetObject("mnuLangue.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLangue.ShowShortcut = CType(resources.GetObject("mnuLangue.ShowShortcut"), Boolean)
        Me.mnuLangue.Text = resources.GetString("mnuLangue.Text")
        Me.mnuLangue.Visible = CType(resources.GetObject("mnuLangue.Visible"), Boolean)
        '
        'mnuFrancais
        '
        Me.mnuFrancais.Enabled = CType(resources.GetObject("mnuFrancais.Enabled"), Boolean)
        Me.mnuFrancais.Index = 0
        Me.mnuFrancais.RadioCheck = True
        Me.mnuFrancais.Shortcut = CType(resources.GetObject("mnuFrancais.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFrancais.ShowShortcut = CType(resources.GetObject("mnuFrancais.ShowShortcut"), Boolean)
        Me.mnuFrancais.Text = resources.GetString("mnuFrancais.Text")
        Me.mnuFrancais.Visible = CType(resources.GetObject("mnuFrancais.Visible"), Boolean)
        '
        'mnuAnglais
        '
        Me.mnuAnglais.Enabled = CType(resources.GetObject("mnuAnglais.Enabled"), Boolean)
        Me.mnuAnglais.Index = 1
        Me.mnuAnglais.RadioCheck = True
        Me.mnuAnglais.Shortcut = CType(resources.GetObject("mnuAnglais.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAnglais.ShowShortcut = CType(resources.GetObject("mnuAnglais.ShowShortcut"), Boolean)
        Me.mnuAnglais.Text = resources.GetString("mnuAnglais.Text")
        Me.mnuAnglais.Visible = CType(resources.GetObject("mnuAnglais.Visible"), Boolean)
        '
        'mnuAide
        '
        Me.mnuAide.Enabled = CType(resources.GetObject("mnuAide.Enabled"), Boolean)
        Me.mnuAide.Index = 2
        Me.mnuAide.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAide2, Me.mnuSupport, Me.MenuItem3, Me.mnuEnregistrer, Me.mnuAcheter, Me.MenuItem1, Me.mnuApropos})
        Me.mnuAide.Shortcut = CType(resources.GetObject("mnuAide.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAide.ShowShortcut = CType(resources.GetObject("mnuAide.ShowShortcut"), Boolean)
        Me.mnuAide.Text = resources.GetString("mnuAide.Text")
        Me.mnuAide.Visible = CType(resources.GetObject("mnuAide.Visible"), Boolean)
        '
        'mnuAide2
        '
        Me.mnuAide2.Enabled = CType(resources.GetObject("mnuAide2.Enabled"), Boolean)
        Me.mnuAide2.Index = 0
        Me.mnuAide2.Shortcut = CType(resources.GetObject("mnuAide2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAide2.ShowShortcut = CType(resources.GetObject("mnuAide2.ShowShortcut"), Boolean)
        Me.mnuAide2.Text = resources.GetString("mnuAide2.Text")
        Me.mnuAide2.Visible = CType(resources.GetObject("mnuAide2.Visible"), Boolean)
        '
        'mnuSupport
        '
        Me.mnuSupport.Enabled = CType(resources.GetObject("mnuSupport.Enabled"), Boolean)
        Me.mnuSupport.Index = 1
        Me.mnuSupport.Shortcut = CType(resources.GetObject("mnuSupport.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuSupport.ShowShortcut = CType(resources.GetObject("mnuSupport.ShowShortcut"), Boolean)
        Me.mnuSupport.Text = resources.GetString("mnuSupport.Text")
        Me.mnuSupport.Visible = CType(resources.GetObject("mnuSupport.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'mnuEnregistrer
        '
        Me.mnuEnregistrer.Enabled = CType(resources.GetObject("mnuEnregistrer.Enabled"), Boolean)
        Me.mnuEnregistrer.Index = 3
        Me.mnuEnregistrer.Shortcut = CType(resources.GetObject("mnuEnregistrer.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuEnregistrer.ShowShortcut = CType(resources.GetObject("mnuEnregistrer.ShowShortcut"), Boolean)
        Me.mnuEnregistrer.Text = resources.GetString("mnuEnregistrer.Text")
        Me.mnuEnregistrer.Visible = CType(resources.GetObject("mnuEnregistrer.Visible"), Boolean)
        '
        'mnuAcheter
        '
        Me.mnuAcheter.Enabled = CType(resources.GetObject("mnuAcheter.Enabled"), Boolean)
        Me.mnuAcheter.Index = 4
        Me.mnuAcheter.Shortcut = CType(resources.GetObject("mnuAcheter.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAcheter.ShowShortcut = CType(resources.GetObject("mnuAcheter.ShowShortcut"), Boolean)
        Me.mnuAcheter.Text = resources.GetString("mnuAcheter.Text")
        Me.mnuAcheter.Visible = CType(resources.GetObject("mnuAcheter.Visible"), Boolean)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 5
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'mnuApropos
        '
        Me.mnuApropos.Enabled = CType(resources.GetObject("mnuApropos.Enabled"), Boolean)
        Me.mnuApropos.Index = 6
        Me.mnuApropos.Shortcut = CType(resources.GetObject("mnuApropos.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuApropos.ShowShortcut = CType(resources.GetObject("mnuApropos.ShowShortcut"), Boolean)
        Me.mnuApropos.Text = resources.GetString("mnuApropos.Text")
        Me.mnuApropos.Visible = CType(resources.GetObject("mnuApropos.Visible"), Boolean)
        '
        'btnSupprimerTout
        '
        Me.btnSupprimerTout.AccessibleDescription = resources.GetString("btnSupprimerTout.AccessibleDescription")
        Me.btnSupprimerTout.AccessibleName = resources.GetString("btnSupprimerTout.AccessibleName")
        Me.btnSupprimerTout.Anchor = CType(resources.GetObject("btnSupprimerTout.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSupprimerTout.BackgroundImage = CType(resources.GetObject("btnSupprimerTout.BackgroundImage"), System.Drawing.Image)
        Me.btnSupprimerTout.Dock = CType(resources.GetObject("btnSupprimerTout.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSupprimerTout.Enabled = CType(resources.GetObject("btnSupprimerTout.Enabled"), Boolean)
        Me.ep.SetError(Me.btnSupprimerTout, resources.GetString("btnSupprimerTout.Error"))
        Me.btnSupprimerTout.FlatStyle = CType(resources.GetObject("btnSupprimerTout.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSupprimerTout.Font = CType(resources.GetObject("btnSupprimerTout.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.btnSupprimerTout, CType(resources.GetObject("btnSupprimerTout.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.btnSupprimerTout, CType(resources.GetObject("btnSupprimerTout.IconPadding"), Integer))
        Me.btnSupprimerTout.Image = CType(resources.GetObject("btnSupprimerTout.Image"), System.Drawing.Image)
        Me.btnSupprimerTout.ImageAlign = CType(resources.GetObject("btnSupprimerTout.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSupprimerTout.ImageIndex = CType(resources.GetObject("btnSupprimerTout.ImageIndex"), Integer)
        Me.btnSupprimerTout.ImeMode = CType(resources.GetObject("btnSupprimerTout.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSupprimerTout.Location = CType(resources.GetObject("btnSupprimerTout.Location"), System.Drawing.Point)
        Me.btnSupprimerTout.Name = "btnSupprimerTout"
        Me.btnSupprimerTout.RightToLeft = CType(resources.GetObject("btnSupprimerTout.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSupprimerTout.Size = CType(resources.GetObject("btnSupprimerTout.Size"), System.Drawing.Size)
        Me.btnSupprimerTout.TabIndex = CType(resources.GetObject("btnSupprimerTout.TabIndex"), Integer)
        Me.btnSupprimerTout.Text = resources.GetString("btnSupprimerTout.Text")
        Me.btnSupprimerTout.TextAlign = CType(resources.GetObject("btnSupprimerTout.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnSupprimerTout.Visible = CType(resources.GetObject("btnSupprimerTout.Visible"), Boolean)
        '
        'gbFichier
        '
        Me.gbFichier.AccessibleDescription = resources.GetString("gbFichier.AccessibleDescription")
        Me.gbFichier.AccessibleName = resources.GetString("gbFichier.AccessibleName")
        Me.gbFichier.Anchor = CType(resources.GetObject("gbFichier.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gbFichier.BackgroundImage = CType(resources.GetObject("gbFichier.BackgroundImage"), System.Drawing.Image)
        Me.gbFichier.Controls.Add(Me.cmbFormat)
        Me.gbFichier.Controls.Add(Me.lblFormat)
        Me.gbFichier.Controls.Add(Me.pnlFichier)
        Me.gbFichier.Controls.Add(Me.chkNom)
        Me.gbFichier.Controls.Add(Me.txtOutDirectory)
        Me.gbFichier.Controls.Add(Me.lblRepertoire)
        Me.gbFichier.Dock = CType(resources.GetObject("gbFichier.Dock"), System.Windows.Forms.DockStyle)
        Me.gbFichier.Enabled = CType(resources.GetObject("gbFichier.Enabled"), Boolean)
        Me.ep.SetError(Me.gbFichier, resources.GetString("gbFichier.Error"))
        Me.gbFichier.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.gbFichier.Font = CType(resources.GetObject("gbFichier.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.gbFichier, CType(resources.GetObject("gbFichier.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.gbFichier, CType(resources.GetObject("gbFichier.IconPadding"), Integer))
        Me.gbFichier.ImeMode = CType(resources.GetObject("gbFichier.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gbFichier.Location = CType(resources.GetObject("gbFichier.Location"), System.Drawing.Point)
        Me.gbFichier.Name = "gbFichier"
        Me.gbFichier.RightToLeft = CType(resources.GetObject("gbFichier.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.gbFichier.Size = CType(resources.GetObject("gbFichier.Size"), System.Drawing.Size)
        Me.gbFichier.TabIndex = CType(resources.GetObject("gbFichier.TabIndex"), Integer)
        Me.gbFichier.TabStop = False
        Me.gbFichier.Text = resources.GetString("gbFichier.Text")
        Me.gbFichier.Visible = CType(resources.GetObject("gbFichier.Visible"), Boolean)
        '
        'cmbFormat
        '
        Me.cmbFormat.AccessibleDescription = resources.GetString("cmbFormat.AccessibleDescription")
        Me.cmbFormat.AccessibleName = resources.GetString("cmbFormat.AccessibleName")
        Me.cmbFormat.Anchor = CType(resources.GetObject("cmbFormat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmbFormat.BackgroundImage = CType(resources.GetObject("cmbFormat.BackgroundImage"), System.Drawing.Image)
        Me.cmbFormat.Dock = CType(resources.GetObject("cmbFormat.Dock"), System.Windows.Forms.DockStyle)
        Me.cmbFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFormat.Enabled = CType(resources.GetObject("cmbFormat.Enabled"), Boolean)
        Me.ep.SetError(Me.cmbFormat, resources.GetString("cmbFormat.Error"))
        Me.cmbFormat.Font = CType(resources.GetObject("cmbFormat.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.cmbFormat, CType(resources.GetObject("cmbFormat.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.cmbFormat, CType(resources.GetObject("cmbFormat.IconPadding"), Integer))
        Me.cmbFormat.ImeMode = CType(resources.GetObject("cmbFormat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmbFormat.IntegralHeight = CType(resources.GetObject("cmbFormat.IntegralHeight"), Boolean)
        Me.cmbFormat.ItemHeight = CType(resources.GetObject("cmbFormat.ItemHeight"), Integer)
        Me.cmbFormat.Items.AddRange(New Object() {resources.GetString("cmbFormat.Items"), resources.GetString("cmbFormat.Items1"), resources.GetString("cmbFormat.Items2"), resources.GetString("cmbFormat.Items3"), resources.GetString("cmbFormat.Items4")})
        Me.cmbFormat.Location = CType(resources.GetObject("cmbFormat.Location"), System.Drawing.Point)
        Me.cmbFormat.MaxDropDownItems = CType(resources.GetObject("cmbFormat.MaxDropDownItems"), Integer)
        Me.cmbFormat.MaxLength = CType(resources.GetObject("cmbFormat.MaxLength"), Integer)
        Me.cmbFormat.Name = "cmbFormat"
        Me.cmbFormat.RightToLeft = CType(resources.GetObject("cmbFormat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmbFormat.Size = CType(resources.GetObject("cmbFormat.Size"), System.Drawing.Size)
        Me.cmbFormat.TabIndex = CType(resources.GetObject("cmbFormat.TabIndex"), Integer)
        Me.cmbFormat.Text = resources.GetString("cmbFormat.Text")
        Me.cmbFormat.Visible = CType(resources.GetObject("cmbFormat.Visible"), Boolean)
        '
        'lblFormat
        '
        Me.lblFormat.AccessibleDescription = resources.GetString("lblFormat.AccessibleDescription")
        Me.lblFormat.AccessibleName = resources.GetString("lblFormat.AccessibleName")
        Me.lblFormat.Anchor = CType(resources.GetObject("lblFormat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblFormat.AutoSize = CType(resources.GetObject("lblFormat.AutoSize"), Boolean)
        Me.lblFormat.Dock = CType(resources.GetObject("lblFormat.Dock"), System.Windows.Forms.DockStyle)
        Me.lblFormat.Enabled = CType(resources.GetObject("lblFormat.Enabled"), Boolean)
        Me.ep.SetError(Me.lblFormat, resources.GetString("lblFormat.Error"))
        Me.lblFormat.Font = CType(resources.GetObject("lblFormat.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblFormat, CType(resources.GetObject("lblFormat.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblFormat, CType(resources.GetObject("lblFormat.IconPadding"), Integer))
        Me.lblFormat.Image = CType(resources.GetObject("lblFormat.Image"), System.Drawing.Image)
        Me.lblFormat.ImageAlign = CType(resources.GetObject("lblFormat.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblFormat.ImageIndex = CType(resources.GetObject("lblFormat.ImageIndex"), Integer)
        Me.lblFormat.ImeMode = CType(resources.GetObject("lblFormat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblFormat.Location = CType(resources.GetObject("lblFormat.Location"), System.Drawing.Point)
        Me.lblFormat.Name = "lblFormat"
        Me.lblFormat.RightToLeft = CType(resources.GetObject("lblFormat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblFormat.Size = CType(resources.GetObject("lblFormat.Size"), System.Drawing.Size)
        Me.lblFormat.TabIndex = CType(resources.GetObject("lblFormat.TabIndex"), Integer)
        Me.lblFormat.Text = resources.GetString("lblFormat.Text")
        Me.lblFormat.TextAlign = CType(resources.GetObject("lblFormat.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblFormat.Visible = CType(resources.GetObject("lblFormat.Visible"), Boolean)
        '
        'pnlFichier
        '
        Me.pnlFichier.AccessibleDescription = resources.GetString("pnlFichier.AccessibleDescription")
        Me.pnlFichier.AccessibleName = resources.GetString("pnlFichier.AccessibleName")
        Me.pnlFichier.Anchor = CType(resources.GetObject("pnlFichier.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pnlFichier.AutoScroll = CType(resources.GetObject("pnlFichier.AutoScroll"), Boolean)
        Me.pnlFichier.AutoScrollMargin = CType(resources.GetObject("pnlFichier.AutoScrollMargin"), System.Drawing.Size)
        Me.pnlFichier.AutoScrollMinSize = CType(resources.GetObject("pnlFichier.AutoScrollMinSize"), System.Drawing.Size)
        Me.pnlFichier.BackgroundImage = CType(resources.GetObject("pnlFichier.BackgroundImage"), System.Drawing.Image)
        Me.pnlFichier.Controls.Add(Me.txtIndice)
        Me.pnlFichier.Controls.Add(Me.lblIndex)
        Me.pnlFichier.Controls.Add(Me.txtNom)
        Me.pnlFichier.Controls.Add(Me.lblNom)
        Me.pnlFichier.Dock = CType(resources.GetObject("pnlFichier.Dock"), System.Windows.Forms.DockStyle)
        Me.pnlFichier.Enabled = CType(resources.GetObject("pnlFichier.Enabled"), Boolean)
        Me.ep.SetError(Me.pnlFichier, resources.GetString("pnlFichier.Error"))
        Me.pnlFichier.Font = CType(resources.GetObject("pnlFichier.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.pnlFichier, CType(resources.GetObject("pnlFichier.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.pnlFichier, CType(resources.GetObject("pnlFichier.IconPadding"), Integer))
        Me.pnlFichier.ImeMode = CType(resources.GetObject("pnlFichier.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pnlFichier.Location = CType(resources.GetObject("pnlFichier.Location"), System.Drawing.Point)
        Me.pnlFichier.Name = "pnlFichier"
        Me.pnlFichier.RightToLeft = CType(resources.GetObject("pnlFichier.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pnlFichier.Size = CType(resources.GetObject("pnlFichier.Size"), System.Drawing.Size)
        Me.pnlFichier.TabIndex = CType(resources.GetObject("pnlFichier.TabIndex"), Integer)
        Me.pnlFichier.Text = resources.GetString("pnlFichier.Text")
        Me.pnlFichier.Visible = CType(resources.GetObject("pnlFichier.Visible"), Boolean)
        '
        'txtIndice
        '
        Me.txtIndice.AccessibleDescription = resources.GetString("txtIndice.AccessibleDescription")
        Me.txtIndice.AccessibleName = resources.GetString("txtIndice.AccessibleName")
        Me.txtIndice.Anchor = CType(resources.GetObject("txtIndice.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtIndice.Dock = CType(resources.GetObject("txtIndice.Dock"), System.Windows.Forms.DockStyle)
        Me.txtIndice.Enabled = CType(resources.GetObject("txtIndice.Enabled"), Boolean)
        Me.ep.SetError(Me.txtIndice, resources.GetString("txtIndice.Error"))
        Me.txtIndice.Font = CType(resources.GetObject("txtIndice.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtIndice, CType(resources.GetObject("txtIndice.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtIndice, CType(resources.GetObject("txtIndice.IconPadding"), Integer))
        Me.txtIndice.ImeMode = CType(resources.GetObject("txtIndice.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtIndice.Location = CType(resources.GetObject("txtIndice.Location"), System.Drawing.Point)
        Me.txtIndice.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtIndice.Name = "txtIndice"
        Me.txtIndice.RightToLeft = CType(resources.GetObject("txtIndice.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtIndice.Size = CType(resources.GetObject("txtIndice.Size"), System.Drawing.Size)
        Me.txtIndice.TabIndex = CType(resources.GetObject("txtIndice.TabIndex"), Integer)
        Me.txtIndice.TextAlign = CType(resources.GetObject("txtIndice.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtIndice.ThousandsSeparator = CType(resources.GetObject("txtIndice.ThousandsSeparator"), Boolean)
        Me.txtIndice.UpDownAlign = CType(resources.GetObject("txtIndice.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.txtIndice.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtIndice.Visible = CType(resources.GetObject("txtIndice.Visible"), Boolean)
        '
        'lblIndex
        '
        Me.lblIndex.AccessibleDescription = resources.GetString("lblIndex.AccessibleDescription")
        Me.lblIndex.AccessibleName = resources.GetString("lblIndex.AccessibleName")
        Me.lblIndex.Anchor = CType(resources.GetObject("lblIndex.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblIndex.AutoSize = CType(resources.GetObject("lblIndex.AutoSize"), Boolean)
        Me.lblIndex.Dock = CType(resources.GetObject("lblIndex.Dock"), System.Windows.Forms.DockStyle)
        Me.lblIndex.Enabled = CType(resources.GetObject("lblIndex.Enabled"), Boolean)
        Me.ep.SetError(Me.lblIndex, resources.GetString("lblIndex.Error"))
        Me.lblIndex.Font = CType(resources.GetObject("lblIndex.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblIndex, CType(resources.GetObject("lblIndex.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblIndex, CType(resources.GetObject("lblIndex.IconPadding"), Integer))
        Me.lblIndex.Image = CType(resources.GetObject("lblIndex.Image"), System.Drawing.Image)
        Me.lblIndex.ImageAlign = CType(resources.GetObject("lblIndex.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblIndex.ImageIndex = CType(resources.GetObject("lblIndex.ImageIndex"), Integer)
        Me.lblIndex.ImeMode = CType(resources.GetObject("lblIndex.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblIndex.Location = CType(resources.GetObject("lblIndex.Location"), System.Drawing.Point)
        Me.lblIndex.Name = "lblIndex"
        Me.lblIndex.RightToLeft = CType(resources.GetObject("lblIndex.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblIndex.Size = CType(resources.GetObject("lblIndex.Size"), System.Drawing.Size)
        Me.lblIndex.TabIndex = CType(resources.GetObject("lblIndex.TabIndex"), Integer)
        Me.lblIndex.Text = resources.GetString("lblIndex.Text")
        Me.lblIndex.TextAlign = CType(resources.GetObject("lblIndex.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblIndex.Visible = CType(resources.GetObject("lblIndex.Visible"), Boolean)
        '
        'txtNom
        '
        Me.txtNom.AccessibleDescription = resources.GetString("txtNom.AccessibleDescription")
        Me.txtNom.AccessibleName = resources.GetString("txtNom.AccessibleName")
        Me.txtNom.Anchor = CType(resources.GetObject("txtNom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtNom.AutoSize = CType(resources.GetObject("txtNom.AutoSize"), Boolean)
        Me.txtNom.BackgroundImage = CType(resources.GetObject("txtNom.BackgroundImage"), System.Drawing.Image)
        Me.txtNom.Dock = CType(resources.GetObject("txtNom.Dock"), System.Windows.Forms.DockStyle)
        Me.txtNom.Enabled = CType(resources.GetObject("txtNom.Enabled"), Boolean)
        Me.ep.SetError(Me.txtNom, resources.GetString("txtNom.Error"))
        Me.txtNom.Font = CType(resources.GetObject("txtNom.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.txtNom, CType(resources.GetObject("txtNom.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.txtNom, CType(resources.GetObject("txtNom.IconPadding"), Integer))
        Me.txtNom.ImeMode = CType(resources.GetObject("txtNom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtNom.Location = CType(resources.GetObject("txtNom.Location"), System.Drawing.Point)
        Me.txtNom.MaxLength = CType(resources.GetObject("txtNom.MaxLength"), Integer)
        Me.txtNom.Multiline = CType(resources.GetObject("txtNom.Multiline"), Boolean)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.PasswordChar = CType(resources.GetObject("txtNom.PasswordChar"), Char)
        Me.txtNom.RightToLeft = CType(resources.GetObject("txtNom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtNom.ScrollBars = CType(resources.GetObject("txtNom.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtNom.Size = CType(resources.GetObject("txtNom.Size"), System.Drawing.Size)
        Me.txtNom.TabIndex = CType(resources.GetObject("txtNom.TabIndex"), Integer)
        Me.txtNom.Text = resources.GetString("txtNom.Text")
        Me.txtNom.TextAlign = CType(resources.GetObject("txtNom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtNom.Visible = CType(resources.GetObject("txtNom.Visible"), Boolean)
        Me.txtNom.WordWrap = CType(resources.GetObject("txtNom.WordWrap"), Boolean)
        '
        'lblNom
        '
        Me.lblNom.AccessibleDescription = resources.GetString("lblNom.AccessibleDescription")
        Me.lblNom.AccessibleName = resources.GetString("lblNom.AccessibleName")
        Me.lblNom.Anchor = CType(resources.GetObject("lblNom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblNom.AutoSize = CType(resources.GetObject("lblNom.AutoSize"), Boolean)
        Me.lblNom.Dock = CType(resources.GetObject("lblNom.Dock"), System.Windows.Forms.DockStyle)
        Me.lblNom.Enabled = CType(resources.GetObject("lblNom.Enabled"), Boolean)
        Me.ep.SetError(Me.lblNom, resources.GetString("lblNom.Error"))
        Me.lblNom.Font = CType(resources.GetObject("lblNom.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblNom, CType(resources.GetObject("lblNom.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblNom, CType(resources.GetObject("lblNom.IconPadding"), Integer))
        Me.lblNom.Image = CType(resources.GetObject("lblNom.Image"), System.Drawing.Image)
        Me.lblNom.ImageAlign = CType(resources.GetObject("lblNom.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblNom.ImageIndex = CType(resources.GetObject("lblNom.ImageIndex"), Integer)
        Me.lblNom.ImeMode = CType(resources.GetObject("lblNom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblNom.Location = CType(resources.GetObject("lblNom.Location"), System.Drawing.Point)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.RightToLeft = CType(resources.GetObject("lblNom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblNom.Size = CType(resources.GetObject("lblNom.Size"), System.Drawing.Size)
        Me.lblNom.TabIndex = CType(resources.GetObject("lblNom.TabIndex"), Integer)
        Me.lblNom.Text = resources.GetString("lblNom.Text")
        Me.lblNom.TextAlign = CType(resources.GetObject("lblNom.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblNom.Visible = CType(resources.GetObject("lblNom.Visible"), Boolean)
        '
        'chkNom
        '
        Me.chkNom.AccessibleDescription = resources.GetString("chkNom.AccessibleDescription")
        Me.chkNom.AccessibleName = resources.GetString("chkNom.AccessibleName")
        Me.chkNom.Anchor = CType(resources.GetObject("chkNom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkNom.Appearance = CType(resources.GetObject("chkNom.Appearance"), System.Windows.Forms.Appearance)
        Me.chkNom.BackgroundImage = CType(resources.GetObject("chkNom.BackgroundImage"), System.Drawing.Image)
        Me.chkNom.CheckAlign = CType(resources.GetObject("chkNom.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkNom.Dock = CType(resources.GetObject("chkNom.Dock"), System.Windows.Forms.DockStyle)
        Me.chkNom.Enabled = CType(resources.GetObject("chkNom.Enabled"), Boolean)
        Me.ep.SetError(Me.chkNom, resources.GetString("chkNom.Error"))
        Me.chkNom.FlatStyle = CType(resources.GetObject("chkNom.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkNom.Font = CType(resources.GetObject("chkNom.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.chkNom, CType(resources.GetObject("chkNom.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.chkNom, CType(resources.GetObject("chkNom.IconPadding"), Integer))
        Me.chkNom.Image = CType(resources.GetObject("chkNom.Image"), System.Drawing.Image)
        Me.chkNom.ImageAlign = CType(resources.GetObject("chkNom.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkNom.ImageIndex = CType(resources.GetObject("chkNom.ImageIndex"), Integer)
        Me.chkNom.ImeMode = CType(resources.GetObject("chkNom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkNom.Location = CType(resources.GetObject("chkNom.Location"), System.Drawing.Point)
        Me.chkNom.Name = "chkNom"
        Me.chkNom.RightToLeft = CType(resources.GetObject("chkNom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkNom.Size = CType(resources.GetObject("chkNom.Size"), System.Drawing.Size)
        Me.chkNom.TabIndex = CType(resources.GetObject("chkNom.TabIndex"), Integer)
        Me.chkNom.Text = resources.GetString("chkNom.Text")
        Me.chkNom.TextAlign = CType(resources.GetObject("chkNom.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkNom.Visible = CType(resources.GetObject("chkNom.Visible"), Boolean)
        '
        'pbPreview
        '
        Me.pbPreview.AccessibleDescription = resources.GetString("pbPreview.AccessibleDescription")
        Me.pbPreview.AccessibleName = resources.GetString("pbPreview.AccessibleName")
        Me.pbPreview.Anchor = CType(resources.GetObject("pbPreview.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pbPreview.BackgroundImage = CType(resources.GetObject("pbPreview.BackgroundImage"), System.Drawing.Image)
        Me.pbPreview.Dock = CType(resources.GetObject("pbPreview.Dock"), System.Windows.Forms.DockStyle)
        Me.pbPreview.Enabled = CType(resources.GetObject("pbPreview.Enabled"), Boolean)
        Me.ep.SetError(Me.pbPreview, resources.GetString("pbPreview.Error"))
        Me.pbPreview.Font = CType(resources.GetObject("pbPreview.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.pbPreview, CType(resources.GetObject("pbPreview.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.pbPreview, CType(resources.GetObject("pbPreview.IconPadding"), Integer))
        Me.pbPreview.Image = CType(resources.GetObject("pbPreview.Image"), System.Drawing.Image)
        Me.pbPreview.ImeMode = CType(resources.GetObject("pbPreview.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pbPreview.Location = CType(resources.GetObject("pbPreview.Location"), System.Drawing.Point)
        Me.pbPreview.Name = "pbPreview"
        Me.pbPreview.RightToLeft = CType(resources.GetObject("pbPreview.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pbPreview.Size = CType(resources.GetObject("pbPreview.Size"), System.Drawing.Size)
        Me.pbPreview.SizeMode = CType(resources.GetObject("pbPreview.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pbPreview.TabIndex = CType(resources.GetObject("pbPreview.TabIndex"), Integer)
        Me.pbPreview.TabStop = False
        Me.pbPreview.Text = resources.GetString("pbPreview.Text")
        Me.pbPreview.Visible = CType(resources.GetObject("pbPreview.Visible"), Boolean)
        '
        'gbPreview
        '
        Me.gbPreview.AccessibleDescription = resources.GetString("gbPreview.AccessibleDescription")
        Me.gbPreview.AccessibleName = resources.GetString("gbPreview.AccessibleName")
        Me.gbPreview.Anchor = CType(resources.GetObject("gbPreview.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gbPreview.BackgroundImage = CType(resources.GetObject("gbPreview.BackgroundImage"), System.Drawing.Image)
        Me.gbPreview.Controls.Add(Me.pbPreview)
        Me.gbPreview.Controls.Add(Me.pbImage)
        Me.gbPreview.Dock = CType(resources.GetObject("gbPreview.Dock"), System.Windows.Forms.DockStyle)
        Me.gbPreview.Enabled = CType(resources.GetObject("gbPreview.Enabled"), Boolean)
        Me.ep.SetError(Me.gbPreview, resources.GetString("gbPreview.Error"))
        Me.gbPreview.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.gbPreview.Font = CType(resources.GetObject("gbPreview.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.gbPreview, CType(resources.GetObject("gbPreview.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.gbPreview, CType(resources.GetObject("gbPreview.IconPadding"), Integer))
        Me.gbPreview.ImeMode = CType(resources.GetObject("gbPreview.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gbPreview.Location = CType(resources.GetObject("gbPreview.Location"), System.Drawing.Point)
        Me.gbPreview.Name = "gbPreview"
        Me.gbPreview.RightToLeft = CType(resources.GetObject("gbPreview.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.gbPreview.Size = CType(resources.GetObject("gbPreview.Size"), System.Drawing.Size)
        Me.gbPreview.TabIndex = CType(resources.GetObject("gbPreview.TabIndex"), Integer)
        Me.gbPreview.TabStop = False
        Me.gbPreview.Text = resources.GetString("gbPreview.Text")
        Me.gbPreview.Visible = CType(resources.GetObject("gbPreview.Visible"), Boolean)
        '
        'pbImage
        '
        Me.pbImage.AccessibleDescription = resources.GetString("pbImage.AccessibleDescription")
        Me.pbImage.AccessibleName = resources.GetString("pbImage.AccessibleName")
        Me.pbImage.Anchor = CType(resources.GetObject("pbImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pbImage.BackgroundImage = CType(resources.GetObject("pbImage.BackgroundImage"), System.Drawing.Image)
        Me.pbImage.Dock = CType(resources.GetObject("pbImage.Dock"), System.Windows.Forms.DockStyle)
        Me.pbImage.Enabled = CType(resources.GetObject("pbImage.Enabled"), Boolean)
        Me.ep.SetError(Me.pbImage, resources.GetString("pbImage.Error"))
        Me.pbImage.Font = CType(resources.GetObject("pbImage.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.pbImage, CType(resources.GetObject("pbImage.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.pbImage, CType(resources.GetObject("pbImage.IconPadding"), Integer))
        Me.pbImage.ImeMode = CType(resources.GetObject("pbImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pbImage.Location = CType(resources.GetObject("pbImage.Location"), System.Drawing.Point)
        Me.pbImage.Name = "pbImage"
        Me.pbImage.RightToLeft = CType(resources.GetObject("pbImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pbImage.Size = CType(resources.GetObject("pbImage.Size"), System.Drawing.Size)
        Me.pbImage.Step = 1
        Me.pbImage.TabIndex = CType(resources.GetObject("pbImage.TabIndex"), Integer)
        Me.pbImage.Text = resources.GetString("pbImage.Text")
        Me.pbImage.Visible = CType(resources.GetObject("pbImage.Visible"), Boolean)
        '
        'btnAnnuler
        '
        Me.btnAnnuler.AccessibleDescription = resources.GetString("btnAnnuler.AccessibleDescription")
        Me.btnAnnuler.AccessibleName = resources.GetString("btnAnnuler.AccessibleName")
        Me.btnAnnuler.Anchor = CType(resources.GetObject("btnAnnuler.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAnnuler.BackgroundImage = CType(resources.GetObject("btnAnnuler.BackgroundImage"), System.Drawing.Image)
        Me.btnAnnuler.Dock = CType(resources.GetObject("btnAnnuler.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAnnuler.Enabled = CType(resources.GetObject("btnAnnuler.Enabled"), Boolean)
        Me.ep.SetError(Me.btnAnnuler, resources.GetString("btnAnnuler.Error"))
        Me.btnAnnuler.FlatStyle = CType(resources.GetObject("btnAnnuler.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAnnuler.Font = CType(resources.GetObject("btnAnnuler.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.btnAnnuler, CType(resources.GetObject("btnAnnuler.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.btnAnnuler, CType(resources.GetObject("btnAnnuler.IconPadding"), Integer))
        Me.btnAnnuler.Image = CType(resources.GetObject("btnAnnuler.Image"), System.Drawing.Image)
        Me.btnAnnuler.ImageAlign = CType(resources.GetObject("btnAnnuler.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAnnuler.ImageIndex = CType(resources.GetObject("btnAnnuler.ImageIndex"), Integer)
        Me.btnAnnuler.ImeMode = CType(resources.GetObject("btnAnnuler.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAnnuler.Location = CType(resources.GetObject("btnAnnuler.Location"), System.Drawing.Point)
        Me.btnAnnuler.Name = "btnAnnuler"
        Me.btnAnnuler.RightToLeft = CType(resources.GetObject("btnAnnuler.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAnnuler.Size = CType(resources.GetObject("btnAnnuler.Size"), System.Drawing.Size)
        Me.btnAnnuler.TabIndex = CType(resources.GetObject("btnAnnuler.TabIndex"), Integer)
        Me.btnAnnuler.Text = resources.GetString("btnAnnuler.Text")
        Me.btnAnnuler.TextAlign = CType(resources.GetObject("btnAnnuler.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnAnnuler.Visible = CType(resources.GetObject("btnAnnuler.Visible"), Boolean)
        '
        'ep
        '
        Me.ep.ContainerControl = Me
        Me.ep.Icon = CType(resources.GetObject("ep.Icon"), System.Drawing.Icon)
        '
        'btnQuitter
        '
        Me.btnQuitter.AccessibleDescription = resources.GetString("btnQuitter.AccessibleDescription")
        Me.btnQuitter.AccessibleName = resources.GetString("btnQuitter.AccessibleName")
        Me.btnQuitter.Anchor = CType(resources.GetObject("btnQuitter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnQuitter.BackgroundImage = CType(resources.GetObject("btnQuitter.BackgroundImage"), System.Drawing.Image)
        Me.btnQuitter.Dock = CType(resources.GetObject("btnQuitter.Dock"), System.Windows.Forms.DockStyle)
        Me.btnQuitter.Enabled = CType(resources.GetObject("btnQuitter.Enabled"), Boolean)
        Me.ep.SetError(Me.btnQuitter, resources.GetString("btnQuitter.Error"))
        Me.btnQuitter.FlatStyle = CType(resources.GetObject("btnQuitter.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnQuitter.Font = CType(resources.GetObject("btnQuitter.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.btnQuitter, CType(resources.GetObject("btnQuitter.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.btnQuitter, CType(resources.GetObject("btnQuitter.IconPadding"), Integer))
        Me.btnQuitter.Image = CType(resources.GetObject("btnQuitter.Image"), System.Drawing.Image)
        Me.btnQuitter.ImageAlign = CType(resources.GetObject("btnQuitter.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnQuitter.ImageIndex = CType(resources.GetObject("btnQuitter.ImageIndex"), Integer)
        Me.btnQuitter.ImeMode = CType(resources.GetObject("btnQuitter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnQuitter.Location = CType(resources.GetObject("btnQuitter.Location"), System.Drawing.Point)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.RightToLeft = CType(resources.GetObject("btnQuitter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnQuitter.Size = CType(resources.GetObject("btnQuitter.Size"), System.Drawing.Size)
        Me.btnQuitter.TabIndex = CType(resources.GetObject("btnQuitter.TabIndex"), Integer)
        Me.btnQuitter.Text = resources.GetString("btnQuitter.Text")
        Me.btnQuitter.TextAlign = CType(resources.GetObject("btnQuitter.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnQuitter.Visible = CType(resources.GetObject("btnQuitter.Visible"), Boolean)
        '
        'pnlFond
        '
        Me.pnlFond.AccessibleDescription = resources.GetString("pnlFond.AccessibleDescription")
        Me.pnlFond.AccessibleName = resources.GetString("pnlFond.AccessibleName")
        Me.pnlFond.Anchor = CType(resources.GetObject("pnlFond.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pnlFond.AutoScroll = CType(resources.GetObject("pnlFond.AutoScroll"), Boolean)
        Me.pnlFond.AutoScrollMargin = CType(resources.GetObject("pnlFond.AutoScrollMargin"), System.Drawing.Size)
        Me.pnlFond.AutoScrollMinSize = CType(resources.GetObject("pnlFond.AutoScrollMinSize"), System.Drawing.Size)
        Me.pnlFond.BackgroundImage = CType(resources.GetObject("pnlFond.BackgroundImage"), System.Drawing.Image)
        Me.pnlFond.Controls.Add(Me.lblCopyright)
        Me.pnlFond.Controls.Add(Me.lblCopy)
        Me.pnlFond.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pnlFond.Dock = CType(resources.GetObject("pnlFond.Dock"), System.Windows.Forms.DockStyle)
        Me.pnlFond.Enabled = CType(resources.GetObject("pnlFond.Enabled"), Boolean)
        Me.ep.SetError(Me.pnlFond, resources.GetString("pnlFond.Error"))
        Me.pnlFond.Font = CType(resources.GetObject("pnlFond.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.pnlFond, CType(resources.GetObject("pnlFond.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.pnlFond, CType(resources.GetObject("pnlFond.IconPadding"), Integer))
        Me.pnlFond.ImeMode = CType(resources.GetObject("pnlFond.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pnlFond.Location = CType(resources.GetObject("pnlFond.Location"), System.Drawing.Point)
        Me.pnlFond.Name = "pnlFond"
        Me.pnlFond.RightToLeft = CType(resources.GetObject("pnlFond.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pnlFond.Size = CType(resources.GetObject("pnlFond.Size"), System.Drawing.Size)
        Me.pnlFond.TabIndex = CType(resources.GetObject("pnlFond.TabIndex"), Integer)
        Me.pnlFond.Text = resources.GetString("pnlFond.Text")
        Me.pnlFond.Visible = CType(resources.GetObject("pnlFond.Visible"), Boolean)
        '
        'lblCopyright
        '
        Me.lblCopyright.AccessibleDescription = resources.GetString("lblCopyright.AccessibleDescription")
        Me.lblCopyright.AccessibleName = resources.GetString("lblCopyright.AccessibleName")
        Me.lblCopyright.Anchor = CType(resources.GetObject("lblCopyright.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblCopyright.AutoSize = CType(resources.GetObject("lblCopyright.AutoSize"), Boolean)
        Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCopyright.Dock = CType(resources.GetObject("lblCopyright.Dock"), System.Windows.Forms.DockStyle)
        Me.lblCopyright.Enabled = CType(resources.GetObject("lblCopyright.Enabled"), Boolean)
        Me.ep.SetError(Me.lblCopyright, resources.GetString("lblCopyright.Error"))
        Me.lblCopyright.Font = CType(resources.GetObject("lblCopyright.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblCopyright, CType(resources.GetObject("lblCopyright.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblCopyright, CType(resources.GetObject("lblCopyright.IconPadding"), Integer))
        Me.lblCopyright.Image = CType(resources.GetObject("lblCopyright.Image"), System.Drawing.Image)
        Me.lblCopyright.ImageAlign = CType(resources.GetObject("lblCopyright.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblCopyright.ImageIndex = CType(resources.GetObject("lblCopyright.ImageIndex"), Integer)
        Me.lblCopyright.ImeMode = CType(resources.GetObject("lblCopyright.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblCopyright.LinkArea = CType(resources.GetObject("lblCopyright.LinkArea"), System.Windows.Forms.LinkArea)
        Me.lblCopyright.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lblCopyright.Location = CType(resources.GetObject("lblCopyright.Location"), System.Drawing.Point)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.RightToLeft = CType(resources.GetObject("lblCopyright.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblCopyright.Size = CType(resources.GetObject("lblCopyright.Size"), System.Drawing.Size)
        Me.lblCopyright.TabIndex = CType(resources.GetObject("lblCopyright.TabIndex"), Integer)
        Me.lblCopyright.TabStop = True
        Me.lblCopyright.Text = resources.GetString("lblCopyright.Text")
        Me.lblCopyright.TextAlign = CType(resources.GetObject("lblCopyright.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblCopyright.Visible = CType(resources.GetObject("lblCopyright.Visible"), Boolean)
        '
        'lblCopy
        '
        Me.lblCopy.AccessibleDescription = resources.GetString("lblCopy.AccessibleDescription")
        Me.lblCopy.AccessibleName = resources.GetString("lblCopy.AccessibleName")
        Me.lblCopy.Anchor = CType(resources.GetObject("lblCopy.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblCopy.AutoSize = CType(resources.GetObject("lblCopy.AutoSize"), Boolean)
        Me.lblCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCopy.Dock = CType(resources.GetObject("lblCopy.Dock"), System.Windows.Forms.DockStyle)
        Me.lblCopy.Enabled = CType(resources.GetObject("lblCopy.Enabled"), Boolean)
        Me.ep.SetError(Me.lblCopy, resources.GetString("lblCopy.Error"))
        Me.lblCopy.Font = CType(resources.GetObject("lblCopy.Font"), System.Drawing.Font)
        Me.ep.SetIconAlignment(Me.lblCopy, CType(resources.GetObject("lblCopy.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblCopy, CType(resources.GetObject("lblCopy.IconPadding"), Integer))
        Me.lblCopy.Image = CType(resources.GetObject("lblCopy.Image"), System.Drawing.Image)
        Me.lblCopy.ImageAlign = CType(resources.GetObject("lblCopy.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblCopy.ImageIndex = CType(resources.GetObject("lblCopy.ImageIndex"), Integer)
        Me.lblCopy.ImeMode = CType(resources.GetObject("lblCopy.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblCopy.LinkArea = CType(resources.GetObject("lblCopy.LinkArea"), System.Windows.Forms.LinkArea)
        Me.lblCopy.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lblCopy.Location = CType(resources.GetObject("lblCopy.Location"), System.Drawing.Point)
        Me.lblCopy.Name = "lblCopy"
        Me.lblCopy.RightToLeft = CType(resources.GetObject("lblCopy.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblCopy.Size = CType(resources.GetObject("lblCopy.Size"), System.Drawing.Size)
        Me.lblCopy.TabIndex = CType(resources.GetObject("lblCopy.TabIndex"), Integer)
        Me.lblCopy.TabStop = True
        Me.lblCopy.Text = resources.GetString("lblCopy.Text")
        Me.lblCopy.TextAlign = CType(resources.GetObject("lblCopy.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblCopy.Visible = CType(resources.GetObject("lblCopy.Visible"), Boolean)
        '
        'lblTrial
        '
        Me.lblTrial.AccessibleDescription = resources.GetString("lblTrial.AccessibleDescription")
        Me.lblTrial.AccessibleName = resources.GetString("lblTrial.AccessibleName")
        Me.lblTrial.Anchor = CType(resources.GetObject("lblTrial.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTrial.AutoSize = CType(resources.GetObject("lblTrial.AutoSize"), Boolean)
        Me.lblTrial.BackColor = System.Drawing.Color.White
        Me.lblTrial.Dock = CType(resources.GetObject("lblTrial.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTrial.Enabled = CType(resources.GetObject("lblTrial.Enabled"), Boolean)
        Me.ep.SetError(Me.lblTrial, resources.GetString("lblTrial.Error"))
        Me.lblTrial.Font = CType(resources.GetObject("lblTrial.Font"), System.Drawing.Font)
        Me.lblTrial.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ep.SetIconAlignment(Me.lblTrial, CType(resources.GetObject("lblTrial.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ep.SetIconPadding(Me.lblTrial, CType(resources.GetObject("lblTrial.IconPadding"), Integer))
        Me.lblTrial.Image = CType(resources.GetObject("lblTrial.Image"), System.Drawing.Image)
        Me.lblTrial.ImageAlign = CType(resources.GetObject("lblTrial.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTrial.ImageIndex = CType(resources.GetObject("lblTrial.ImageIndex"), Integer)
        Me.lblTrial.ImeMode = CType(resources.GetObject("lblTrial.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTrial.Location = CType(resources.GetObject("lblTrial.Location"), System.Drawing.Point)
        Me.lblTrial.Name = "lblTrial"
        Me.lblTrial.RightToLeft = CType(resources.GetObject("lblTrial.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTrial.Size = CType(resources.GetObject("lblTrial.Size"), System.Drawing.Size)
        Me.lblTrial.TabIndex = CType(resources.GetObject("lblTrial.TabIndex"), Integer)
        Me.lblTrial.Text = resources.GetString("lblTrial.Text")
        Me.lblTrial.TextAlign = CType(resources.GetObject("lblTrial.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblTrial.Visible = CType(resources.GetObject("lblTrial.Visible"), Boolean)
        '
        'mainForm
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.lblTrial)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.btnAnnuler)
        Me.Controls.Add(Me.gbPreview)
        Me.Controls.Add(Me.gbFichier)
        Me.Controls.Add(Me.btnSupprimerTout)
        Me.Controls.Add(Me.btnValider)
        Me.Controls.Add(Me.lblInPath)
        Me.Controls.Add(Me.btnAjouter)
        Me.Controls.Add(Me.btnSupprimer)
        Me.Controls.Add(Me.gbImage)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.lstFormat)
        Me.Controls.Add(Me.txtInPath)
        Me.Controls.Add(Me.btnInPath)
        Me.Controls.Add(Me.pnlFond)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.mainMenu
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "mainForm"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.tbQualite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbImage.ResumeLayout(False)
        Me.gbFichier.ResumeLayout(False)
        Me.pnlFichier.ResumeLayout(False)
        CType(Me.txtIndice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPreview.ResumeLayout(False)
        Me.pnlFond.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
