' Pass-through for per-procedure field settings and levies. Loads are keyed by PostupakID, and
' saves hand the whole typed DataSet to clsPodesavanjeRubrikaData with no checks added at this
' level.
Option Strict On
Option Explicit On
Imports Logistic.Data
Imports Logistic.General

Public Class clsPodesavanjeRubrikaUser
    Public Function UcitajPodesavanjeRubrika(PostupakID As Integer) As DSPodesavanjeRubrika
        Dim obj As New clsPodesavanjeRubrikaData

        Return obj.UcitajPodesavanjeRubrika(PostupakID)
    End Function

    Public Sub SnimiPodesavanjeRubrika(DSRubrike As DSPodesavanjeRubrika)
        Dim obj As New clsPodesavanjeRubrikaData

        obj.SnimiPodesavanjeRubrika(DSRubrike)
    End Sub

    Public Function UcitajDazbineZaPostupak(PostupakID As Integer) As DSPostupakDazbine
        Dim obj As New clsPodesavanjeRubrikaData

        Return obj.UcitajDazbineZaPostupak(PostupakID)
    End Function

    ''' <summary>
    ''' The whole DSPostupakDazbine is passed on, and the data layer decides which rows are written.
    ''' </summary>
    Public Sub SnimiPostupakDazbine(PostupakDazbine As DSPostupakDazbine)
        Dim obj As New clsPodesavanjeRubrikaData

        obj.SnimiPostupakDazbine(PostupakDazbine)
    End Sub
End Class
