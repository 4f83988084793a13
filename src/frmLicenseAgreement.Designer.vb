Option Strict On
Option Explicit On 
Partial Class frmLicenseAgreement
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdDeclineLicenseAgreement As System.Windows.Forms.Button
    Friend WithEvents cmdAcceptLicenseAgreement As System.Windows.Forms.Button
    Friend WithEvents pnlLicenseAgreementButtons As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtLicenseAgreement As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmLicenseAgreement))
        Me.pnlLicenseAgreementButtons = New System.Windows.Forms.Panel
        Me.cmdDeclineLicenseAgreement = New System.Windows.Forms.Button
        Me.cmdAcceptLicenseAgreement = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtLicenseAgreement = New System.Windows.Forms.TextBox
        Me.pnlLicenseAgreementButtons.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlLicenseAgreementButtons
        '
        Me.pnlLicenseAgreementButtons.Controls.Add(Me.cmdDeclineLicenseAgreement)
        Me.pnlLicenseAgreementButtons.Controls.Add(Me.cmdAcceptLicenseAgreement)
        Me.pnlLicenseAgreementButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlLicenseAgreementButtons.Location = New System.Drawing.Point(0, 226)
        Me.pnlLicenseAgreementButtons.Name = "pnlLicenseAgreementButtons"
        Me.pnlLicenseAgreementButtons.Size = New System.Drawing.Size(292, 40)
        Me.pnlLicenseAgreementButtons.TabIndex = 0
        '
        'cmdDeclineLicenseAgreement
        '
        Me.cmdDeclineLicenseAgreement.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdDeclineLicenseAgreement.Location = New System.Drawing.Point(152, 8)
        Me.cmdDeclineLicenseAgreement.Name = "cmdDeclineLicenseAgreement"
        Me.cmdDeclineLicenseAgreement.TabIndex = 2
        Me.cmdDeclineLicenseAgreement.Text = "Decline"
        '
        'cmdAcceptLicenseAgreement
        '
        Me.cmdAcceptLicenseAgreement.Location = New System.Drawing.Point(64, 8)
        Me.cmdAcceptLicenseAgreement.Name = "cmdAcceptLicenseAgreement"
        Me.cmdAcceptLicenseAgreement.TabIndex = 1
        Me.cmdAcceptLicenseAgreement.Text = "Accept"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtLicenseAgreement)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.DockPadding.All = 4
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(292, 226)
        Me.Panel1.TabIndex = 1
        '
        'txtLicenseAgreement
        '
        Me.txtLicenseAgreement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLicenseAgreement.Location = New System.Drawing.Point(4, 4)
        Me.txtLicenseAgreement.Multiline = True
        Me.txtLicenseAgreement.Name = "txtLicenseAgreement"
        Me.txtLicenseAgreement.ReadOnly = True
        Me.txtLicenseAgreement.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtLicenseAgreement.Size = New System.Drawing.Size(284, 218)
        Me.txtLicenseAgreement.TabIndex = 0
        Me.txtLicenseAgreement.Text = ""
        '
        'frmLicenseAgreement
        '
        Me.AcceptButton = Me.cmdAcceptLicenseAgreement
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdDeclineLicenseAgreement
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlLicenseAgreementButtons)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLicenseAgreement"
        Me.Text = "License Agreement"
        Me.pnlLicenseAgreementButtons.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
