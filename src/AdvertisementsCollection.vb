' Holds advertisement entries, each an image address paired with a link, in a typed list. A single
' shared instance reached through Default lets callers share one list, and items are added,
' removed by position and read back cast to the entry type.
Option Strict On
Option Explicit On
Public Class Advertisements
    Public AdPicUrl As String
    Public AdLink As String
End Class
Friend NotInheritable Class AdvertisementsCollection
    Inherits System.Collections.CollectionBase
    ''' <summary>
    ''' Created once, when the class is first used, and returned by Default.
    ''' </summary>
    Private Shared defaultInstance As New AdvertisementsCollection()
    Public Sub AddItem(ByVal Advertisement As Advertisements)
        List.Add(Advertisement)
    End Sub
    Public Sub RemoveItem(ByVal Index As Integer)
        List.RemoveAt(Index)
    End Sub
    Public Shared ReadOnly Property [Default]() As AdvertisementsCollection
        Get
            Return defaultInstance
        End Get
    End Property
    Default Public ReadOnly Property Item(ByVal Index As Integer) As Advertisements
        Get
            ' The cast assumes every item in the list is an Advertisements entry.
            Return CType(List.Item(Index), Advertisements)
        End Get
    End Property
End Class
