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

    Private Sub mnuApropos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuApropos.Click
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


    ' Set by btnAnnuler: the run stops after the picture in hand.
    Private bAnnuler As Boolean

    Private Sub btnInPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInPath.Click
        If objFolder.ShowDialog(Me) = DialogResult.OK Then
            txtInPath.Text = objFolder.SelectedPath
        End If
    End Sub

    Private Sub tbQualite_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbQualite.ValueChanged
        lblQualiteInt.Text = tbQualite.Value.ToString()
    End Sub

    ''' <summary>
    ''' True when the side (0 Hauteur, 1 Largeur, as in cmbProportion) is typed: always without
    ''' proportions, else only the chosen side; the other follows each picture's ratio.
    ''' </summary>
    Private Function SaisieCote(ByVal iCote As Integer) As Boolean
        Return Not chkProportion.Checked OrElse cmbProportion.SelectedIndex = iCote
    End Function

    Private Sub chkProportion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProportion.CheckedChanged, cmbProportion.SelectedIndexChanged
        cmbProportion.Enabled = chkProportion.Checked
        txtHauteur.Enabled = SaisieCote(0)
        txtLargeur.Enabled = SaisieCote(1)
    End Sub

    Private Sub chkNom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNom.CheckedChanged
        pnlFichier.Enabled = chkNom.Checked
    End Sub

    ''' <summary>
    ''' Any language other than "fr" gets the English text, as in Enregistrer.
    ''' </summary>
    Private Function Texte(ByVal sFr As String, ByVal sEn As String) As String
        Return IIf(Talbeno.GetRegLangue() = "fr", sFr, sEn)
    End Function

    Private Function VerifEntier(ByVal txt As TextBox) As Boolean
        Dim iValeur As Integer
        If Not Integer.TryParse(txt.Text.Trim(), iValeur) OrElse iValeur <= 0 Then
            ep.SetError(txt, Texte("Nombre entier supérieur à 0", "Whole number above 0"))
            Return False
        End If
        Return True
    End Function

    Private Function VerifRempli(ByVal txt As TextBox) As Boolean
        If txt.Text.Trim() = "" Then
            ep.SetError(txt, Texte("Obligatoire", "Required"))
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Checks the boxes in order and marks only the first one that is wrong.
    ''' </summary>
    Private Function VerifFormat() As Boolean
        ep.Clear()
        If SaisieCote(1) AndAlso Not VerifEntier(txtLargeur) Then Return False
        If SaisieCote(0) AndAlso Not VerifEntier(txtHauteur) Then Return False
        If Not VerifEntier(txtResolution) Then Return False
        If Not VerifRempli(txtOutDirectory) Then Return False
        If chkNom.Checked AndAlso Not VerifRempli(txtNom) Then Return False
        Return True
    End Function

    ''' <summary>
    ''' A side left empty in the row follows each picture's ratio; the Tag holds the new name and
    ''' the first number while chkNom is checked.
    ''' </summary>
    Private Sub btnAjouter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAjouter.Click
        If Not VerifFormat() Then
            Exit Sub
        End If
        Dim lvi As New ListViewItem(If(SaisieCote(1), CInt(txtLargeur.Text).ToString(), ""))
        lvi.SubItems.Add(If(SaisieCote(0), CInt(txtHauteur.Text).ToString(), ""))
        lvi.SubItems.Add(tbQualite.Value.ToString())
        lvi.SubItems.Add(CInt(txtResolution.Text).ToString())
        lvi.SubItems.Add(cmbFormat.Text)
        lvi.SubItems.Add(txtOutDirectory.Text.Trim())
        If chkNom.Checked Then
            lvi.Tag = New Object() {txtNom.Text.Trim(), CInt(txtIndice.Value)}
        End If
        lstFormat.Items.Add(lvi)
    End Sub

    Private Sub btnSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupprimer.Click
        If lstFormat.SelectedItems.Count > 0 Then
            lstFormat.Items.Remove(lstFormat.SelectedItems(0))
        End If
    End Sub

    Private Sub btnSupprimerTout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupprimerTout.Click
        lstFormat.Items.Clear()
    End Sub

    Private Sub btnAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnuler.Click
        bAnnuler = True
    End Sub

    Private Sub SetEnCours(ByVal bEnCours As Boolean)
        For Each ctl As Control In New Control() {btnInPath, gbImage, gbFichier, lstFormat, btnAjouter, btnSupprimer, btnSupprimerTout, btnValider, btnQuitter}
            ctl.Enabled = Not bEnCours
        Next
        mnuQuitter.Enabled = Not bEnCours
        btnAnnuler.Enabled = bEnCours
    End Sub

    Private Sub btnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValider.Click
        ep.Clear()
        If txtInPath.Text = "" Then
            ep.SetError(txtInPath, Texte("Choisissez le dossier des images", "Choose the folder of pictures"))
            Exit Sub
        End If
        If lstFormat.Items.Count = 0 Then
            ep.SetError(lstFormat, Texte("Ajoutez au moins un format", "Add at least one format"))
            Exit Sub
        End If

        Dim sSource As String = Path.GetFullPath(txtInPath.Text)
        Dim sImages As New ArrayList
        For Each sFichier As String In Directory.GetFiles(sSource)
            Select Case LCase(Path.GetExtension(sFichier))
                Case ".jpg", ".jpeg", ".png", ".gif", ".bmp", ".tif", ".tiff"
                    sImages.Add(sFichier)
            End Select
        Next
        sImages.Sort()

        ' Each renaming row counts from its own first number.
        Dim iNumeros(lstFormat.Items.Count - 1) As Integer
        For i As Integer = 0 To lstFormat.Items.Count - 1
            If lstFormat.Items(i).Tag IsNot Nothing Then iNumeros(i) = lstFormat.Items(i).Tag(1)
        Next
        Dim eTous As DialogResult = DialogResult.None
        pbImage.Value = 0
        pbImage.Maximum = Math.Max(1, sImages.Count * lstFormat.Items.Count)
        bAnnuler = False
        SetEnCours(True)
        Try
            For Each sFichier As String In sImages
                If bAnnuler Then Exit For
                Using imgSource As Image = Image.FromFile(sFichier)
                    pbPreview.Image = imgSource
                    For i As Integer = 0 To lstFormat.Items.Count - 1
                        Dim row As ListViewItem = lstFormat.Items(i)
                        Dim sNom As String = Path.GetFileNameWithoutExtension(sFichier)
                        If row.Tag IsNot Nothing Then
                            sNom = row.Tag(0) & iNumeros(i)
                            iNumeros(i) += 1
                        End If
                        ' A folder name is taken under the source folder, a full path as it is.
                        Dim sDossier As String = Path.Combine(sSource, row.SubItems(5).Text)
                        Directory.CreateDirectory(sDossier)
                        Dim sSortie As String = Path.GetFullPath(Path.Combine(sDossier, sNom & Extension(row.SubItems(4).Text)))
                        If Remplacer(sSortie, sImages, eTous) Then
                            Redimensionner(imgSource, row, sSortie)
                        End If
                        pbImage.PerformStep()
                        Application.DoEvents()
                    Next
                    pbPreview.Image = Nothing
                End Using
            Next
        Finally
            SetEnCours(False)
        End Try
    End Sub

    ''' <summary>
    ''' Whether to write sSortie: a source picture never; a new file always; an existing one as
    ''' MsgBox answers, or as its last "for all" answer kept in eTous.
    ''' </summary>
    Private Function Remplacer(ByVal sSortie As String, ByVal sImages As ArrayList, ByRef eTous As DialogResult) As Boolean
        If sImages.Contains(sSortie) Then Return False
        If Not File.Exists(sSortie) Then Return True
        Dim eChoix As DialogResult = eTous
        If eChoix = DialogResult.None Then
            Dim dlgM As New MsgBox(Path.GetFileName(sSortie))
            eChoix = dlgM.ShowDialog(Me)
            If eChoix = DialogResult.Yes OrElse eChoix = DialogResult.Cancel Then eTous = eChoix
        End If
        Return eChoix = DialogResult.OK OrElse eChoix = DialogResult.Yes
    End Function

    Private Function Extension(ByVal sType As String) As String
        Select Case sType
            Case "JPEG" : Return ".jpg"
            Case "TIFF" : Return ".tif"
            Case Else : Return "." & LCase(sType)
        End Select
    End Function

    Private Sub Redimensionner(ByVal imgSource As Image, ByVal row As ListViewItem, ByVal sSortie As String)
        Dim iLargeur As Integer = Val(row.SubItems(0).Text)
        Dim iHauteur As Integer = Val(row.SubItems(1).Text)
        If iLargeur = 0 Then iLargeur = Math.Max(1, CInt(imgSource.Width * iHauteur / imgSource.Height))
        If iHauteur = 0 Then iHauteur = Math.Max(1, CInt(imgSource.Height * iLargeur / imgSource.Width))
        Dim iResolution As Integer = CInt(row.SubItems(3).Text)

        Using bmp As New Bitmap(iLargeur, iHauteur)
            bmp.SetResolution(iResolution, iResolution)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(imgSource, 0, 0, iLargeur, iHauteur)
            End Using
            Select Case row.SubItems(4).Text
                Case "JPEG"
                    Dim params As New Imaging.EncoderParameters(1)
                    params.Param(0) = New Imaging.EncoderParameter(Imaging.Encoder.Quality, CLng(row.SubItems(2).Text))
                    For Each codec As Imaging.ImageCodecInfo In Imaging.ImageCodecInfo.GetImageEncoders()
                        If codec.FormatID = Imaging.ImageFormat.Jpeg.Guid Then bmp.Save(sSortie, codec, params)
                    Next
                Case "PNG" : bmp.Save(sSortie, Imaging.ImageFormat.Png)
                Case "GIF" : bmp.Save(sSortie, Imaging.ImageFormat.Gif)
                Case "BMP" : bmp.Save(sSortie, Imaging.ImageFormat.Bmp)
                Case "TIFF" : bmp.Save(sSortie, Imaging.ImageFormat.Tiff)
            End Select
        End Using
    End Sub

End Class
