''' <summary>
''' Support window: link labels open the web address or compose a mail through OpenEmail, which
''' builds a mailto URL from the clicked label's text and a fixed subject.
''' </summary>
Public Class Support

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    Public Sub OpenEmail(ByVal sMailTo As String, Optional ByVal sSubject As String = "", Optional ByVal sBody As String = "")
        Dim sMAILTOURL As String = sMailTo

        ' The prefix check ignores case, so "MAILTO:a@b" stays as is while "a@b" becomes
        ' "mailto:a@b".
        If LCase(Microsoft.VisualBasic.Left(sMAILTOURL, 7)) <> "mailto:" Then
            sMAILTOURL = "mailto:" & sMAILTOURL
        End If

        If Not sSubject = "" Then
            sMAILTOURL = sMAILTOURL & "?subject=" & sSubject
        End If

        If Not sBody = "" Then
            ' The separator depends on whether a subject was added, e.g. subject "S" and body "B"
            ' give "mailto:a@b?subject=S&body=B".
            sMAILTOURL = sMAILTOURL & IIf(sSubject = "", "?", "&") & "body=" & sBody
        End If

        Try
            ' Any launch exception is shown in a message box instead of propagating.
            Process.Start(sMAILTOURL)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub lnkWeb_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWeb.LinkClicked
        ' There is no Try here, so a launch failure propagates from the handler.
        Process.Start(lnkWeb.Text)
    End Sub

    Private Sub lnkSupport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSupport.LinkClicked
        ' The empty body leaves out the body parameter, giving "mailto:<label text>?subject=…".
        OpenEmail(lnkSupport.Text, "Easy Image Resizer", "")
    End Sub

    Private Sub lnkContact_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkContact.LinkClicked
        OpenEmail(lnkContact.Text, "Easy Image Resizer", "")
    End Sub

End Class
