''' <summary>
''' Drives the main window and the licence dialog through their own controls, as a user would, and
''' checks the result in the data file or the dialog result.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub MainWindowApprovesTheCheckedUpdatesForTheChosenGroup()
        Dim path As String = WriteDataFile()
        Using main As New frmWSUSTER_Main()
            main.Show()
            ' Item 0 is Windows, so the current search lists A (2), B and C and leaves out E,
            ' which is Office.
            main.clbProducts.SetItemChecked(0, True)
            main.chkCurrent.Checked = True
            main.cmdSearch.PerformClick()
            Assert.Equal({"A (2)", "B", "C"}, main.lvUpdates.Items.Cast(Of ListViewItem)().Select(Function(row) row.Text))

            main.lvUpdates.Items(0).Checked = True
            main.lvUpdates.Items(2).Checked = True
            ' Index 1 is Workstations, the second group in the data file.
            main.cboComputerTargetGroups.SelectedIndex = 1
            ' A (2) and C are both approved with the default Install.
            main.cmdApprove.PerformClick()
            ' NotApproved takes C's approval back.
            main.lvUpdates.Items(0).Checked = False
            main.cboApprovalAction.SelectedIndex = 1
            main.cmdApprove.PerformClick()
        End Using
        ' Each Approve saves the data file, so reading it back shows what the window did.
        Dim approvals = XDocument.Load(path).Descendants("approval").Select(Function(approval) approval.Parent.@title & ":" & approval.@group & ":" & approval.@action)
        Assert.Equal({"A (2):Workstations:Install", "C:Workstations:NotApproved"}, approvals)
    End Sub

    ' Accept (Enter) lets the start go on; Decline (Escape) reports No, which ends it.
    <Theory>
    <InlineData(True, DialogResult.Yes)>
    <InlineData(False, DialogResult.No)>
    Public Sub LicenceAgreementReportsTheAnswer(ByVal accept As Boolean, ByVal expected As DialogResult)
        Using licence As New frmLicenseAgreement()
            ' Shown fires once the dialog is up, so the click ends ShowDialog with that button's
            ' result.
            AddHandler licence.Shown, Sub() Call If(accept, licence.AcceptButton, licence.CancelButton).PerformClick()
            Assert.Equal(expected, licence.ShowDialog())
        End Using
    End Sub

End Class
