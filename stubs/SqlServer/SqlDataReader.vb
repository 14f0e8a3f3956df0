' Stand-in for SQL Server and its client: reads SQLite's rows and gives each column the .NET type that SQL Server
' would give it, from the column's declared T-SQL type (datetime text reads back as Date, bit as Boolean, …).
Imports System.Data.Common
Imports System.Globalization
Imports Microsoft.Data.Sqlite

Namespace System.Data.SqlClient

    Public Class SqlDataReader
        Inherits DbDataReader

        Private ReadOnly _r As SqliteDataReader
        Private ReadOnly _komanda As SqlCommand
        Private ReadOnly _ponasanje As CommandBehavior
        Private _zatvoren As Boolean

        ' Each result is read ahead, so that an expression's column takes its type from its rows.
        Private _redovi As List(Of Object())
        Private _red As Integer
        Private _tipovi() As Type

        Friend Sub New(r As SqliteDataReader, komanda As SqlCommand, ponasanje As CommandBehavior)
            _r = r : _komanda = komanda : _ponasanje = ponasanje
            ' The whole result is read into memory at once, where SqlClient streams rows as Read
            ' asks for them.
            ProcitajUnapred()
        End Sub

        Private Sub ProcitajUnapred()
            If _r Is Nothing Then ReDim _tipovi(-1) : Return
            Dim imaRed As Boolean = _r.FieldCount > 0 AndAlso _r.Read()
            ReDim _tipovi(_r.FieldCount - 1)
            For i As Integer = 0 To _r.FieldCount - 1
                _tipovi(i) = TipKolone(_r.GetDataTypeName(i))
            Next
            _redovi = New List(Of Object()) : _red = -1
            While imaRed
                Dim vrednosti(_r.FieldCount - 1) As Object
                _r.GetValues(vrednosti)
                _redovi.Add(vrednosti)
                imaRed = _r.Read()
            End While
            For i As Integer = 0 To _r.FieldCount - 1
                Dim t As Type = _tipovi(i)
                ' SqlClient takes an expression's type from the query's metadata. Here it comes
                ' from the first row's value, so a column with no rows or a NULL first value
                ' reports Object, and a Long within Int32's range, such as 5, reports Integer.
                If t Is Nothing Then
                    ' an expression: SQL Server's int, decimal and datetime for SQLite's integer, real and datetime text
                    Dim v As Object = If(_redovi.Count > 0, _redovi(0)(i), DBNull.Value)
                    t = If(v Is DBNull.Value, GetType(Object), v.GetType())
                    If t Is GetType(Long) AndAlso CLng(v) <= Integer.MaxValue AndAlso CLng(v) >= Integer.MinValue Then t = GetType(Integer)
                    If t Is GetType(Double) Then t = GetType(Decimal)
                    If TypeOf v Is String AndAlso JeDatum(CStr(v)) Then t = GetType(DateTime)
                End If
                ' a column of numbers is not an integer column when any of its rows is not whole
                Dim k As Integer = i
                If (t Is GetType(Integer) OrElse t Is GetType(Long)) AndAlso _redovi.Exists(Function(red) TypeOf red(k) Is Double) Then t = GetType(Decimal)
                _tipovi(i) = t
            Next
        End Sub

        ''' <summary>The .NET type of a declared T-SQL column type, or Nothing for an expression (SQLite names
        ''' an expression's value TEXT, REAL, INTEGER or BLOB).</summary>
        Friend Shared Function TipKolone(deklarisan As String) As Type
            If String.IsNullOrEmpty(deklarisan) Then Return Nothing
            Dim t As String = deklarisan.ToLowerInvariant()
            If t.Contains("(") Then t = t.Substring(0, t.IndexOf("("c))
            t = t.Trim()
            Select Case t
                Case "rowversion", "varbinary" : Return GetType(Byte())
                Case "datetime", "date" : Return GetType(DateTime)
                Case "bit" : Return GetType(Boolean)
                Case "decimal" : Return GetType(Decimal)
                Case "tinyint" : Return GetType(Byte)
                Case "smallint" : Return GetType(Short)
                Case "bigint" : Return GetType(Long)
                Case "int", "integer" : Return GetType(Integer)
                Case "float" : Return GetType(Double)
                Case "char", "nvarchar" : Return GetType(String)
            End Select
            ' Other declared names, such as varchar, money, uniqueidentifier or datetime2, also
            ' give Nothing. Such a column is then typed from its first value like an expression,
            ' not as SQL Server types it.
            Return Nothing
        End Function

        Friend Shared Function JeDatum(s As String) As Boolean
            Return s.Length >= 19 AndAlso s.Length <= 23 AndAlso s(4) = "-"c AndAlso s(7) = "-"c AndAlso s(10) = " "c AndAlso s(13) = ":"c AndAlso
                DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, Nothing)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return _tipovi(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Dim v As Object = _redovi(_red)(ordinal)
            If v Is DBNull.Value Then Return v
            Dim t As Type = GetFieldType(ordinal)
            If v.GetType() Is t Then Return v
            If t Is GetType(DateTime) Then
                Dim d As DateTime
                If TypeOf v Is String AndAlso DateTime.TryParse(CStr(v), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
                Return v
            End If
            If t Is GetType(Boolean) Then
                If TypeOf v Is String Then Return Boolean.Parse(CStr(v))
                Return Convert.ToInt64(v) <> 0
            End If
            If t Is GetType(Byte()) Then
                If TypeOf v Is String Then Return Text.Encoding.UTF8.GetBytes(CStr(v))
                Return v
            End If
            ' A value that does not convert, such as a Long outside Int32's range in an int
            ' column, comes back in SQLite's type. GetValue can then disagree with GetFieldType,
            ' which SqlClient never allows.
            If t Is GetType(Integer) AndAlso TypeOf v Is Long AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then Return v
            Try
                Return Convert.ChangeType(v, t, CultureInfo.InvariantCulture)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
                Return v
            End Try
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return If(_r Is Nothing, 0, _r.FieldCount)
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _r IsNot Nothing AndAlso _r.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _zatvoren
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return If(_r Is Nothing, -1, _r.RecordsAffected)
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            If _r Is Nothing Then Return False
            _red += 1
            Return _red < _redovi.Count
        End Function

        Public Overrides Function NextResult() As Boolean
            If _r Is Nothing OrElse Not _r.NextResult() Then Return False
            ProcitajUnapred()
            Return True
        End Function

        Public Overrides Sub Close()
            If _zatvoren Then Return
            _zatvoren = True
            If _r IsNot Nothing Then
                Try
                    ' run the rest of the batch, as SQL Server does when the reader closes
                    While _r.NextResult() : End While
                Finally
                    _r.Dispose()
                End Try
            End If
            If (_ponasanje And CommandBehavior.CloseConnection) <> 0 AndAlso _komanda.Connection IsNot Nothing Then _komanda.Connection.Close()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _r.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return _r.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _r.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return GetValue(ordinal) Is DBNull.Value
        End Function

        ''' <summary>
        ''' The typed getters go through Convert, so GetInt32 on a bigint or decimal column, for
        ''' example, succeeds when the value fits. SqlClient throws InvalidCastException on any type
        ''' mismatch.
        ''' </summary>
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return Kopiraj(CType(GetValue(ordinal), Byte()), dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return Kopiraj(GetString(ordinal).ToCharArray(), dataOffset, buffer, bufferOffset, length)
        End Function

        Private Shared Function Kopiraj(Of T)(izvor() As T, dataOffset As Long, buffer() As T, bufferOffset As Integer, length As Integer) As Long
            If buffer Is Nothing Then Return izvor.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, izvor.Length - dataOffset)))
            Array.Copy(izvor, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As DateTime
            Return Convert.ToDateTime(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Dim v As Object = GetValue(ordinal)
            Return If(TypeOf v Is Byte(), New Guid(CType(v, Byte())), Guid.Parse(CStr(v)))
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me, (_ponasanje And CommandBehavior.CloseConnection) <> 0)
        End Function

    End Class

End Namespace
