''' <summary>
''' Keeps an ordered list that accepts only clsSazetaNaimenovanje objects, built on CollectionBase,
''' whose List wrapper calls the validation and completion hooks on each change. The hooks throw
''' ArgumentException for any value whose runtime type is not exactly clsSazetaNaimenovanje. The
''' completion hooks then raise ItemAdded or ItemRemoved, so listeners learn of changes only after
''' the list has changed. Kopija produces an independent collection made of per-item copies.
''' </summary>
Public Class SazetaNaimenovanjeCollection
    Inherits CollectionBase

#Region " Events "

    ''' <summary>
    ''' The sender argument carries the added or removed item, not the collection.
    ''' </summary>
    Public Event ItemAdded(ByVal sender As Object)
    Public Event ItemRemoved(ByVal sender As Object)

#End Region

    ''' <summary>
    ''' Replacing an element here raises no ItemAdded or ItemRemoved, because OnSetComplete is not
    ''' overridden.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As clsSazetaNaimenovanje
        Get
            Return CType(List(index), clsSazetaNaimenovanje)
        End Get
        Set(ByVal Value As clsSazetaNaimenovanje)
            List(index) = Value
        End Set
    End Property

    Public Function Add(ByVal value As clsSazetaNaimenovanje) As Integer
        Return (List.Add(value))
    End Function

    Public Function IndexOf(ByVal value As clsSazetaNaimenovanje) As Integer
        Return (List.IndexOf(value))
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As clsSazetaNaimenovanje)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' Throws ArgumentException if no equal element exists. Only a removal that succeeds reaches
    ''' OnRemoveComplete and raises ItemRemoved.
    ''' </summary>
    Public Sub Remove(ByVal value As clsSazetaNaimenovanje)
        List.Remove(value)
    End Sub

    Public Function Contains(ByVal value As clsSazetaNaimenovanje) As Boolean
        Return (List.Contains(value))
    End Function

    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsSazetaNaimenovanje) Then
            Throw New ArgumentException("value must be of type clsSazetaNaimenovanje.", "value")
        End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsSazetaNaimenovanje) Then
            Throw New ArgumentException("value must be of type clsSazetaNaimenovanje.", "value")
        End If
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If newValue.GetType() IsNot GetType(clsSazetaNaimenovanje) Then
            Throw New ArgumentException("value must be of type clsSazetaNaimenovanje.", "value")
        End If
    End Sub

    Protected Overrides Sub OnValidate(ByVal value As Object)
        If value.GetType() IsNot GetType(clsSazetaNaimenovanje) Then
            Throw New ArgumentException("value must be of type clsSazetaNaimenovanje.")
        End If
    End Sub

#Region " Events "

    ''' <summary>
    ''' The base call comes first, and the event is raised only once the item is in place. If a
    ''' handler throws, CollectionBase removes the item again.
    ''' </summary>
    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
        MyBase.OnInsertComplete(index, value)
        RaiseEvent ItemAdded(value)
    End Sub

    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
        MyBase.OnRemoveComplete(index, value)
        RaiseEvent ItemRemoved(value)
    End Sub

#End Region

#Region " Kopija "

    ''' <summary>
    ''' The copy is a new object with no subscribers, so adding items to it raises events that no
    ''' handler receives. The source list itself is not changed.
    ''' </summary>
    Public Function Kopija() As SazetaNaimenovanjeCollection
        Dim novaKol As New SazetaNaimenovanjeCollection

        Dim namenuvanje As clsSazetaNaimenovanje
        For Each namenuvanje In Me.List
            novaKol.Add(namenuvanje.Kopija)
        Next

        Return novaKol
    End Function

#End Region

End Class
