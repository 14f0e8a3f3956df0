''' <summary>
''' Keeps an ordered list that accepts only clsSpecifikacijaVozila objects, built on CollectionBase.
''' Each change made through List runs OnValidate and then OnInsert, OnRemove or OnSet. These throw
''' ArgumentException unless the runtime type matches exactly, and otherwise pass on to the base
''' class. There are no events and no copy method, so changes happen in place on the one shared
''' instance.
''' </summary>
Public Class SpecifikacijaVozilaCollection
    Inherits CollectionBase

    Default Public Property Item(ByVal index As Integer) As clsSpecifikacijaVozila
        Get
            Return CType(List(index), clsSpecifikacijaVozila)
        End Get
        Set(ByVal Value As clsSpecifikacijaVozila)
            List(index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the new element's index, equal to Count before the call.
    ''' </summary>
    Public Function Add(ByVal value As clsSpecifikacijaVozila) As Integer
        Return (List.Add(value))
    End Function

    Public Function IndexOf(ByVal value As clsSpecifikacijaVozila) As Integer
        Return (List.IndexOf(value))
    End Function

    ''' <summary>
    ''' Index must lie between 0 and Count; Count appends at the end.
    ''' </summary>
    Public Sub Insert(ByVal index As Integer, ByVal value As clsSpecifikacijaVozila)
        List.Insert(index, value)
    End Sub

    Public Sub Remove(ByVal value As clsSpecifikacijaVozila)
        List.Remove(value)
    End Sub

    Public Function Contains(ByVal value As clsSpecifikacijaVozila) As Boolean
        Return (List.Contains(value))
    End Function

    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsSpecifikacijaVozila) Then
            Throw New ArgumentException("value must be of type clsSpecifikacijaVozila.", "value")
        Else
            MyBase.OnInsert(index, value)
        End If
    End Sub

    ''' <summary>
    ''' The type check runs on the stored item, which passed the same check when it was added, so a
    ''' mismatch shows the item was placed in InnerList directly.
    ''' </summary>
    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsSpecifikacijaVozila) Then
            Throw New ArgumentException("value must be of type clsSpecifikacijaVozila.", "value")
        Else
            MyBase.OnRemove(index, value)
        End If
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If newValue.GetType() IsNot GetType(clsSpecifikacijaVozila) Then
            Throw New ArgumentException("value must be of type clsSpecifikacijaVozila.", "value")
        Else
            MyBase.OnSet(index, oldValue, newValue)
        End If
    End Sub

    ''' <summary>
    ''' Runs first for every change. Nothing fails here with NullReferenceException before the base
    ''' null check can run.
    ''' </summary>
    Protected Overrides Sub OnValidate(ByVal value As Object)
        If value.GetType() IsNot GetType(clsSpecifikacijaVozila) Then
            Throw New ArgumentException("value must be of type clsSpecifikacijaVozila.")
        Else
            MyBase.OnValidate(value)
        End If
    End Sub
End Class
