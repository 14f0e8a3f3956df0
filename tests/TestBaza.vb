Imports System.IO
Imports Logistic.Data

''' <summary>
''' A fresh database for one test: a new temp folder plays the server, and the database is created
''' there through clsDBAdminUser, as the program creates it.
''' </summary>
Public Module TestBaza

    Public Function NovaBaza(Optional ByVal NazivBaze As String = "Logistic") As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "logistic-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        clsKonekcija.ConnectionString = "Data Source=" & Folder & ";Initial Catalog=" & NazivBaze
        Dim Admin As New clsDBAdminUser
        Admin.KreirajBazuPodataka(NazivBaze, Path.Combine(Folder, NazivBaze & ".mdf"), Path.Combine(Folder, NazivBaze & "_log.ldf"))
        Return Folder
    End Function

End Module
