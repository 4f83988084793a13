' Stand-in for the WSUS server's administration API: the types that Wsuster names, with only
' the members that it calls.
Imports System.Collections.ObjectModel

Public Enum ApprovedStates
    Any
End Enum

Public Enum PublicationState
    Published
    Expired
End Enum

Public Enum UpdateRelationship
    UpdatesAreRevisionsOfThisUpdate
End Enum

''' <summary>
''' Only Install and NotApproved exist here; the WSUS enumeration also has Uninstall and All.
''' </summary>
Public Enum UpdateApprovalAction
    Install
    NotApproved
End Enum

Public Interface IUpdateServer
    Function GetUpdateCategories() As UpdateCategoryCollection
    Function GetUpdateClassifications() As UpdateClassificationCollection
    Function GetComputerTargetGroups() As ComputerTargetGroupCollection
    Function GetUpdates(ByVal approvedStates As ApprovedStates, ByVal fromArrivalDate As Date, ByVal toArrivalDate As Date, ByVal updateCategories As UpdateCategoryCollection, ByVal updateClassifications As UpdateClassificationCollection) As UpdateCollection
End Interface

Public Interface IUpdate
    ReadOnly Property Title As String
    ReadOnly Property IsSuperseded As Boolean
    ReadOnly Property IsLatestRevision As Boolean
    ReadOnly Property HasEarlierRevision As Boolean
    ReadOnly Property PublicationState As PublicationState
    Function GetRelatedUpdates(ByVal relationship As UpdateRelationship) As UpdateCollection
    ''' <summary>
    ''' Returns nothing in this stub, whereas the WSUS method returns the new IUpdateApproval.
    ''' </summary>
    Sub Approve(ByVal action As UpdateApprovalAction, ByVal targetGroup As IComputerTargetGroup)
End Interface

Public Interface IUpdateCategory
    ReadOnly Property Title As String
End Interface

Public Interface IUpdateClassification
    ReadOnly Property Title As String
End Interface

Public Interface IComputerTargetGroup
    ReadOnly Property Name As String
End Interface

Public Class UpdateCollection
    Inherits Collection(Of IUpdate)
End Class

Public Class UpdateCategoryCollection
    Inherits Collection(Of IUpdateCategory)
End Class

Public Class UpdateClassificationCollection
    Inherits Collection(Of IUpdateClassification)
End Class

Public Class ComputerTargetGroupCollection
    Inherits Collection(Of IComputerTargetGroup)
End Class
