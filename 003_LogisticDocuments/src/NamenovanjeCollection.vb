''' <summary>
''' Keeps an ordered list that accepts only clsNaimenovanje objects, built on CollectionBase, which
''' calls the overridden hooks for every change made through List. The hooks reject any value whose
''' runtime type differs from clsNaimenovanje, even a derived one, before the list is touched.
''' Successful adds and removals raise ItemAdded or ItemRemoved with the item. Kopija rebuilds the
''' list from per-item copies, and Name gives a fixed label.
''' </summary>
Public Class NamenovanjeCollection
    Inherits CollectionBase

    ''' <summary>
    ''' Always returns the same constant, whatever the collection holds.
    ''' </summary>
    ReadOnly Property Name() As String
        Get
            Return "Naimenovanja"
        End Get
    End Property

    ''' <summary>
    ''' An index outside 0 to Count-1 throws ArgumentOutOfRangeException. Setting a value runs
    ''' OnValidate and OnSet but raises neither event.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As clsNaimenovanje
        Get
            Return CType(List(index), clsNaimenovanje)
        End Get
        Set(ByVal Value As clsNaimenovanje)
            List(index) = Value
        End Set
    End Property

    Public Function Add(ByVal value As clsNaimenovanje) As Integer
        Return (List.Add(value))
    End Function

    ''' <summary>
    ''' Matches through the items' Equals and returns -1 when nothing matches.
    ''' </summary>
    Public Function IndexOf(ByVal value As clsNaimenovanje) As Integer
        Return (List.IndexOf(value))
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As clsNaimenovanje)
        List.Insert(index, value)
    End Sub

    Public Sub Remove(ByVal value As clsNaimenovanje)
        List.Remove(value)
    End Sub

    Public Function Contains(ByVal value As clsNaimenovanje) As Boolean
        Return (List.Contains(value))
    End Function

    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsNaimenovanje) Then
            Throw New ArgumentException("value must be of type clsNaimenovanje.", "value")
        End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsNaimenovanje) Then
            Throw New ArgumentException("value must be of type clsNaimenovanje.", "value")
        End If
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If newValue.GetType() IsNot GetType(clsNaimenovanje) Then
            Throw New ArgumentException("value must be of type clsNaimenovanje.", "value")
        End If
    End Sub

    Protected Overrides Sub OnValidate(ByVal value As Object)
        If value.GetType() IsNot GetType(clsNaimenovanje) Then
            Throw New ArgumentException("value must be of type clsNaimenovanje.")
        End If
    End Sub

    ' ******************* EVENTS ******************************** *******************
    Public Event ItemAdded(ByVal sender As Object)

    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
        MyBase.OnInsertComplete(index, value)
        RaiseEvent ItemAdded(value)
    End Sub

    Public Event ItemRemoved(ByVal sender As Object)

    ''' <summary>
    ''' ItemRemoved fires for Remove and RemoveAt but not for Clear, because OnClearComplete is not
    ''' overridden.
    ''' </summary>
    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
        MyBase.OnRemoveComplete(index, value)
        RaiseEvent ItemRemoved(value)
    End Sub

    Public Function Kopija() As NamenovanjeCollection
        Dim novaKol As New NamenovanjeCollection

        Dim namenuvanje As clsNaimenovanje
        ' A Kopija result of Nothing, or one of another type, would make Add throw through
        ' OnValidate, leaving the copy partly filled.
        For Each namenuvanje In Me.List
            novaKol.Add(namenuvanje.Kopija)
        Next

        Return novaKol
    End Function

End Class
