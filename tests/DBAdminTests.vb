' Exercises database administration against a freshly made database: schema creation, data and log
' file locations, backup, restore under a new name, attaching a copied data file, and the time of
' the last backup. Each test first calls TestBaza.NovaBaza and works in the folder it returns. The
' helpers write a one-row ProbaBaze table into the current database and read its names back
' through any connection string, so a restored or attached copy is judged by the rows it carries.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions
Imports Logistic.Data

''' <summary>Database administration (clsDBAdminUser) and maintenance (clsOdrzavanjeUser).</summary>
Public Class DBAdminTests

    ''' <summary>
    ''' Reads every Naziv in ProbaBaze, sorted, so the tests can compare whole lists with
    ''' Assert.Equal.
    ''' </summary>
    Private Shared Function Nazivi(ByVal Konekcija As String) As List(Of String)
        Dim Lista As New List(Of String)
        Using cn As New SqlConnection(Konekcija)
            cn.Open()
            Using cmd As New SqlCommand("SELECT Naziv FROM dbo.ProbaBaze ORDER BY Naziv", cn)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Lista.Add(r.GetString(0))
                    End While
                End Using
            End Using
        End Using
        Return Lista
    End Function

    Private Shared Function Baza(ByVal Folder As String, ByVal Naziv As String) As String
        Return "Data Source=" & Folder & ";Initial Catalog=" & Naziv
    End Function

    ''' <summary>
    ''' Writes one known row into the current database before a backup or a file copy.
    ''' </summary>
    Private Shared Sub ProbnaTabela(ByVal Naziv As String)
        Unesi("CREATE TABLE dbo.ProbaBaze (Naziv nvarchar(50) NOT NULL)")
        Unesi("INSERT INTO dbo.ProbaBaze (Naziv) VALUES (@p0)", Naziv)
    End Sub

    <Fact>
    Public Sub KreirajBazuPodataka_BazaITabeleSemePostoje()
        Dim Folder = TestBaza.NovaBaza()

        Assert.True(File.Exists(Path.Combine(Folder, "Logistic.mdf")))
        Assert.True(File.Exists(Path.Combine(Folder, "Logistic_log.ldf")))
        Dim asm = GetType(clsDBAdminData).Assembly
        For Each Skripta In asm.GetManifestResourceNames().Where(Function(n) n.StartsWith("Schema."))
            Dim Sadrzaj = New StreamReader(asm.GetManifestResourceStream(Skripta)).ReadToEnd()
            ' Takes each table or view name from the schema scripts, with optional dbo. and
            ' brackets. For example, "CREATE TABLE dbo.[Roba]" gives group 2 "Roba". Every such
            ' object must exist and be empty.
            For Each m As Match In Regex.Matches(Sadrzaj, "CREATE\s+(TABLE|VIEW)\s+(?:dbo\.)?\[?(\w+)\]?", RegexOptions.IgnoreCase)
                Using cn As New SqlConnection(clsKonekcija.ConnectionString)
                    cn.Open()
                    Using cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.[" & m.Groups(2).Value & "]", cn)
                        Assert.Equal(0, CInt(cmd.ExecuteScalar()))
                    End Using
                End Using
            Next
        Next
    End Sub

    <Fact>
    Public Sub UcitajLokacijuBaze_PutanjeFajlovaPodatakaILoga()
        Dim Folder = TestBaza.NovaBaza()

        Dim Fajlovi = New clsDBAdminUser().UcitajLokacijuBaze()

        Assert.Equal(2, Fajlovi.Rows.Count)
        Assert.Equal(Path.Combine(Folder, "Logistic.mdf"), CStr(Fajlovi.Select("type_desc = 'ROWS'")(0)("physical_name")))
        Assert.Equal(Path.Combine(Folder, "Logistic_log.ldf"), CStr(Fajlovi.Select("type_desc = 'LOG'")(0)("physical_name")))
    End Sub

    <Fact>
    Public Sub BackUpBazePodataka_ObePutanjeDajuBekap()
        Dim Folder = TestBaza.NovaBaza()
        ProbnaTabela("pre bekapa")

        Dim Admin As New clsDBAdminUser
        Assert.True(New clsDBAdminData().GetSQLVersion() >= 10)
        Admin.BackUpBazePodataka("Logistic", Path.Combine(Folder, "Logistic2008.bak"))
        Call New clsDBAdminData().BackUpBazePodataka("Logistic", Path.Combine(Folder, "Logistic.bak"))

        ' Both backups are restored under new names into new files, and each must hold exactly the
        ' row written before the backup.
        Admin.RestoreBazePodataka("Iz2008", Path.Combine(Folder, "Logistic2008.bak"), Path.Combine(Folder, "Iz2008.mdf"), Path.Combine(Folder, "Iz2008_log.ldf"))
        Admin.RestoreBazePodataka("IzStarog", Path.Combine(Folder, "Logistic.bak"), Path.Combine(Folder, "IzStarog.mdf"), Path.Combine(Folder, "IzStarog_log.ldf"))
        Assert.Equal({"pre bekapa"}, Nazivi(Baza(Folder, "Iz2008")))
        Assert.Equal({"pre bekapa"}, Nazivi(Baza(Folder, "IzStarog")))
    End Sub

    <Fact>
    Public Sub RestoreBazePodataka_NovaBazaUNovimFajlovimaImaPodatkeBekapa()
        Dim Folder = TestBaza.NovaBaza()
        ProbnaTabela("pre bekapa")
        Dim Admin As New clsDBAdminUser
        Admin.BackUpBazePodataka("Logistic", Path.Combine(Folder, "Logistic.bak"))
        Unesi("INSERT INTO dbo.ProbaBaze (Naziv) VALUES (@p0)", "posle bekapa")

        Admin.RestoreBazePodataka("Vracena", Path.Combine(Folder, "Logistic.bak"), Path.Combine(Folder, "Vracena.mdf"), Path.Combine(Folder, "Vracena_log.ldf"))

        Assert.Equal({"pre bekapa"}, Nazivi(Baza(Folder, "Vracena")))
        ' The original keeps both rows. ORDER BY puts "posle bekapa" first because 'o' sorts
        ' before 'r'.
        Assert.Equal({"posle bekapa", "pre bekapa"}, Nazivi(clsKonekcija.ConnectionString))
        ' Pointing the shared connection string at the restored copy shows that UcitajLokacijuBaze
        ' reports the files of whichever database is current.
        clsKonekcija.ConnectionString = Baza(Folder, "Vracena")
        Dim Fajlovi = Admin.UcitajLokacijuBaze()
        Assert.Equal(Path.Combine(Folder, "Vracena.mdf"), CStr(Fajlovi.Select("type_desc = 'ROWS'")(0)("physical_name")))
        Assert.Equal(Path.Combine(Folder, "Vracena_log.ldf"), CStr(Fajlovi.Select("type_desc = 'LOG'")(0)("physical_name")))
    End Sub

    <Fact>
    Public Sub AttachBazePodataka_PrikljucenaBazaSeOtvaraPodImenom()
        Dim Folder = TestBaza.NovaBaza()
        ProbnaTabela("u fajlu")
        Dim Drugi = TestBaza.NovaBaza()
        ' Only the data file is copied, so the log path passed to the attach call names a file
        ' that does not exist.
        File.Copy(Path.Combine(Folder, "Logistic.mdf"), Path.Combine(Drugi, "Prikljucena.mdf"))

        Call New clsDBAdminUser().AttachBazePodataka("Prikljucena", Path.Combine(Drugi, "Prikljucena.mdf"), Path.Combine(Drugi, "Prikljucena_log.ldf"))

        Assert.Equal({"u fajlu"}, Nazivi(Baza(Drugi, "Prikljucena")))
    End Sub

    <Fact>
    Public Sub VratiDatumPoslednjiBackup_VremePoslednjegBekapa()
        Dim Folder = TestBaza.NovaBaza()
        Dim Odrzavanje As New clsOdrzavanjeUser
        Assert.Equal(Date.MinValue, Odrzavanje.VratiDatumPoslednjiBackup())

        ' A one-second margin on each side allows for the clock's resolution when the backup time
        ' is compared.
        Dim Pre = Now.AddSeconds(-1)
        Call New clsDBAdminUser().BackUpBazePodataka("Logistic", Path.Combine(Folder, "Logistic.bak"))
        Dim Posle = Now.AddSeconds(1)

        Assert.InRange(Odrzavanje.VratiDatumPoslednjiBackup(), Pre, Posle)
    End Sub

End Class
