' Keeps a list of clsSpisakPosiljke objects that accepts no other type and reports changes through
' events. The typed members pass through to the inherited List, so CollectionBase runs OnValidate
' and then OnInsert, OnRemove or OnSet before each change. A wrong type therefore throws
' ArgumentException and leaves the list unchanged. Only after an insert or removal succeeds do the
' completion hooks raise ItemAdded or ItemRemoved with the item and its position.
Imports System
Imports System.Collections

Public Class SpisakPosiljkeCollection
    Inherits CollectionBase

    Public Delegate Sub ItemAddedEventHandler(sender As Object, index As Integer)

    Public Event ItemAdded As ItemAddedEventHandler

    Public Delegate Sub ItemRemovedEventHandler(sender As Object, index As Integer)

    Public Event ItemRemoved As ItemRemovedEventHandler

    Default Public Property Item(index As Integer) As clsSpisakPosiljke
        Get
            Return DirectCast(List.Item(index), clsSpisakPosiljke)
        End Get
        Set(value As clsSpisakPosiljke)
            List.Item(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the new item's position, which equals the count before the call: with two items
    ''' held, Add returns 2 and ItemAdded receives index 2.
    ''' </summary>
    Public Function Add(value As clsSpisakPosiljke) As Integer
        Return List.Add(value)
    End Function

    Public Function IndexOf(value As clsSpisakPosiljke) As Integer
        Return List.IndexOf(value)
    End Function

    Public Sub Insert(index As Integer, value As clsSpisakPosiljke)
        List.Insert(index, value)
    End Sub

    Public Sub Remove(value As clsSpisakPosiljke)
        List.Remove(value)
    End Sub

    Public Function Contains(value As clsSpisakPosiljke) As Boolean
        Return List.Contains(value)
    End Function

    Protected Overrides Sub OnInsert(index As Integer, value As [Object])
        ' The check compares exact types, so an instance of a class derived from clsSpisakPosiljke
        ' is rejected as well, and a Nothing value fails on the GetType call.
        If value.[GetType]() IsNot GetType(clsSpisakPosiljke) Then
            Throw New ArgumentException("value must be of type clsspisakposiljke.", "value")
        End If
    End Sub

    Protected Overrides Sub OnRemove(index As Integer, value As [Object])
        If value.[GetType]() IsNot GetType(clsSpisakPosiljke) Then
            Throw New ArgumentException("value must be of type clsspisakposiljke.", "value")
        End If
    End Sub

    Protected Overrides Sub OnSet(index As Integer, oldValue As [Object], newValue As [Object])
        If newValue.[GetType]() IsNot GetType(clsSpisakPosiljke) Then
            Throw New ArgumentException("value must be of type clsspisakposiljke.", "value")
        End If
    End Sub

    Protected Overrides Sub OnValidate(value As [Object])
        If value.[GetType]() IsNot GetType(clsSpisakPosiljke) Then
            Throw New ArgumentException("value must be of type clsspisakposiljke.")
        End If
    End Sub

    Protected Overrides Sub OnInsertComplete(index As Integer, value As [Object])
        MyBase.OnInsertComplete(index, value)
        ' The item, not the collection, is passed as sender, and handlers run once the list
        ' already holds it at this index.
        RaiseEvent ItemAdded(value, index)
    End Sub

    ''' <summary>
    ''' Clear does not go through this hook, so clearing the collection raises no ItemRemoved.
    ''' </summary>
    Protected Overrides Sub OnRemoveComplete(index As Integer, value As [Object])
        MyBase.OnRemoveComplete(index, value)
        RaiseEvent ItemRemoved(value, index)
    End Sub
End Class
