Imports EIR

''' <summary>
''' The main window: made from its resources, its menus Fichier and Langue.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' Saved before the constructor forces French and written back in Dispose, so the registry ends
    ''' each test as it began.
    ''' </summary>
    Private ReadOnly sLangueAvant As String = Talbeno.GetRegLangue()

    Public Sub New()
        Talbeno.SetRegLangue("fr")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Talbeno.SetRegLangue(sLangueAvant)
    End Sub

    <Fact>
    Public Sub OpensInFrenchWithSixColumnsAndTheTrialNotice()
        Using frm As New mainForm()
            frm.Show()
            Assert.True(frm.mnuFrancais.Checked)
            ' Six columns, from "Largeur" at index 0 to "Dossier" at index 5; ResizeTests reads
            ' the output folder from index 5.
            Assert.Equal(6, frm.lstFormat.Columns.Count)
            Assert.Equal("Largeur", frm.lstFormat.Columns(0).Text)
            Assert.Equal("Dossier", frm.lstFormat.Columns(5).Text)
            Assert.Equal("Dossier source :", frm.lblInPath.Text)
            ' Order matters: index 0 is by height and index 1 by width, which ResizeTests uses
            ' through SelectedIndex.
            Assert.Equal(New Object() {"Hauteur", "Largeur"}, frm.cmbProportion.Items.Cast(Of Object)().ToArray())
            Assert.Equal(5, frm.cmbFormat.Items.Count)
            Assert.False(Talbeno.IsLicense)
            ' While unlicensed the trial notice is shown.
            Assert.True(frm.lblTrial.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LangueSwitchesTheTextsAndSavesTheChoice()
        Using frm As New mainForm()
            ' One click retranslates the window already open and writes "en" to the registry;
            ' clicking French writes "fr" back.
            frm.mnuAnglais.PerformClick()
            Assert.Equal("Source folder:", frm.lblInPath.Text)
            Assert.Equal("Width", frm.lstFormat.Columns(0).Text)
            Assert.Equal("&File", frm.mnuFichier.Text)
            Assert.True(frm.mnuAnglais.Checked)
            Assert.Equal("en", Talbeno.GetRegLangue())

            frm.mnuFrancais.PerformClick()
            Assert.Equal("Dossier source :", frm.lblInPath.Text)
            Assert.True(frm.mnuFrancais.Checked)
            Assert.Equal("fr", Talbeno.GetRegLangue())
        End Using
    End Sub

    <Fact>
    Public Sub QuitterClosesTheWindow()
        ' No Using: Quitter must dispose the form itself, which IsDisposed then checks.
        Dim frm As New mainForm()
        frm.Show()
        frm.mnuQuitter.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

End Class
