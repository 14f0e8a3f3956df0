Imports System.IO
Imports Logistic.Data

''' <summary>
''' The library's one short example: it does the host program's part. The folder given as the
''' argument plays the database server.
''' </summary>
Module Primer

    Sub Main(ByVal args() As String)
        Dim Folder As String = Path.GetFullPath(If(args.Length > 0, args(0), "primer-server"))
        Directory.CreateDirectory(Folder)
        clsKonekcija.ConnectionString = "Data Source=" & Folder & ";Initial Catalog=Logistic"

        Dim Admin As New clsDBAdminUser
        Admin.KreirajBazuPodataka("Logistic", Path.Combine(Folder, "Logistic.mdf"), Path.Combine(Folder, "Logistic_log.ldf"))
        Console.WriteLine("Baza podataka je kreirana:")
        For Each Red As DataRow In Admin.UcitajLokacijuBaze().Rows
            Console.WriteLine("  " & String.Join(" | ", Red.ItemArray))
        Next
    End Sub

End Module
