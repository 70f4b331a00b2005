Imports System.Threading
Imports EIR

''' <summary>
''' The menu Aide's dialogs (Support, Enregistrer, À propos) and the licence check they rest on.
''' </summary>
Public Class DialogTests
    Implements IDisposable

    ''' <summary>
    ''' Read when the instance is built, before the constructor forces French, so Dispose can put
    ''' back the language the machine had; xUnit builds a new instance for each test, so this is
    ''' saved and restored around every test.
    ''' </summary>
    Private ReadOnly sLangueAvant As String = Talbeno.GetRegLangue()
    ''' <summary>
    ''' Dispose puts this culture back as well as the language, so a test that switches language
    ''' leaves the next one starting from French and the thread's original culture.
    ''' </summary>
    Private ReadOnly oCultureAvant As Globalization.CultureInfo = Thread.CurrentThread.CurrentUICulture

    Public Sub New()
        ' Every test starts from French, which is why the first expected texts below are French.
        Talbeno.SetRegLangue("fr")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Talbeno.SetRegLangue(sLangueAvant)
        Thread.CurrentThread.CurrentUICulture = oCultureAvant
    End Sub

    ''' <summary>
    ''' Makes each dialog as its menu entry does and shows it without ShowDialog.
    ''' </summary>
    Private Sub VerifTextes(ByVal sFermer As String, ByVal sLicence As String, ByVal sAnnuler As String, ByVal sAvertissement As String)
        ' The dialogs are built after the language is set, so their texts show the language active
        ' at construction; Show returns at once where ShowDialog would block, so the asserts can
        ' run, and Using disposes all three.
        Using dlgS As New Support(), dlgE As New Enregistrer(), dlgA As New APropos()
            dlgS.Show() : dlgE.Show() : dlgA.Show()
            Assert.Equal(sFermer, dlgS.btnFermer.Text)
            ' The support link has the same expected text in both languages.
            Assert.Equal("support@vendor.example", dlgS.lnkSupport.Text)
            Assert.Equal(sLicence, dlgE.lblLicence.Text)
            Assert.Equal(sAnnuler, dlgE.btnAnnuler.Text)
            Assert.Equal(sAvertissement, dlgA.gbAvertissement.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachDialogOpensInTheWindowsLanguage()
        Using frm As New mainForm()
            VerifTextes("Fermer", "Entrez votre numéro de licence :", "Annuler", "Avertissement")
            ' The second VerifTextes builds new dialogs after the click, so the English texts
            ' prove that dialogs opened later follow the switch.
            frm.mnuAnglais.PerformClick()
            VerifTextes("Close", "Enter your serial number:", "Cancel", "Warning")
        End Using
    End Sub

    <Fact>
    Public Sub EnregistrerMarksTheFirstShortBoxAndRegistersNothing()
        Using dlg As New Enregistrer()
            dlg.Show()
            Dim parts() As TextBox = {dlg.txtKey1, dlg.txtKey2, dlg.txtKey3, dlg.txtKey4, dlg.txtKey5, dlg.txtKey6}
            ' Lengths are 4, 4, 2, 4, 1, 4: boxes 3 and 5 are both short.
            Dim textes() As String = {"ABCD", "ABCD", "AB", "ABCD", "A", "ABCD"}
            For i As Integer = 0 To 5
                parts(i).Text = textes(i)
            Next
            dlg.btnValider.PerformClick()
            ' Only the third box, the first short one, gets the "Incomplet" mark; the fifth,
            ' though shorter, stays unmarked.
            Assert.Equal("Incomplet", dlg.ep.GetError(dlg.txtKey3))
            Assert.Equal("", dlg.ep.GetError(dlg.txtKey5))
            Assert.False(Talbeno.IsLicense)
            ' The refused key leaves no licence and keeps the dialog open.
            Assert.True(dlg.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' The keys are 22 characters, 24 letters outside the hexadecimal range, and 24 hexadecimal
    ''' characters; each one must be refused.
    ''' </summary>
    <Theory>
    <InlineData("0123456789ABCDEF012345")>
    <InlineData("GHIJKLMNOPQRSTUVWXYZGHIJ")>
    <InlineData("0123456789ABCDEF01234567")>
    Public Sub IsValidLicenseRefusesTheKey(ByVal sCle As String)
        Assert.False(Talbeno.IsValidLicense(sCle))
    End Sub

    <Fact>
    Public Sub AProposShowsAnEmptyLicenceBoxWhileUnlicensed()
        ' IsLicense is shared state that another test could have left set, so it is forced off
        ' first.
        Talbeno.IsLicense = False
        Using dlg As New APropos()
            dlg.Show()
            Assert.Equal("", dlg.txtLicence.Text)
            Assert.Equal("Easy Image Resizer", dlg.Label1.Text)
        End Using
    End Sub

End Class
