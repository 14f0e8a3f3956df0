''' <summary>
''' Keeps an ordered list that accepts only clsObracunDazbina objects, built on CollectionBase.
''' Every add, insert, set and remove made through List first passes OnValidate and then the
''' matching hook, and each one throws ArgumentException unless the runtime type is exactly
''' clsObracunDazbina. It has no events and no copy method, so callers cannot observe changes and
''' must share this one instance.
''' </summary>
Public Class ObracuniCollection
    Inherits CollectionBase


    Default Public Property Item(ByVal index As Integer) As clsObracunDazbina
        Get
            Return CType(List(index), clsObracunDazbina)
        End Get
        Set(ByVal Value As clsObracunDazbina)
            List(index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the index where the item landed, which is always the old Count.
    ''' </summary>
    Public Function Add(ByVal value As clsObracunDazbina) As Integer
        Return (List.Add(value))
    End Function

    Public Function IndexOf(ByVal value As clsObracunDazbina) As Integer
        Return (List.IndexOf(value))
    End Function

    ''' <summary>
    ''' An index from 0 to Count is accepted; any other throws ArgumentOutOfRangeException after the
    ''' type check has passed.
    ''' </summary>
    Public Sub Insert(ByVal index As Integer, ByVal value As clsObracunDazbina)
        List.Insert(index, value)
    End Sub

    Public Sub Remove(ByVal value As clsObracunDazbina)
        List.Remove(value)
    End Sub

    Public Function Contains(ByVal value As clsObracunDazbina) As Boolean
        Return (List.Contains(value))
    End Function

    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsObracunDazbina) Then
            Throw New ArgumentException("value must be of type clsobracundazbina.", "value")
        End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsObracunDazbina) Then
            Throw New ArgumentException("value must be of type clsobracundazbina.", "value")
        End If
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If newValue.GetType() IsNot GetType(clsObracunDazbina) Then
            Throw New ArgumentException("value must be of type clsobracundazbina.", "value")
        End If
    End Sub

    ''' <summary>
    ''' Checks the exact type, so a Nothing value throws NullReferenceException at GetType, not
    ''' ArgumentException.
    ''' </summary>
    Protected Overrides Sub OnValidate(ByVal value As Object)
        If value.GetType() IsNot GetType(clsObracunDazbina) Then
            Throw New ArgumentException("value must be of type clsobracundazbina.")
        End If
    End Sub


End Class
