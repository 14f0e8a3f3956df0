''' <summary>
''' Keeps an ordered list that accepts only clsDCVBIS objects, built on CollectionBase, whose List
''' property sends every change through the overridden hooks. Add, Insert and the indexer setter
''' call OnValidate and then OnInsert or OnSet. Each of these rejects any object whose runtime type
''' is not exactly clsDCVBIS, so derived types fail as well. After an insert or removal, ItemAdded
''' or ItemRemoved is raised, with the item itself passed as the argument.
''' </summary>
Public Class DCVBISCollection
    Inherits CollectionBase

    Default Public Property Item(ByVal index As Integer) As clsDCVBIS
        Get
            Return CType(List(index), clsDCVBIS)
        End Get
        Set(ByVal Value As clsDCVBIS)
            List(index) = Value
        End Set
    End Property

    Public Function Add(ByVal value As clsDCVBIS) As Integer
        Return (List.Add(value))
    End Function

    Public Function IndexOf(ByVal value As clsDCVBIS) As Integer
        Return (List.IndexOf(value))
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As clsDCVBIS)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' CollectionBase validates the value first, then throws ArgumentException if no equal item is
    ''' in the list, rather than doing nothing.
    ''' </summary>
    Public Sub Remove(ByVal value As clsDCVBIS)
        List.Remove(value)
    End Sub

    Public Function Contains(ByVal value As clsDCVBIS) As Boolean
        Return (List.Contains(value))
    End Function

    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsDCVBIS) Then
            Throw New ArgumentException("value must be of type clsdcvbis.", "value")
        End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsDCVBIS) Then
            Throw New ArgumentException("value must be of type clsdcvbis.", "value")
        End If
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If newValue.GetType() IsNot GetType(clsDCVBIS) Then
            Throw New ArgumentException("value must be of type clsdcvbis.", "value")
        End If
    End Sub

    ''' <summary>
    ''' Runs before OnInsert, OnRemove and OnSet. A Nothing value fails here at GetType with
    ''' NullReferenceException, before the list changes.
    ''' </summary>
    Protected Overrides Sub OnValidate(ByVal value As Object)
        If value.GetType() IsNot GetType(clsDCVBIS) Then
            Throw New ArgumentException("value must be of type clsdcvbis.")
        End If
    End Sub

    ' ******************* EVENTS ******************************** *******************
    Public Event ItemAdded(ByVal sender As Object)

    ''' <summary>
    ''' If an ItemAdded handler throws, CollectionBase takes the item back out and rethrows, so the
    ''' list is left as it was.
    ''' </summary>
    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
        MyBase.OnInsertComplete(index, value)
        RaiseEvent ItemAdded(value)
    End Sub

    Public Event ItemRemoved(ByVal sender As Object)

    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
        MyBase.OnRemoveComplete(index, value)
        RaiseEvent ItemRemoved(value)
    End Sub

    ''' <summary>
    ''' The new collection keeps the same order and holds what each item's own Kopija returns. It
    ''' starts with no handlers, so its ItemAdded events reach no one.
    ''' </summary>
    Public Function Kopija() As DCVBISCollection
        Dim novaKol As New DCVBISCollection

        Dim dcvbis As clsDCVBIS
        For Each dcvbis In Me.List
            novaKol.Add(dcvbis.Kopija)
        Next

        Return novaKol
    End Function

End Class
