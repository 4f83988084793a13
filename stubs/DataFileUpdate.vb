' Stand-in for the WSUS server's administration API: one revision of an update, an <update>
' element of the data file. Revisions of one update share its id.
Friend Class DataFileUpdate
    Implements IUpdate

    Private ReadOnly server As DataFileServer
    Private ReadOnly element As XElement

    Public Sub New(ByVal server As DataFileServer, ByVal element As XElement)
        Me.server = server
        Me.element = element
    End Sub

    Private Function Revisions() As IEnumerable(Of XElement)
        Return server.Data.Root.Elements("update").Where(Function(other) other.@id = element.@id)
    End Function

    Public ReadOnly Property Title As String Implements IUpdate.Title
        Get
            Return element.@title
        End Get
    End Property

    Public ReadOnly Property IsSuperseded As Boolean Implements IUpdate.IsSuperseded
        Get
            Return server.Data.Root.Elements("update").Any(Function(other) If(other.@supersedes, "").Split(" "c).Contains(element.@id))
        End Get
    End Property

    Public ReadOnly Property IsLatestRevision As Boolean Implements IUpdate.IsLatestRevision
        Get
            Return Not Revisions().Any(Function(other) CInt(other.@revision) > CInt(element.@revision))
        End Get
    End Property

    Public ReadOnly Property HasEarlierRevision As Boolean Implements IUpdate.HasEarlierRevision
        Get
            Return Revisions().Any(Function(other) CInt(other.@revision) < CInt(element.@revision))
        End Get
    End Property

    Public ReadOnly Property PublicationState As PublicationState Implements IUpdate.PublicationState
        Get
            Return CType([Enum].Parse(GetType(PublicationState), element.@state), PublicationState)
        End Get
    End Property

    ' Every revision of this update, itself included: the only relationship the program asks for.
    Public Function GetRelatedUpdates(ByVal relationship As UpdateRelationship) As UpdateCollection Implements IUpdate.GetRelatedUpdates
        Dim related As New UpdateCollection()
        For Each revision As XElement In Revisions()
            related.Add(New DataFileUpdate(server, revision))
        Next
        Return related
    End Function

    ' Records the approval of this revision for the group, in place of the group's earlier one.
    Public Sub Approve(ByVal action As UpdateApprovalAction, ByVal targetGroup As IComputerTargetGroup) Implements IUpdate.Approve
        element.Elements("approval").Where(Function(approval) approval.@group = targetGroup.Name).Remove()
        element.Add(<approval group=<%= targetGroup.Name %> action=<%= action.ToString() %>/>)
        server.Data.Save(server.Path)
    End Sub

End Class
