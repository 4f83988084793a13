Imports Microsoft.UpdateServices.Administration

''' <summary>
''' Main window: the server's products, classifications and computer target groups fill its lists at
''' load, a search fills the update list, and each checked row is approved for the chosen group.
''' </summary>
Public Class frmWSUSTER_Main

    ''' <summary>
    ''' Each list is filled from its own server call, so one failed call leaves only that list
    ''' empty.
    ''' </summary>
    Private Sub frmWSUSTER_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A function that returns Nothing has already reported why, and its list stays empty.
        AddItems(clbProducts.Items, GetProducts())
        AddItems(clbClassifications.Items, GetClassifications())
        AddItems(cboComputerTargetGroups.Items, GetComputerTargetGroups())
        ' The first group is preselected so that Approve has a target without a choice; with no
        ' groups the selection stays empty.
        If cboComputerTargetGroups.Items.Count > 0 Then cboComputerTargetGroups.SelectedIndex = 0
        ' Only these two actions are offered; index 0 makes Install the default.
        cboApprovalAction.Items.AddRange(New Object() {UpdateApprovalAction.Install, UpdateApprovalAction.NotApproved})
        cboApprovalAction.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Takes IList so that the same loop fills both checked-list and combo-box item collections;
    ''' Nothing adds no items.
    ''' </summary>
    Private Sub AddItems(ByVal list As IList, ByVal items As IEnumerable)
        If items IsNot Nothing Then
            For Each item As Object In items
                list.Add(item)
            Next
        End If
    End Sub

    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        ' With nothing checked in a list, that list does not narrow the search.
        Dim products As New UpdateCategoryCollection()
        ' The checked items are the server's own category objects added at load, so they can be
        ' passed straight back as filters.
        For Each product As IUpdateCategory In clbProducts.CheckedItems
            products.Add(product)
        Next
        Dim classifications As New UpdateClassificationCollection()
        For Each classification As IUpdateClassification In clbClassifications.CheckedItems
            classifications.Add(classification)
        Next

        ' Clearing first means a failed search leaves an empty list rather than the previous
        ' results.
        lvUpdates.Items.Clear()
        Dim updates As UpdateCollection = SearchUpdates(products, classifications, chkCurrent.Checked, chkSuperseded.Checked, chkPreviousRevisions.Checked, chkExpired.Checked)
        If updates Is Nothing Then Exit Sub
        For Each update As IUpdate In updates
            Dim row As ListViewItem = lvUpdates.Items.Add(update.Title)
            ' After the title come publication state, superseded and latest revision, in that
            ' order.
            row.SubItems.Add(update.PublicationState.ToString())
            row.SubItems.Add(update.IsSuperseded.ToString())
            row.SubItems.Add(update.IsLatestRevision.ToString())
            ' The row keeps its update so that Approve works on it without another search.
            row.Tag = update
        Next
    End Sub

    Private Sub cmdApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApprove.Click
        ' A failed approval is reported and the other checked updates are still approved.
        For Each row As ListViewItem In lvUpdates.CheckedItems
            Try
                ' Action and group are read at each click, so a second click can change either.
                CType(row.Tag, IUpdate).Approve(CType(cboApprovalAction.SelectedItem, UpdateApprovalAction), CType(cboComputerTargetGroups.SelectedItem, IComputerTargetGroup))
            Catch ex As Exception
                ' The stack trace is shown as well as the message.
                MsgBox("An error occured:" & vbCrLf & "Error text: " & ex.Message & vbCrLf & "Stack trace: " & ex.StackTrace & vbCrLf, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "WSUS Update Approval Error")
            End Try
        Next
    End Sub

    Private Sub cmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click
        ' The About dialog is modal to this window and disposed when closed.
        Using about As New frmAbout()
            about.ShowDialog(Me)
        End Using
    End Sub
End Class
