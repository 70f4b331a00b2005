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
#End Region 
End Class
