''' <summary>
''' Dialog that closes on its button and, when Talbeno reports a license, shows the registered key
''' broken into spaced groups of four characters.
''' </summary>
Public Class APropos

    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
    Me.Close()
  End Sub

  Private Sub APropos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    If Talbeno.IsLicense Then
      Dim s As String = Talbeno.GetRegLicense()
      ' Each insert shifts later text, so offsets 4, 10, 16, 22 and 28 add two spaces after every
      ' four original characters; the key needs at least 20 characters or Insert throws.
      s = s.Insert(4, "  ")
      s = s.Insert(10, "  ")
      s = s.Insert(16, "  ")
      s = s.Insert(22, "  ")
      s = s.Insert(28, "  ")
      Me.txtLicence.Text = s
    End If

  End Sub
End Class
