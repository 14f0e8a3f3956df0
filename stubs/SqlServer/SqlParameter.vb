' Stand-in for SQL Server and its client: a named command parameter and the command's collection of them.
Imports System.Data.Common

Namespace System.Data.SqlClient

    Public Class SqlParameter
        Inherits DbParameter

        Private _ime As String = ""
        Private _vrednost As Object

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, value As Object)
            _ime = parameterName : _vrednost = value
        End Sub

        ''' <summary>
        ''' DbType stays String whatever Value holds and is never used, while SqlClient infers it
        ''' from Value until it is set.
        ''' </summary>
        Public Overrides Property DbType As DbType = DbType.String
        ''' <summary>
        ''' Direction is only stored. Every parameter goes to SQLite as input, and no output or
        ''' return value is written back, unlike in SqlClient.
        ''' </summary>
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property ParameterName As String
            Get
                Return _ime
            End Get
            Set(value As String)
                _ime = If(value, "")
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return _vrednost
            End Get
            Set(value As Object)
                _vrednost = value
            End Set
        End Property

        ''' <summary>
        ''' Does nothing here, while in SqlClient it drops an explicitly set type so that DbType is
        ''' inferred from Value again.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub

        ''' <summary>The value as SQLite stores it: DateTime as fixed text, Boolean as 0/1, Decimal as REAL, NULL for Nothing.</summary>
        Friend Function ZaSqlite() As Object
            Dim v As Object = _vrednost
            If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
            If TypeOf v Is DateTime Then Return CDate(v).ToString(TSql.FormatDatuma, Globalization.CultureInfo.InvariantCulture)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is Decimal Then Return CDbl(v)
            If TypeOf v Is [Enum] Then Return Convert.ToInt64(v)
            If TypeOf v Is Char Then Return v.ToString()
            Return v
        End Function

    End Class

    Public Class SqlParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _lista As New List(Of SqlParameter)

        Public Overloads Function Add(value As SqlParameter) As SqlParameter
            ' SqlClient throws for Nothing or for a parameter already in another collection, but
            ' this adds either one without a check.
            _lista.Add(value)
            Return value
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As SqlParameter
            Return Add(New SqlParameter(parameterName, value))
        End Function

        Public Overrides Function Add(value As Object) As Integer
            _lista.Add(CType(value, SqlParameter))
            Return _lista.Count - 1
        End Function

        Default Public Shadows Property Item(index As Integer) As SqlParameter
            Get
                Return _lista(index)
            End Get
            Set(value As SqlParameter)
                _lista(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(parameterName As String) As SqlParameter
            Get
                Dim i As Integer = IndexOf(parameterName)
                If i < 0 Then Throw New IndexOutOfRangeException("An SqlParameter with ParameterName '" & parameterName & "' is not contained by this SqlParameterCollection.")
                Return _lista(i)
            End Get
            Set(value As SqlParameter)
                _lista(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _lista.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _lista
            End Get
        End Property

        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _lista.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _lista.Contains(TryCast(value, SqlParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_lista, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _lista.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _lista(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return Item(parameterName)
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _lista.IndexOf(TryCast(value, SqlParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Dim ime As String = parameterName.TrimStart("@"c)
            Return _lista.FindIndex(Function(p) p.ParameterName.TrimStart("@"c).Equals(ime, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _lista.Insert(index, CType(value, SqlParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _lista.Remove(CType(value, SqlParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _lista.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _lista.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _lista(index) = CType(value, SqlParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _lista(IndexOf(parameterName)) = CType(value, SqlParameter)
        End Sub

        Friend Function Lista() As List(Of SqlParameter)
            Return _lista
        End Function

    End Class

End Namespace
