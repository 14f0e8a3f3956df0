''' <summary>
''' Keeps an ordered list that accepts only clsPrilozeneIsprave objects, built on CollectionBase.
''' Every change made through List passes OnValidate and then the matching hook. Each of these
''' throws unless the runtime type is exactly clsPrilozeneIsprave, and otherwise defers to the base
''' class. Kopija builds a separate collection whose elements come from each item's own Kopija, so
''' the copy can change without altering this list.
''' </summary>
Public Class PrilozeneIspraveCollection
    Inherits CollectionBase

    ''' <summary>
    ''' Items added straight to InnerList would skip these checks, so the cast here could fail only
    ''' in that case.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As clsPrilozeneIsprave
        Get
            Return CType(List(index), clsPrilozeneIsprave)
        End Get
        Set(ByVal Value As clsPrilozeneIsprave)
            List(index) = Value
        End Set
    End Property

    Public Function Add(ByVal value As clsPrilozeneIsprave) As Integer
        Return (List.Add(value))
    End Function

    Public Function IndexOf(ByVal value As clsPrilozeneIsprave) As Integer
        Return (List.IndexOf(value))
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As clsPrilozeneIsprave)
        List.Insert(index, value)
    End Sub

    Public Sub Remove(ByVal value As clsPrilozeneIsprave)
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' Uses the items' Equals. With no Equals override this means identity, so a Kopija result does
    ''' not count as contained.
    ''' </summary>
    Public Function Contains(ByVal value As clsPrilozeneIsprave) As Boolean
        Return (List.Contains(value))
    End Function

    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsPrilozeneIsprave) Then
            Throw New ArgumentException("value must be of type clsPrilozeneIsprave.", "value")
        Else
            MyBase.OnInsert(index, value)
        End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If value.GetType() IsNot GetType(clsPrilozeneIsprave) Then
            Throw New ArgumentException("value must be of type clsPrilozeneIsprave.", "value")
        Else
            MyBase.OnRemove(index, value)
        End If
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If newValue.GetType() IsNot GetType(clsPrilozeneIsprave) Then
            Throw New ArgumentException("value must be of type clsPrilozeneIsprave.", "value")
        Else
            MyBase.OnSet(index, oldValue, newValue)
        End If
    End Sub

    Protected Overrides Sub OnValidate(ByVal value As Object)
        If value.GetType() IsNot GetType(clsPrilozeneIsprave) Then
            Throw New ArgumentException("value must be of type clsPrilozeneIsprave.")
        Else
            MyBase.OnValidate(value)
        End If
    End Sub

#Region " Kopija "

    ''' <summary>
    ''' Reads the items in list order and adds each copy through Add, so every copy is type-checked
    ''' by OnValidate and OnInsert in the new collection.
    ''' </summary>
    Public Function Kopija() As PrilozeneIspraveCollection
        Dim novaKol As New PrilozeneIspraveCollection

        For Each pi As clsPrilozeneIsprave In Me.List
            novaKol.Add(pi.Kopija)
        Next

        Return novaKol
    End Function

#End Region
End Class
