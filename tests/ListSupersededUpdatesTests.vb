''' <summary>
''' Checks the list functions and the search against the small data file: lists come back in file
''' order, and each combination of search flags yields the expected titles.
''' </summary>
Public Class ListSupersededUpdatesTests

    <Fact>
    Public Sub ListsHoldTheServersItems()
        WriteDataFile()
        ' The expected order is the order of the elements in the data file.
        Assert.Equal({"Windows", "Office"}, GetProducts().Select(Function(product) product.Title))
        Assert.Equal({"Security Updates", "Critical Updates"}, GetClassifications().Select(Function(classification) classification.Title))
        Assert.Equal({"Servers", "Workstations"}, GetComputerTargetGroups().Select(Function(group) group.Name))
    End Sub

    ' Current is every published latest revision, superseded or not; earlier revisions come before
    ' their update, and an update that several flags match is listed once.
    <Theory>
    <InlineData(True, False, False, False, "A (2)|B|C|E")>
    <InlineData(False, True, False, False, "B")>
    <InlineData(False, False, True, False, "A (1)")>
    <InlineData(False, False, False, True, "D")>
    <InlineData(False, False, False, False, "")>
    <InlineData(True, True, True, True, "A (1)|A (2)|B|C|D|E")>
    Public Sub SearchFindsTheUpdatesOfEachFlag(ByVal current As Boolean, ByVal superseded As Boolean, ByVal previousRevisions As Boolean, ByVal expired As Boolean, ByVal expected As String)
        WriteDataFile()
        ' Nothing for both filters means no narrowing by product or classification; with only the
        ' superseded flag, B is expected because C's supersedes attribute names it.
        Dim updates = SearchUpdates(Nothing, Nothing, current, superseded, previousRevisions, expired)
        ' With no flag set nothing matches, so the joined titles give an empty string.
        Assert.Equal(expected, String.Join("|", updates.Select(Function(update) update.Title)))
    End Sub

End Class
