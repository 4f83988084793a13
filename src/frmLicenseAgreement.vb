' Modal license dialog where the accept and decline buttons set DialogResult to Yes or No and
' close the form, so the caller reads the user's choice from the dialog's result.
Option Strict On
Option Explicit On 
Public Class frmLicenseAgreement
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'Required by the Windows Form Designer
        InitializeComponent()

    End Sub

    Private Sub cmdAcceptLicenseAgreement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcceptLicenseAgreement.Click
        Me.DialogResult = DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub cmdDeclineLicenseAgreement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeclineLicenseAgreement.Click
        Me.DialogResult = DialogResult.No
        Me.Close()
    End Sub


End Class
