''' <summary>
''' Callers get OK for yes, No for no, Yes for yes to all, Cancel for no to all.
''' </summary>
Public Class MsgBox

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' Appends the file name and " ?" to the label's resource text.
    ''' </summary>
    Public Sub New(ByVal sFileName As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        lblMsg.Text &= " " & sFileName & " ?"
    End Sub

#End Region

#Region " Dessin icône MsgBox "
    Private Sub pictIcon_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pictIcon.Paint
        e.Graphics.DrawIcon(System.Drawing.SystemIcons.Question, 0, 0)
    End Sub
#End Region

End Class
