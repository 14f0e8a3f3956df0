' Loads and saves, for one procedure (PostupakID), the field settings in PodesavanjeRubrika and
' the duties with their ways of payment in PostupakDazbine. Both saves walk the typed table's rows
' and turn each RowState into an INSERT, UPDATE or DELETE, with the last two keyed on the row's
' original key values. All the statements of one save run in one transaction. Row states are
' accepted only after the commit, so a DataSet whose save failed keeps its pending changes.
Imports Logistic.General

''' <summary>
''' Field settings and duties per procedure. A save writes the added, changed and deleted rows
''' of the DataSet in one transaction, then accepts the changes.
''' </summary>
Public Class clsPodesavanjeRubrikaData

    Public Function UcitajPodesavanjeRubrika(PostupakID As Integer) As DSPodesavanjeRubrika
        Dim ds As New DSPodesavanjeRubrika
        ' Rows come sorted by Rubrika, and only the five columns that the save writes back are
        ' read.
        Napuni(ds.PodesavanjeRubrika, "SELECT PostupakID, Rubrika, Obavezna, Vidljiva, PodrazumevanaVrednost FROM dbo.PodesavanjeRubrika WHERE PostupakID = @PostupakID ORDER BY Rubrika", _
               "@PostupakID", PostupakID)
        Return ds
    End Function

    Public Sub SnimiPodesavanjeRubrika(DSRubrike As DSPodesavanjeRubrika)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For Each row As DSPodesavanjeRubrika.PodesavanjeRubrikaRow In DSRubrike.PodesavanjeRubrika
                    Dim cmd As SqlCommand = Nothing
                    ' Unchanged rows match no Case and leave cmd as Nothing, so they are skipped
                    ' and only edited rows reach the database.
                    Select Case row.RowState
                        Case DataRowState.Added
                            cmd = New SqlCommand("INSERT INTO dbo.PodesavanjeRubrika (PostupakID, Rubrika, Obavezna, Vidljiva, PodrazumevanaVrednost) VALUES (@PostupakID, @Rubrika, @Obavezna, @Vidljiva, @PodrazumevanaVrednost)", cn, tr)
                        Case DataRowState.Modified
                            ' The WHERE clause uses the key as it was loaded, so a row whose key
                            ' was edited is still found. For example, Rubrika changed from 5 to 7
                            ' updates the row stored under 5 and writes 7.
                            cmd = New SqlCommand("UPDATE dbo.PodesavanjeRubrika SET PostupakID = @PostupakID, Rubrika = @Rubrika, Obavezna = @Obavezna, Vidljiva = @Vidljiva, PodrazumevanaVrednost = @PodrazumevanaVrednost " +
                                                 "WHERE PostupakID = @StariPostupakID AND Rubrika = @StaraRubrika", cn, tr)
                        Case DataRowState.Deleted
                            cmd = New SqlCommand("DELETE FROM dbo.PodesavanjeRubrika WHERE PostupakID = @StariPostupakID AND Rubrika = @StaraRubrika", cn, tr)
                    End Select
                    If cmd Is Nothing Then Continue For
                    ' A deleted row's current values cannot be read, since reading them throws, so
                    ' deletes bind only the Original version. An added row has no Original
                    ' version, so inserts bind only the current values.
                    If row.RowState <> DataRowState.Deleted Then
                        cmd.Parameters.AddWithValue("@PostupakID", row("PostupakID"))
                        cmd.Parameters.AddWithValue("@Rubrika", row("Rubrika"))
                        cmd.Parameters.AddWithValue("@Obavezna", row("Obavezna"))
                        cmd.Parameters.AddWithValue("@Vidljiva", row("Vidljiva"))
                        cmd.Parameters.AddWithValue("@PodrazumevanaVrednost", row("PodrazumevanaVrednost"))
                    End If
                    If row.RowState <> DataRowState.Added Then
                        cmd.Parameters.AddWithValue("@StariPostupakID", row("PostupakID", DataRowVersion.Original))
                        cmd.Parameters.AddWithValue("@StaraRubrika", row("Rubrika", DataRowVersion.Original))
                    End If
                    ' Rows are sent in the table's order, each as its own statement inside the
                    ' transaction.
                    cmd.ExecuteNonQuery()
                Next
                tr.Commit()
            Catch
                tr.Rollback()
                ' The exception leaves before AcceptChanges runs, so the rows keep their Added,
                ' Modified and Deleted states and the same DataSet can be saved again.
                Throw
            End Try
        End Using
        ' AcceptChanges runs only after the commit. It removes deleted rows and marks the rest
        ' Unchanged, so a second save does not send the same changes again.
        DSRubrike.AcceptChanges()
    End Sub

    Public Function UcitajDazbineZaPostupak(PostupakID As Integer) As DSPostupakDazbine
        Dim ds As New DSPostupakDazbine
        Napuni(ds.PostupakDazbine, "SELECT PostupakID, Dazbina, NacinPlacanja FROM dbo.PostupakDazbine WHERE PostupakID = @PostupakID ORDER BY Dazbina", _
               "@PostupakID", PostupakID)
        Return ds
    End Function

    Public Sub SnimiPostupakDazbine(PostupakDazbine As DSPostupakDazbine)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' This follows the same scheme as SnimiPodesavanjeRubrika, with PostupakID and
                ' Dazbina as the key; NacinPlacanja is the only other column written.
                For Each row As DSPostupakDazbine.PostupakDazbineRow In PostupakDazbine.PostupakDazbine
                    Dim cmd As SqlCommand = Nothing
                    Select Case row.RowState
                        Case DataRowState.Added
                            cmd = New SqlCommand("INSERT INTO dbo.PostupakDazbine (PostupakID, Dazbina, NacinPlacanja) VALUES (@PostupakID, @Dazbina, @NacinPlacanja)", cn, tr)
                        Case DataRowState.Modified
                            cmd = New SqlCommand("UPDATE dbo.PostupakDazbine SET PostupakID = @PostupakID, Dazbina = @Dazbina, NacinPlacanja = @NacinPlacanja " +
                                                 "WHERE PostupakID = @StariPostupakID AND Dazbina = @StaraDazbina", cn, tr)
                        Case DataRowState.Deleted
                            cmd = New SqlCommand("DELETE FROM dbo.PostupakDazbine WHERE PostupakID = @StariPostupakID AND Dazbina = @StaraDazbina", cn, tr)
                    End Select
                    If cmd Is Nothing Then Continue For
                    If row.RowState <> DataRowState.Deleted Then
                        cmd.Parameters.AddWithValue("@PostupakID", row("PostupakID"))
                        cmd.Parameters.AddWithValue("@Dazbina", row("Dazbina"))
                        cmd.Parameters.AddWithValue("@NacinPlacanja", row("NacinPlacanja"))
                    End If
                    If row.RowState <> DataRowState.Added Then
                        cmd.Parameters.AddWithValue("@StariPostupakID", row("PostupakID", DataRowVersion.Original))
                        cmd.Parameters.AddWithValue("@StaraDazbina", row("Dazbina", DataRowVersion.Original))
                    End If
                    cmd.ExecuteNonQuery()
                Next
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
        PostupakDazbine.AcceptChanges()
    End Sub

End Class
