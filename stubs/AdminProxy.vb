' Stand-in for the WSUS server's administration API: the "server" is an XML data file, the file
' named by the environment variable WSUS_STUB_DATA, else wsus.xml in the program's folder. A
' missing or unreadable file throws, as an unreachable server does.
Public Class AdminProxy

    Public Shared Function GetUpdateServer() As IUpdateServer
        Dim path As String = Environment.GetEnvironmentVariable("WSUS_STUB_DATA")
        If String.IsNullOrEmpty(path) Then path = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "wsus.xml")
        Return New DataFileServer(path)
    End Function

End Class

Friend Class DataFileServer
    Implements IUpdateServer

    Friend ReadOnly Path As String
    Friend ReadOnly Data As XDocument

    Public Sub New(ByVal path As String)
        Me.Path = path
        Data = XDocument.Load(path)
    End Sub

    Public Function GetUpdateCategories() As UpdateCategoryCollection Implements IUpdateServer.GetUpdateCategories
        Return ReadItems(Of UpdateCategoryCollection)("product")
    End Function

    Public Function GetUpdateClassifications() As UpdateClassificationCollection Implements IUpdateServer.GetUpdateClassifications
        Return ReadItems(Of UpdateClassificationCollection)("classification")
    End Function

    Public Function GetComputerTargetGroups() As ComputerTargetGroupCollection Implements IUpdateServer.GetComputerTargetGroups
        Return ReadItems(Of ComputerTargetGroupCollection)("group")
    End Function

    ' The latest revision of each update; only the products and classifications narrow the list
    ' (Nothing or none does not), as the program always asks for every approval state and date.
    Public Function GetUpdates(ByVal approvedStates As ApprovedStates, ByVal fromArrivalDate As Date, ByVal toArrivalDate As Date, ByVal updateCategories As UpdateCategoryCollection, ByVal updateClassifications As UpdateClassificationCollection) As UpdateCollection Implements IUpdateServer.GetUpdates
        Dim updates As New UpdateCollection()
        For Each element As XElement In Data.Root.Elements("update")
            Dim update As New DataFileUpdate(Me, element)
            If update.IsLatestRevision AndAlso Matches(element.@product, updateCategories) AndAlso Matches(element.@classification, updateClassifications) Then
                updates.Add(update)
            End If
        Next
        Return updates
    End Function

    Private Function ReadItems(Of TCollection As {IList, New})(ByVal elementName As String) As TCollection
        Dim items As New TCollection()
        For Each element As XElement In Data.Root.Elements(elementName)
            items.Add(New DataFileItem(element.Value))
        Next
        Return items
    End Function

    Private Shared Function Matches(ByVal title As String, ByVal items As ICollection) As Boolean
        Return items Is Nothing OrElse items.Count = 0 OrElse items.Cast(Of Object)().Any(Function(item) item.Title = title)
    End Function

End Class

' A product, classification or computer target group: the data file gives each only its name.
Friend Class DataFileItem
    Implements IUpdateCategory, IUpdateClassification, IComputerTargetGroup

    Public Sub New(ByVal text As String)
        Title = text
    End Sub

    Public ReadOnly Property Title As String Implements IUpdateCategory.Title, IUpdateClassification.Title

    Public ReadOnly Property Name As String Implements IComputerTargetGroup.Name
        Get
            Return Title
        End Get
    End Property

End Class
