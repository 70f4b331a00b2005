Option Strict Off
Option Explicit On
Partial Class mainForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Friend WithEvents btnQuitter As System.Windows.Forms.Button
	Friend WithEvents pnlFond As System.Windows.Forms.Panel
	Friend WithEvents lblCopyright As System.Windows.Forms.LinkLabel
	Friend WithEvents lblRepertoire As System.Windows.Forms.Label
	Friend WithEvents lblNom As System.Windows.Forms.Label
	Friend WithEvents lblQualite As System.Windows.Forms.Label
	Friend WithEvents mnuEnregistrer As System.Windows.Forms.MenuItem
	Friend WithEvents mnuAcheter As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
	Friend WithEvents lblTrial As System.Windows.Forms.Label
	Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuAide2 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuSupport As System.Windows.Forms.MenuItem
	Friend WithEvents gbImage As System.Windows.Forms.GroupBox
	Friend WithEvents lblIndex As System.Windows.Forms.Label
	Friend WithEvents lblCopy As System.Windows.Forms.LinkLabel
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Private components As System.ComponentModel.IContainer
	Friend WithEvents btnInPath As System.Windows.Forms.Button
	Friend WithEvents objFolder As System.Windows.Forms.FolderBrowserDialog
	Friend WithEvents txtInPath As System.Windows.Forms.TextBox
	Friend WithEvents img As System.Windows.Forms.ImageList
	Friend WithEvents txtLargeur As System.Windows.Forms.TextBox
	Friend WithEvents txtHauteur As System.Windows.Forms.TextBox
	Friend WithEvents tbQualite As System.Windows.Forms.TrackBar
	Friend WithEvents txtOutDirectory As System.Windows.Forms.TextBox
	Friend WithEvents logo As System.Windows.Forms.PictureBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents txtResolution As System.Windows.Forms.TextBox
	Friend WithEvents lblQualiteInt As System.Windows.Forms.Label
	Friend WithEvents btnValider As System.Windows.Forms.Button
	Friend WithEvents mainMenu As System.Windows.Forms.MainMenu
	Friend WithEvents cmbFormat As System.Windows.Forms.ComboBox
	Friend WithEvents pnlFichier As System.Windows.Forms.Panel
	Friend WithEvents txtIndice As System.Windows.Forms.NumericUpDown
	Friend WithEvents txtNom As System.Windows.Forms.TextBox
	Friend WithEvents pbPreview As System.Windows.Forms.PictureBox
	Friend WithEvents gbPreview As System.Windows.Forms.GroupBox
	Friend WithEvents pbImage As System.Windows.Forms.ProgressBar
	Friend WithEvents btnAnnuler As System.Windows.Forms.Button
	Friend WithEvents ep As System.Windows.Forms.ErrorProvider
#End Region 
End Class
