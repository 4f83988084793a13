<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWSUSTER_Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblProducts As System.Windows.Forms.Label
    Friend WithEvents clbProducts As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblClassifications As System.Windows.Forms.Label
    Friend WithEvents clbClassifications As System.Windows.Forms.CheckedListBox
    Friend WithEvents chkCurrent As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuperseded As System.Windows.Forms.CheckBox
    Friend WithEvents chkPreviousRevisions As System.Windows.Forms.CheckBox
    Friend WithEvents chkExpired As System.Windows.Forms.CheckBox
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents cmdAbout As System.Windows.Forms.Button
    Friend WithEvents lvUpdates As System.Windows.Forms.ListView
    Friend WithEvents colTitle As System.Windows.Forms.ColumnHeader
    Friend WithEvents colPublicationState As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSuperseded As System.Windows.Forms.ColumnHeader
    Friend WithEvents colLatestRevision As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblComputerTargetGroup As System.Windows.Forms.Label
    Friend WithEvents cboComputerTargetGroups As System.Windows.Forms.ComboBox
    Friend WithEvents cboApprovalAction As System.Windows.Forms.ComboBox
    Friend WithEvents cmdApprove As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblProducts = New System.Windows.Forms.Label
        Me.clbProducts = New System.Windows.Forms.CheckedListBox
        Me.lblClassifications = New System.Windows.Forms.Label
        Me.clbClassifications = New System.Windows.Forms.CheckedListBox
        Me.chkCurrent = New System.Windows.Forms.CheckBox
        Me.chkSuperseded = New System.Windows.Forms.CheckBox
        Me.chkPreviousRevisions = New System.Windows.Forms.CheckBox
        Me.chkExpired = New System.Windows.Forms.CheckBox
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.cmdAbout = New System.Windows.Forms.Button
        Me.lvUpdates = New System.Windows.Forms.ListView
        Me.colTitle = New System.Windows.Forms.ColumnHeader
        Me.colPublicationState = New System.Windows.Forms.ColumnHeader
        Me.colSuperseded = New System.Windows.Forms.ColumnHeader
        Me.colLatestRevision = New System.Windows.Forms.ColumnHeader
        Me.lblComputerTargetGroup = New System.Windows.Forms.Label
        Me.cboComputerTargetGroups = New System.Windows.Forms.ComboBox
        Me.cboApprovalAction = New System.Windows.Forms.ComboBox
        Me.cmdApprove = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblProducts
        '
        Me.lblProducts.Location = New System.Drawing.Point(12, 9)
        Me.lblProducts.Name = "lblProducts"
        Me.lblProducts.Size = New System.Drawing.Size(240, 16)
        Me.lblProducts.TabIndex = 0
        Me.lblProducts.Text = "Products"
        '
        'clbProducts
        '
        Me.clbProducts.CheckOnClick = True
        Me.clbProducts.DisplayMember = "Title"
        Me.clbProducts.Location = New System.Drawing.Point(12, 28)
        Me.clbProducts.Name = "clbProducts"
        Me.clbProducts.Size = New System.Drawing.Size(240, 124)
        Me.clbProducts.TabIndex = 1
        '
        'lblClassifications
        '
        Me.lblClassifications.Location = New System.Drawing.Point(264, 9)
        Me.lblClassifications.Name = "lblClassifications"
        Me.lblClassifications.Size = New System.Drawing.Size(240, 16)
        Me.lblClassifications.TabIndex = 2
        Me.lblClassifications.Text = "Classifications"
        '
        'clbClassifications
        '
        Me.clbClassifications.CheckOnClick = True
        Me.clbClassifications.DisplayMember = "Title"
        Me.clbClassifications.Location = New System.Drawing.Point(264, 28)
        Me.clbClassifications.Name = "clbClassifications"
        Me.clbClassifications.Size = New System.Drawing.Size(240, 124)
        Me.clbClassifications.TabIndex = 3
        '
        'chkCurrent
        '
        Me.chkCurrent.Location = New System.Drawing.Point(516, 28)
        Me.chkCurrent.Name = "chkCurrent"
        Me.chkCurrent.Size = New System.Drawing.Size(140, 20)
        Me.chkCurrent.TabIndex = 4
        Me.chkCurrent.Text = "Current"
        '
        'chkSuperseded
        '
        Me.chkSuperseded.Location = New System.Drawing.Point(516, 52)
        Me.chkSuperseded.Name = "chkSuperseded"
        Me.chkSuperseded.Size = New System.Drawing.Size(140, 20)
        Me.chkSuperseded.TabIndex = 5
        Me.chkSuperseded.Text = "Superseded"
        '
        'chkPreviousRevisions
        '
        Me.chkPreviousRevisions.Location = New System.Drawing.Point(516, 76)
        Me.chkPreviousRevisions.Name = "chkPreviousRevisions"
        Me.chkPreviousRevisions.Size = New System.Drawing.Size(140, 20)
        Me.chkPreviousRevisions.TabIndex = 6
        Me.chkPreviousRevisions.Text = "Previous revisions"
        '
        'chkExpired
        '
        Me.chkExpired.Location = New System.Drawing.Point(516, 100)
        Me.chkExpired.Name = "chkExpired"
        Me.chkExpired.Size = New System.Drawing.Size(140, 20)
        Me.chkExpired.TabIndex = 7
        Me.chkExpired.Text = "Expired"
        '
        'cmdSearch
        '
        Me.cmdSearch.Location = New System.Drawing.Point(516, 128)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(80, 24)
        Me.cmdSearch.TabIndex = 8
        Me.cmdSearch.Text = "Search"
        '
        'cmdAbout
        '
        Me.cmdAbout.Location = New System.Drawing.Point(668, 9)
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(80, 24)
        Me.cmdAbout.TabIndex = 9
        Me.cmdAbout.Text = "About"
        '
        'lvUpdates
        '
        Me.lvUpdates.CheckBoxes = True
        Me.lvUpdates.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colTitle, Me.colPublicationState, Me.colSuperseded, Me.colLatestRevision})
        Me.lvUpdates.FullRowSelect = True
        Me.lvUpdates.Location = New System.Drawing.Point(12, 164)
        Me.lvUpdates.Name = "lvUpdates"
        Me.lvUpdates.Size = New System.Drawing.Size(736, 296)
        Me.lvUpdates.TabIndex = 10
        Me.lvUpdates.View = System.Windows.Forms.View.Details
        '
        'colTitle
        '
        Me.colTitle.Text = "Title"
        Me.colTitle.Width = 420
        '
        'colPublicationState
        '
        Me.colPublicationState.Text = "State"
        Me.colPublicationState.Width = 100
        '
        'colSuperseded
        '
        Me.colSuperseded.Text = "Superseded"
        Me.colSuperseded.Width = 90
        '
        'colLatestRevision
        '
        Me.colLatestRevision.Text = "Latest revision"
        Me.colLatestRevision.Width = 100
        '
        'lblComputerTargetGroup
        '
        Me.lblComputerTargetGroup.Location = New System.Drawing.Point(12, 475)
        Me.lblComputerTargetGroup.Name = "lblComputerTargetGroup"
        Me.lblComputerTargetGroup.Size = New System.Drawing.Size(96, 16)
        Me.lblComputerTargetGroup.TabIndex = 11
        Me.lblComputerTargetGroup.Text = "Computer group"
        '
        'cboComputerTargetGroups
        '
        Me.cboComputerTargetGroups.DisplayMember = "Name"
        Me.cboComputerTargetGroups.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboComputerTargetGroups.Location = New System.Drawing.Point(112, 472)
        Me.cboComputerTargetGroups.Name = "cboComputerTargetGroups"
        Me.cboComputerTargetGroups.Size = New System.Drawing.Size(200, 21)
        Me.cboComputerTargetGroups.TabIndex = 12
        '
        'cboApprovalAction
        '
        Me.cboApprovalAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboApprovalAction.Location = New System.Drawing.Point(324, 472)
        Me.cboApprovalAction.Name = "cboApprovalAction"
        Me.cboApprovalAction.Size = New System.Drawing.Size(120, 21)
        Me.cboApprovalAction.TabIndex = 13
        '
        'cmdApprove
        '
        Me.cmdApprove.Location = New System.Drawing.Point(456, 471)
        Me.cmdApprove.Name = "cmdApprove"
        Me.cmdApprove.Size = New System.Drawing.Size(80, 24)
        Me.cmdApprove.TabIndex = 14
        Me.cmdApprove.Text = "Approve"
        '
        'frmWSUSTER_Main
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(760, 506)
        Me.Controls.Add(Me.cmdApprove)
        Me.Controls.Add(Me.cboApprovalAction)
        Me.Controls.Add(Me.cboComputerTargetGroups)
        Me.Controls.Add(Me.lblComputerTargetGroup)
        Me.Controls.Add(Me.lvUpdates)
        Me.Controls.Add(Me.cmdAbout)
        Me.Controls.Add(Me.cmdSearch)
        Me.Controls.Add(Me.chkExpired)
        Me.Controls.Add(Me.chkPreviousRevisions)
        Me.Controls.Add(Me.chkSuperseded)
        Me.Controls.Add(Me.chkCurrent)
        Me.Controls.Add(Me.clbClassifications)
        Me.Controls.Add(Me.lblClassifications)
        Me.Controls.Add(Me.clbProducts)
        Me.Controls.Add(Me.lblProducts)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmWSUSTER_Main"
        Me.Text = "WSUSTER Update Approval Tool"
        Me.ResumeLayout(False)

    End Sub

End Class
