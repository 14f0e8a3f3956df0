Imports System.Reflection

''' <summary>
''' Fills a document object's properties with distinct values and compares them after a save and
''' a load, so that a column saved under one name and read under another shows up.
''' </summary>
Friend Module Poredjenje

    ' Gives every writable String, Integer and Decimal property but those named a value of its own.
    Friend Sub Popuni(ByVal obj As Object, ByVal Osim As String())
        Dim i As Integer = 0
        For Each p As PropertyInfo In obj.GetType().GetProperties()
            If Not p.CanWrite OrElse Osim.Contains(p.Name) Then Continue For
            i += 1
            If p.PropertyType Is GetType(String) Then p.SetValue(obj, p.Name & "-" & i)
            If p.PropertyType Is GetType(Integer) Then p.SetValue(obj, i)
            If p.PropertyType Is GetType(Decimal) Then p.SetValue(obj, i + 0.25D)
        Next
    End Sub

    ' Compares every writable value property but those named.
    Friend Sub Uporedi(ByVal Ocekivan As Object, ByVal Ucitan As Object, ByVal Osim As String())
        For Each p As PropertyInfo In Ocekivan.GetType().GetProperties()
            If Not p.CanWrite OrElse Osim.Contains(p.Name) Then Continue For
            If p.PropertyType.IsValueType OrElse p.PropertyType Is GetType(String) OrElse p.PropertyType Is GetType(Byte()) Then
                Assert.Equal(p.Name & "=" & Tekst(p.GetValue(Ocekivan)), p.Name & "=" & Tekst(p.GetValue(Ucitan)))
            End If
        Next
    End Sub

    Private Function Tekst(ByVal Vrednost As Object) As String
        If TypeOf Vrednost Is Byte() Then Return BitConverter.ToString(CType(Vrednost, Byte()))
        Return Convert.ToString(Vrednost, Globalization.CultureInfo.InvariantCulture)
    End Function

End Module
