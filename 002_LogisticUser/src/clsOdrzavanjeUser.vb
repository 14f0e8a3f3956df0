' Returns the last backup date exactly as clsOdrzavanjeData reports it, adding nothing.
Option Strict On
Option Explicit On
Imports Logistic.Data
Imports Logistic.General

Public Class clsOdrzavanjeUser
    Public Function VratiDatumPoslednjiBackup() As Date
        Dim objBackup As New clsOdrzavanjeData

        Return objBackup.VratiDatumPoslednjiBackup()
    End Function
End Class
