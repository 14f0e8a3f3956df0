' Holds clsTrosakR44 objects in a list that refuses any other type and announces additions and
' removals. Add, Insert, Remove and the indexer go through the inherited List, so CollectionBase
' runs OnValidate and the matching OnInsert, OnRemove or OnSet check before anything changes. A
' mismatched type throws ArgumentException and nothing is altered. ItemAdded and ItemRemoved fire
' only after the change is done and carry the item but not its index.
Imports System
Imports System.Collections

Public Class TroskoviR44Collection
    Inherits CollectionBase

    Public Delegate Sub ItemAddedEventHandler(sender As Object)

    Public Event ItemAdded As ItemAddedEventHandler

    Public Delegate Sub ItemRemovedEventHandler(sender As Object)

    Public Event ItemRemoved As ItemRemovedEventHandler

    Default Public Property Item(index As Integer) As clsTrosakR44
        Get
            Return DirectCast(List.Item(index), clsTrosakR44)
        End Get
        Set(value As clsTrosakR44)
            List.Item(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the position of the added item, equal to the count before adding.
    ''' </summary>
    Public Function Add(value As clsTrosakR44) As Integer
        Return List.Add(value)
    End Function

    Public Function IndexOf(value As clsTrosakR44) As Integer
        Return List.IndexOf(value)
    End Function

    Public Sub Insert(index As Integer, value As clsTrosakR44)
        List.Insert(index, value)
    End Sub

    Public Sub Remove(value As clsTrosakR44)
        List.Remove(value)
    End Sub

    Public Function Contains(value As clsTrosakR44) As Boolean
        Return List.Contains(value)
    End Function

    Protected Overrides Sub OnInsert(index As Integer, value As [Object])
        ' The types must match exactly, so instances of subclasses of clsTrosakR44 are refused,
        ' and a Nothing value fails on the GetType call.
        If value.[GetType]() IsNot GetType(clsTrosakR44) Then
            Throw New ArgumentException("value must be of type clsTrosakR44.", "value")
        End If
    End Sub

    Protected Overrides Sub OnRemove(index As Integer, value As [Object])
        If value.[GetType]() IsNot GetType(clsTrosakR44) Then
            Throw New ArgumentException("value must be of type clsTrosakR44.", "value")
        End If
    End Sub

    Protected Overrides Sub OnSet(index As Integer, oldValue As [Object], newValue As [Object])
        If newValue.[GetType]() IsNot GetType(clsTrosakR44) Then
            Throw New ArgumentException("value must be of type clsTrosakR44.", "value")
        End If
    End Sub

    Protected Overrides Sub OnValidate(value As [Object])
        If value.[GetType]() IsNot GetType(clsTrosakR44) Then
            Throw New ArgumentException("value must be of type clsTrosakR44.")
        End If
    End Sub

    Protected Overrides Sub OnInsertComplete(index As Integer, value As [Object])
        MyBase.OnInsertComplete(index, value)
        ' Handlers get the item as sender and see the list already containing it; a handler that
        ' needs the position must find it with IndexOf.
        RaiseEvent ItemAdded(value)
    End Sub

    ''' <summary>
    ''' Clear bypasses this hook, so clearing raises no ItemRemoved.
    ''' </summary>
    Protected Overrides Sub OnRemoveComplete(index As Integer, value As [Object])
        MyBase.OnRemoveComplete(index, value)
        RaiseEvent ItemRemoved(value)
    End Sub
End Class
