Imports System.Drawing.Imaging
Imports EIR

''' <summary>
''' The resize job, through the main window's own controls, on pictures made in a temporary folder.
''' </summary>
Public Class ResizeTests
    Implements IDisposable

    Private ReadOnly sLangueAvant As String = Talbeno.GetRegLangue()
    ''' <summary>
    ''' A new folder name per instance, from a Guid in "N" form, so tests never share pictures;
    ''' Dispose deletes it with its contents.
    ''' </summary>
    Private ReadOnly sDossier As String = Path.Combine(Path.GetTempPath(), "eir-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly frm As mainForm

    Public Sub New()
        Talbeno.SetRegLangue("fr")
        Directory.CreateDirectory(sDossier)
        ' The window is made after French is set, so its texts and list columns are the French
        ' ones.
        frm = New mainForm()
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The window goes first, then the folder with everything the job wrote, then the saved
        ' language.
        frm.Dispose()
        Directory.Delete(sDossier, True)
        Talbeno.SetRegLangue(sLangueAvant)
    End Sub

    Private Sub FaireImage(ByVal sNom As String, ByVal iLargeur As Integer, ByVal iHauteur As Integer, ByVal fmt As ImageFormat)
        ' A blank bitmap is enough: only the size and file format are checked later.
        Using bmp As New Bitmap(iLargeur, iHauteur)
            bmp.Save(Path.Combine(sDossier, sNom), fmt)
        End Using
    End Sub

    ''' <summary>
    ''' Only these three boxes change; the proportion, format and naming controls stay as the test
    ''' left them.
    ''' </summary>
    Private Sub Ajouter(ByVal sLargeur As String, ByVal sHauteur As String, ByVal sSortie As String)
        frm.txtLargeur.Text = sLargeur
        frm.txtHauteur.Text = sHauteur
        frm.txtOutDirectory.Text = sSortie
        frm.btnAjouter.PerformClick()
    End Sub

    Private Sub VerifImage(ByVal sFichier As String, ByVal oTaille As Size, ByVal fmt As ImageFormat)
        ' Image.FromFile keeps the file locked until disposal; Using releases it so Dispose can
        ' delete the folder.
        Using img As Image = Image.FromFile(sFichier)
            Assert.Equal(oTaille, img.Size)
            Assert.Equal(fmt.Guid, img.RawFormat.Guid)
        End Using
    End Sub

    <Fact>
    Public Sub AjouterAddsARowAndRefusesAWrongBoxWithItsMark()
        Ajouter("120", "80", "out")
        Assert.Equal(1, frm.lstFormat.Items.Count)
        Dim row As ListViewItem = frm.lstFormat.Items(0)
        ' Width, height, two values this test never sets, the default JPEG format, then the output
        ' folder.
        Assert.Equal(New String() {"120", "80", "80", "72", "JPEG", "out"},
                     row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray())

        ' A zero height is refused, no row is added, and only the height box is marked.
        Ajouter("120", "0", "out")
        Assert.Equal(1, frm.lstFormat.Items.Count)
        Assert.Equal("", frm.ep.GetError(frm.txtLargeur))
        Assert.NotEqual("", frm.ep.GetError(frm.txtHauteur))

        Ajouter("120", "80", " ")
        Assert.NotEqual("", frm.ep.GetError(frm.txtOutDirectory))

        frm.chkNom.Checked = True
        ' With renaming on and txtNom empty, the row is refused.
        Ajouter("120", "80", "out")
        Assert.NotEqual("", frm.ep.GetError(frm.txtNom))
        Assert.Equal(1, frm.lstFormat.Items.Count)
    End Sub

    <Fact>
    Public Sub SupprimerRemovesTheSelectedRowAndSupprimerToutAll()
        Ajouter("10", "10", "un")
        Ajouter("20", "20", "deux")
        frm.lstFormat.Items(0).Selected = True
        frm.btnSupprimer.PerformClick()
        Assert.Equal(1, frm.lstFormat.Items.Count)
        Assert.Equal("deux", frm.lstFormat.Items(0).SubItems(5).Text)

        frm.btnSupprimerTout.PerformClick()
        Assert.Equal(0, frm.lstFormat.Items.Count)
    End Sub

    <Fact>
    Public Sub ValiderWritesEachPictureAtEachRowsSizeTypeAndName()
        ' The sizes are 200 by 100 (ratio 2) and 100 by 200 (ratio 0.5), so by-height and by-width
        ' results differ per picture.
        FaireImage("a.png", 200, 100, ImageFormat.Png)
        FaireImage("b.jpg", 100, 200, ImageFormat.Jpeg)
        ' A file that is not a picture must be skipped, which the count of two renamed files
        ' checks.
        File.WriteAllText(Path.Combine(sDossier, "notes.txt"), "pas une image")
        Dim sRenommes As String = Path.Combine(sDossier, "renommes")
        frm.txtInPath.Text = sDossier

        ' By height: the width follows each picture's ratio.
        frm.chkProportion.Checked = True
        frm.cmbProportion.SelectedIndex = 0
        Assert.False(frm.txtLargeur.Enabled)
        ' No format chosen yet, so this row writes JPEG: height 50 gives a 100 by 50 and b 25 by
        ' 50.
        Ajouter("", "50", "h")

        ' By width, as PNG.
        frm.cmbProportion.SelectedIndex = 1
        Assert.False(frm.txtHauteur.Enabled)
        frm.cmbFormat.Text = "PNG"
        ' Width 40 gives a 40 by 20 and b 40 by 80.
        Ajouter("40", "", "w")

        ' A fixed size, as BMP, renamed img5, img6... into a full path.
        frm.chkProportion.Checked = False
        frm.cmbFormat.Text = "BMP"
        frm.chkNom.Checked = True
        frm.txtNom.Text = "img"
        frm.txtIndice.Value = 5
        ' Renaming counts up from txtIndice, one number per picture, giving img5 and img6.
        Ajouter("30", "20", sRenommes)
        Assert.Equal(3, frm.lstFormat.Items.Count)

        frm.btnValider.PerformClick()

        ' Relative output names such as "h" and "w" land under the source folder, while sRenommes,
        ' a full path, is used as given.
        VerifImage(Path.Combine(sDossier, "h/a.jpg"), New Size(100, 50), ImageFormat.Jpeg)
        VerifImage(Path.Combine(sDossier, "h/b.jpg"), New Size(25, 50), ImageFormat.Jpeg)
        VerifImage(Path.Combine(sDossier, "w/a.png"), New Size(40, 20), ImageFormat.Png)
        VerifImage(Path.Combine(sDossier, "w/b.png"), New Size(40, 80), ImageFormat.Png)
        VerifImage(Path.Combine(sRenommes, "img5.bmp"), New Size(30, 20), ImageFormat.Bmp)
        VerifImage(Path.Combine(sRenommes, "img6.bmp"), New Size(30, 20), ImageFormat.Bmp)
        Assert.Equal(2, Directory.GetFiles(sRenommes).Length)
        ' The source picture is left unchanged.
        VerifImage(Path.Combine(sDossier, "a.png"), New Size(200, 100), ImageFormat.Png)
        ' The progress bar ends at 6: three rows times two pictures.
        Assert.Equal(6, frm.pbImage.Value)
        ' Once the job is done, Valider is enabled again and Annuler is disabled.
        Assert.True(frm.btnValider.Enabled)
        Assert.False(frm.btnAnnuler.Enabled)
    End Sub

    <Fact>
    Public Sub ValiderWithAnEmptyListIsRefused()
        FaireImage("a.png", 20, 10, ImageFormat.Png)
        frm.txtInPath.Text = sDossier
        frm.btnValider.PerformClick()
        ' A picture is present but the list is empty, so the list gets the error mark.
        Assert.NotEqual("", frm.ep.GetError(frm.lstFormat))
        ' Nothing was written: the folder still holds only a.png.
        Assert.Single(Directory.GetFileSystemEntries(sDossier))
    End Sub

End Class
