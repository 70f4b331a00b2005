Imports System.Threading

Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstFormat As System.Windows.Forms.ListView
    Friend WithEvents chkProportion As System.Windows.Forms.CheckBox
    Friend WithEvents lblInPath As System.Windows.Forms.Label
    Friend WithEvents btnSupprimer As System.Windows.Forms.Button
    Friend WithEvents btnAjouter As System.Windows.Forms.Button
    Friend WithEvents lblLargeur As System.Windows.Forms.Label
    Friend WithEvents lblHauteur As System.Windows.Forms.Label
    Friend WithEvents cmbProportion As System.Windows.Forms.ComboBox
    Friend WithEvents mnuFichier As System.Windows.Forms.MenuItem
    Friend WithEvents mnuQuitter As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFrancais As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAnglais As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAide As System.Windows.Forms.MenuItem
    Friend WithEvents mnuApropos As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLangue As System.Windows.Forms.MenuItem
    Friend WithEvents btnSupprimerTout As System.Windows.Forms.Button
    Friend WithEvents gbFichier As System.Windows.Forms.GroupBox
    Friend WithEvents chkNom As System.Windows.Forms.CheckBox
    Friend WithEvents lblFormat As System.Windows.Forms.Label


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        ' Six columns: width, height, quality, resolution, file type, output folder.
        For i As Integer = 0 To 5
            Me.lstFormat.Columns.Add(String.Empty, 80, HorizontalAlignment.Left)
        Next
        Talbeno.IsLicense = Talbeno.IsValidLicense(Talbeno.GetRegLicense())
        SetUICulture(Talbeno.GetRegLangue())

    End Sub

    ' changement de langue 
    Private Function SetUICulture(ByVal sCulture As String) As Boolean

        ' The manager reads this form's own resources; each GetString looks up the thread's
        ' current UI culture at the moment of the call. A culture without its own resources falls
        ' back to the neutral ones.
        Dim rsRes As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(mainForm))

        Try
            'chargement de la locale précisée
            Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(sCulture)

            lblInPath.Text = rsRes.GetString("lblInPath.Text")
            lblLargeur.Text = rsRes.GetString("lblLargeur.Text")
            lblHauteur.Text = rsRes.GetString("lblHauteur.Text")
            lblTrial.Text = rsRes.GetString("lblTrial.Text")
            lblQualite.Text = rsRes.GetString("lblQualite.Text")
            lblRepertoire.Text = rsRes.GetString("lblRepertoire.Text")
            lblNom.Text = rsRes.GetString("lblNom.Text")
            lblFormat.Text = rsRes.GetString("lblFormat.Text")
            lblIndex.Text = rsRes.GetString("lblIndex.Text")
            lblCopy.Text = rsRes.GetString("lblCopy.Text")

            btnAjouter.Text = rsRes.GetString("btnAjouter.Text")
            btnSupprimer.Text = rsRes.GetString("btnSupprimer.Text")
            btnQuitter.Text = rsRes.GetString("btnQuitter.Text")
            btnSupprimerTout.Text = rsRes.GetString("btnSupprimerTout.Text")

            mnuFichier.Text = rsRes.GetString("mnuFichier.Text")
            mnuQuitter.Text = rsRes.GetString("mnuQuitter.Text")
            mnuAide.Text = rsRes.GetString("mnuAide.Text")
            mnuApropos.Text = rsRes.GetString("mnuApropos.Text")
            mnuLangue.Text = rsRes.GetString("mnuLangue.Text")
            mnuFrancais.Text = rsRes.GetString("mnuFrancais.Text")
            mnuAnglais.Text = rsRes.GetString("mnuAnglais.Text")
            mnuApropos.Text = rsRes.GetString("mnuApropos.Text")
            mnuAcheter.Text = rsRes.GetString("mnuAcheter.Text")
            ' Uses the "mnuAide.Text" key, so both help entries show the same caption.
            mnuAide2.Text = rsRes.GetString("mnuAide.Text")
            mnuSupport.Text = rsRes.GetString("mnuSupport.Text")
            mnuEnregistrer.Text = rsRes.GetString("mnuEnregistrer.Text")

            ' Cleared first so that switching language replaces the two entries instead of adding
            ' more. Resetting the index puts the choice back on the first entry after every
            ' switch.
            cmbProportion.Items.Clear()
            cmbProportion.Items.Add(rsRes.GetString("cmbHauteur.Text"))
            cmbProportion.Items.Add(rsRes.GetString("cmbLargeur.Text"))
            cmbProportion.SelectedIndex = 0

            ' The list must already have at least six columns. A missing column throws, and the
            ' Catch reports it as an unsupported locale.
            lstFormat.Columns.Item(0).Text = rsRes.GetString("lstFormat0.Text")
            lstFormat.Columns.Item(1).Text = rsRes.GetString("lstFormat1.Text")
            lstFormat.Columns.Item(2).Text = rsRes.GetString("lstFormat2.Text")
            lstFormat.Columns.Item(3).Text = rsRes.GetString("lstFormat3.Text")
            lstFormat.Columns.Item(4).Text = rsRes.GetString("lstFormat4.Text")
            lstFormat.Columns.Item(5).Text = rsRes.GetString("lstFormat5.Text")

            chkProportion.Text = rsRes.GetString("chkProportion.Text")
            chkNom.Text = rsRes.GetString("chkNom.Text")

            gbImage.Text = rsRes.GetString("gbImage.Text")
            gbFichier.Text = rsRes.GetString("gbFichier.Text")

            'mise en place des Checks français et anglais
            SetUICulture = True

            ' Exact, case-sensitive match: any other value, including "fr-FR", checks English.
            If sCulture = "fr" Then
                mnuFrancais.Checked = True
                mnuAnglais.Checked = False
            Else
                mnuFrancais.Checked = False
                mnuAnglais.Checked = True
            End If

        Catch
            ' Any exception in the Try lands here. Texts assigned before the failure stay in the
            ' new language.
            MessageBox.Show("Locale '" & sCulture & _
            "' isn't supported", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            SetUICulture = False
        End Try

    End Function


    Private Sub btnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click, mnuQuitter.Click
        Me.Close()
    End Sub

    Private Sub mnuFrancais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFrancais.Click, mnuAnglais.Click
        Dim sLangue As String = IIf(sender Is mnuFrancais, "fr", "en")
        If SetUICulture(sLangue) Then
            Talbeno.SetRegLangue(sLangue)
        End If
    End Sub

    Private Sub mnuEnregistrer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEnregistrer.Click
        Dim dlgS As New Enregistrer()
        dlgS.ShowDialog(Me)
    End Sub

    Private Sub mnuApropos_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dlgA As New APropos()
        dlgA.ShowDialog(Me)
    End Sub

    Private Sub mnuAcheter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAcheter.Click
        ' Process.Start with a URL opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.vendor.example/" & Talbeno.GetRegLangue() & "/product/eir/")
    End Sub

    Private Sub mainForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The trial notice is shown whenever Talbeno.IsLicense is False.
        lblTrial.Visible = Not Talbeno.IsLicense
    End Sub

    ''' <summary>
    ''' One handler serves both link labels.
    ''' </summary>
    Private Sub lblCopyright_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblCopyright.LinkClicked, lblCopy.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub mnuAide2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAide2.Click
        System.Diagnostics.Process.Start("http://www.vendor.example/" & Talbeno.GetRegLangue() & "/product/eir/help.php")
    End Sub

    Private Sub mnuSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSupport.Click
        Dim dlgSu As New Support()
        dlgSu.ShowDialog(Me)
    End Sub


End Class
