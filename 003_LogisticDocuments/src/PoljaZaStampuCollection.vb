''' <summary>
''' Keeps an ordered list that accepts only clsPoljeZaStampu objects, built on CollectionBase. Each
''' hook tests the runtime type for an exact match and, only after the test passes, hands on to the
''' CollectionBase version. No events are raised and no copy can be made, so changes happen in place
''' on the shared instance.
''' </summary>
Public Class PoljaZaStampuCollection
    Inherits CollectionBase

    Default Public Property Item(ByVal index As Integer) As clsPoljeZaStampu
        Get
            Return CType(List(index), clsPoljeZaStampu)
        End Get
        Set(ByVal Value As clsPoljeZaStampu)
            List(index) = Value
        End Set
    End Property

    Public Function Add(ByVal value As clsPoljeZaStampu) As Integer
        Return (List.Add(value))
    End Function

    Public Function IndexOf(ByVal value As clsPoljeZaStampu) As Integer
        Return (List.IndexOf(value))
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As clsPoljeZaStampu)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' Throws ArgumentException when the item is not found, and also when the value has the wrong
    ''' type.
    ''' </summary>
    Public Sub Remove(ByVal value As clsPoljeZaStampu)
        List.Remove(value)
    End Sub

    Public Function Contains(ByVal value As clsPoljeZaStampu) As Boolean
        Return (List.Contains(value))
    End Function

    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsPoljeZaStampu) Then
            Throw New ArgumentException("value must be of type clsPoljeZaStampu.", "value")
        Else
            ' The base hook does nothing, so this call changes nothing, but it keeps any behavior
            ' added to the base later in the chain.
            MyBase.OnInsert(index, value)
        End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsPoljeZaStampu) Then
            Throw New ArgumentException("value must be of type clsPoljeZaStampu.", "value")
        Else
            MyBase.OnRemove(index, value)
        End If
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If newValue.GetType() IsNot GetType(clsPoljeZaStampu) Then
            Throw New ArgumentException("value must be of type clsPoljeZaStampu.", "value")
        Else
            MyBase.OnSet(index, oldValue, newValue)
        End If
    End Sub

    Protected Overrides Sub OnValidate(ByVal value As Object)
        If value.GetType() IsNot GetType(clsPoljeZaStampu) Then
            Throw New ArgumentException("value must be of type clsPoljeZaStampu.")
        Else
            ' The base check for Nothing is never reached for null input, because GetType has
            ' already thrown NullReferenceException.
            MyBase.OnValidate(value)
        End If
    End Sub


End Class
