' Wraps queries against a WSUS update server, each method fetching the server through
' AdminProxy.GetUpdateServer on every call. GetProducts, GetClassifications and
' GetComputerTargetGroups return the server's full collections, which can feed the category and
' classification arguments of SearchUpdates. SearchUpdates pulls every update matching those
' categories and classifications, then keeps only those selected by its flags. Every method
' reports an exception in a message box and returns Nothing, so callers must check for Nothing.
Imports Microsoft.UpdateServices.Administration
Module ListSupersededUpdates

    Function GetProducts() As Microsoft.UpdateServices.Administration.UpdateCategoryCollection
        Try
            Dim updateServer As IUpdateServer = AdminProxy.GetUpdateServer
            GetProducts = updateServer.GetUpdateCategories
        Catch e As Exception
            ' The error is shown to the user rather than rethrown, so the Nothing returned next is
            ' the only signal a caller gets.
            MsgBox("An error occured:" & vbCrLf & "Error text: " & e.Message & vbCrLf & "Stack trace: " & e.StackTrace & vbCrLf, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "WSUS Update Approval Error")
            GetProducts = Nothing
        End Try
    End Function

    Function GetClassifications() As UpdateClassificationCollection
        Try
            Dim updateServer As IUpdateServer = AdminProxy.GetUpdateServer

            GetClassifications = updateServer.GetUpdateClassifications()
        Catch e As Exception
            MsgBox("An error occured:" & vbCrLf & "Error text: " & e.Message & vbCrLf & "Stack trace: " & e.StackTrace & vbCrLf, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "WSUS Update Approval Error")
            GetClassifications = Nothing
        End Try
    End Function

    Function GetComputerTargetGroups() As ComputerTargetGroupCollection
        Try
            Dim updateServer As IUpdateServer = AdminProxy.GetUpdateServer

            GetComputerTargetGroups = updateServer.GetComputerTargetGroups
        Catch e As Exception
            MsgBox("An error occured:" & vbCrLf & "Error text: " & e.Message & vbCrLf & "Stack trace: " & e.StackTrace & vbCrLf, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "WSUS Update Approval Error")
            GetComputerTargetGroups = Nothing
        End Try
    End Function

    Function SearchUpdates(ByVal UpdateCategories As UpdateCategoryCollection, _
            ByVal UpdateClassifications As UpdateClassificationCollection, _
            ByVal flgCurrent As Boolean, _
            ByVal flgSuperseded As Boolean, _
            ByVal flgPreviousRevisions As Boolean, _
            ByVal flgExpired As Boolean) As UpdateCollection
        Try
            Dim searchresults As New UpdateCollection()
            Dim flgAdd As Boolean
            Dim updateServer As IUpdateServer = AdminProxy.GetUpdateServer

            ' ApprovedStates.Any with the widest possible date range places no approval or date
            ' limit, so only the category and classification collections narrow the query.
            Dim updates As UpdateCollection = updateServer.GetUpdates(ApprovedStates.Any, _
                                                                      Date.MinValue, _
                                                                      DateTime.MaxValue, _
                                                                      UpdateCategories, _
                                                                      UpdateClassifications)
            Dim revision As IUpdate
            For Each update As IUpdate In updates
                flgAdd = False
                ' The three flags are alternatives checked in turn; an update meeting more than
                ' one still just sets flgAdd, so it is added a single time.
                If flgSuperseded And update.IsSuperseded Then
                    flgAdd = True
                ElseIf flgExpired And update.PublicationState = PublicationState.Expired Then
                    flgAdd = True
                ElseIf flgCurrent And update.IsLatestRevision And update.PublicationState = PublicationState.Published Then
                    flgAdd = True
                End If
                ' Earlier revisions are collected independently of flgAdd: with only
                ' flgPreviousRevisions set, a published update having two older revisions adds
                ' those two but not itself.
                If update.PublicationState = PublicationState.Published And flgPreviousRevisions And update.HasEarlierRevision Then
                    Dim revisions As UpdateCollection = update.GetRelatedUpdates(UpdateRelationship.UpdatesAreRevisionsOfThisUpdate)

                    For Each revision In revisions
                        If Not revision.IsLatestRevision Then
                            ' Each Add has its own Try, so one failing item is reported and the
                            ' loop carries on with the rest.
                            Try
                                searchresults.Add(revision)
                            Catch e As Exception
                                MsgBox("ERROR REVISION: " & revision.Title & " " & e.Message)
                            End Try
                        End If
                    Next

                End If
                If flgAdd Then
                    Try
                        searchresults.Add(update)
                    Catch e As Exception
                        MsgBox("ERROR MAIN: " & update.Title & " " & e.Message)
                    End Try
                End If
            Next
            ' Within the result, an update's earlier revisions come before the update itself.
            SearchUpdates = searchresults
        Catch e As Exception
            MsgBox("An error occured:" & vbCrLf & "Error text: " & e.Message & vbCrLf & "Stack trace: " & e.StackTrace & vbCrLf, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "WSUS Update Approval Error")
            ' Any failure outside the per-item handlers discards the results gathered so far.
            SearchUpdates = Nothing
        End Try
    End Function

End Module
