' Forwards each call to a fresh clsDBAdminData instance with its arguments unchanged. The class
' keeps no state, so calls are independent and this layer allows them in any order.
Imports Logistic.Data, System.Data

Public Class clsDBAdminUser

    Public Sub KreirajBazuPodataka(ByVal NazivBaze As String, ByVal DBFajl As String, ByVal LogFajl As String)
        Dim LoD As New clsDBAdminData()
        LoD.KreirajBazuPodataka(NazivBaze, DBFajl, LogFajl)
    End Sub

    Public Function UcitajLokacijuBaze() As System.Data.DataTable
        Dim LoD As New clsDBAdminData()
        Return LoD.UcitajLokacijuBaze
    End Function

    Public Sub RestoreBazePodataka(ByVal NazivBaze As String, ByVal PutanjaBakFajla As String, ByVal DataFajl As String, ByVal LogFajl As String)
        Dim LoD As New clsDBAdminData()
        LoD.RestoreBazePodataka(NazivBaze, PutanjaBakFajla, DataFajl, LogFajl)
    End Sub

    Public Sub BackUpBazePodataka(ByVal NazivBaze As String, ByVal NazivFajla As String)
        Dim LoD As New clsDBAdminData()
        ' This is the only decision in the class. A GetSQLVersion value below 10 (for example 9)
        ' goes to BackUpBazePodataka, while 10 or higher (for example 10 or 11) goes to
        ' BackUpBazePodataka2008.
        If LoD.GetSQLVersion < 10 Then
            LoD.BackUpBazePodataka(NazivBaze, NazivFajla)
        Else
            LoD.BackUpBazePodataka2008(NazivBaze, NazivFajla)
        End If
    End Sub

    Public Sub AttachBazePodataka(ByVal NazivBaze As String, ByVal MDFFajl As String, ByVal LDFFajl As String)
        Dim LoD As New clsDBAdminData()
        LoD.AttachBazePodataka(NazivBaze, MDFFajl, LDFFajl)
    End Sub
End Class
