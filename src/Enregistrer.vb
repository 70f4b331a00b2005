' Collects a license key typed as six four-character groups and registers it. Each key box moves
' focus on with a Tab keystroke once it holds four non-blank characters, so typing flows from box
' to box. Validation first checks all six group lengths. The trimmed groups are then joined and
' passed to Talbeno for checking and storing, with messages chosen by the language value Talbeno
' returns.
Partial Public Class Enregistrer
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnuler.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shared by all six key boxes. Trim means spaces don't count toward the four, and a fifth
    ''' character in the same box gives length 5, so Tab is not sent again.
    ''' </summary>
    Private Sub txtKey1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKey1.TextChanged, txtKey2.TextChanged, txtKey3.TextChanged, txtKey4.TextChanged, txtKey5.TextChanged, txtKey6.TextChanged
        Dim txt As System.Windows.Forms.TextBox = CType(sender, TextBox)
        If Len(txt.Text.Trim) = 4 Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub btnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValider.Click
        If Not VerifForm() Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' Every group has passed VerifForm, so joining ABCD, EFGH and four more groups gives
        ' exactly 24 characters with no separators.
        Dim Licence As String = txtKey1.Text.Trim + txtKey2.Text.Trim + txtKey3.Text.Trim + txtKey4.Text.Trim + txtKey5.Text.Trim + txtKey6.Text.Trim
        If Talbeno.IsValidLicense(Licence) Then
            Talbeno.SetRegLicense(Licence)
            Talbeno.IsLicense = True
            Dim lang As String = Talbeno.GetRegLangue()
            ' Any language value other than "fr", including an empty one, falls through to the
            ' English text.
            If lang = "fr" Then
                MessageBox.Show("Merci d'avoir choisie Easy Image resizer.", "Licence", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Thank you for choosing Easy Image resizer.", "License", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Me.Close()
        Else
            Dim lang As String = Talbeno.GetRegLangue()
            If lang = "fr" Then
                MessageBox.Show("Numéro de licence invalide.", "Licence", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Invalid serial number.", "License", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Stops at the first group whose trimmed length isn't 4 and marks only that box, so the user
    ''' fixes the groups in order.
    ''' </summary>
    Private Function VerifForm() As Boolean
        Dim retour As Boolean = True
        Me.ep.Dispose()
        If Len(txtKey1.Text.Trim()) <> 4 Then
            ep.SetError(Me.txtKey1, "Incomplet")
            Return False
        End If
        If Len(txtKey2.Text.Trim()) <> 4 Then
            ep.SetError(Me.txtKey2, "Incomplet")
            Return False
        End If
        If Len(txtKey3.Text.Trim()) <> 4 Then
            ep.SetError(Me.txtKey3, "Incomplet")
            Return False
        End If
        If Len(txtKey4.Text.Trim()) <> 4 Then
            ep.SetError(Me.txtKey4, "Incomplet")
            Return False
        End If
        If Len(txtKey5.Text.Trim()) <> 4 Then
            ep.SetError(Me.txtKey5, "Incomplet")
            Return False
        End If
        If Len(txtKey6.Text.Trim()) <> 4 Then
            ep.SetError(Me.txtKey6, "Incomplet")
            Return False
        End If

        Return retour
    End Function

    Private Sub lblObtenirLicence_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblObtenirLicence.LinkClicked
        ' The page path is built from the stored language code, so this link follows the same
        ' setting as the messages.
        System.Diagnostics.Process.Start("http://www.imagetools.example/" & Talbeno.GetRegLangue() & "/product/eir/")
    End Sub
End Class
