''' <summary>
''' An About dialog: the OK button closes it with an OK result, and clicking the link launches
''' whatever text the link label shows.
''' </summary>
Public Class frmAbout
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Setting the result first lets a caller using ShowDialog see OK.
        Me.DialogResult = DialogResult.OK

        Me.Close()
    End Sub

    Private Sub linkHomepage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkHomepage.LinkClicked
        ' The displayed text itself is the launch target.
        System.Diagnostics.Process.Start(linkHomepage.Text)
    End Sub
End Class
