' Business layer for organisational units. It checks the three-character unit code on the save,
' insert and default-save paths, and turns the single default-unit row into a clsOrgJed. Insert,
' save and update all end in clsOrgJedData.SnimiOrgJed, while the default unit has its own save
' and load calls.
Option Strict On
Option Explicit On
Imports Logistic.Data
Imports Logistic.General

Public Class clsOrgJedUser

    Public Function UcitajOrgJedinice() As DSOrgJed
        Dim obj As New clsOrgJedData

        Return obj.UcitajOrgJedinice()
    End Function

    Public Sub SnimiOrgJed(objOrgJed As clsOrgJed)
        Dim obj As New clsOrgJedData

        ' Length is taken without Trim, so a code of two letters plus a trailing space counts as
        ' three characters and passes, while two letters alone fail.
        If objOrgJed.OrgJedID.Length <> 3 Then
            Throw New DataValidationException("Šifra organizacione jedinice mora imati tačno tri karaktera!", 1)
        End If
        obj.SnimiOrgJed(objOrgJed)
    End Sub

    Public Sub InsertOrgJed(objOrgJed As clsOrgJed)
        Dim obj As New clsOrgJedData

        If objOrgJed.OrgJedID.Length <> 3 Then
            Throw New DataValidationException("Šifra organizacione jedinice mora imati tačno tri karaktera!", 1)
        End If
        ' Makes the same length check and the same data call as SnimiOrgJed.
        obj.SnimiOrgJed(objOrgJed)
    End Sub

    Public Sub AzurirajOrgJed(objOrgJed As clsOrgJed)
        Dim obj As New clsOrgJedData

        ' No length check runs on this path before SnimiOrgJed.
        obj.SnimiOrgJed(objOrgJed)
    End Sub

    Public Sub SnimiDefaultOrgJed(objOrgJed As clsOrgJed)
        Dim obj As New clsOrgJedData

        If objOrgJed.OrgJedID.Length <> 3 Then
            Throw New DataValidationException("Šifra organizacione jedinice mora imati tačno tri karaktera!", 1)
        End If
        obj.SnimiDefaultOrgJed(objOrgJed)
    End Sub

    Public Function UcitajDefaultOrgJedinicu() As clsOrgJed
        Dim objOrgJed As New clsOrgJed
        Dim dsOrgJed As DSOrgJed
        Dim obj As New clsOrgJedData

        dsOrgJed = obj.UcitajDefaultOrgJedinicu()

        ' Exactly one default unit row is required; zero or several rows raise a plain Exception
        ' rather than a DataValidationException.
        If dsOrgJed.OrgJed.Count <> 1 Then
            Throw New System.Exception("Geška prilikom učitavanja lokalne organizacione jedinice!")
        End If

        objOrgJed.Mesto = dsOrgJed.OrgJed(0).Mesto
        objOrgJed.Naziv = dsOrgJed.OrgJed(0).Naziv
        objOrgJed.OrgJedID = dsOrgJed.OrgJed(0).OrgJedID
        objOrgJed.OJNAPID = dsOrgJed.OrgJed(0).OJNAPID
        objOrgJed.IsCurrent = dsOrgJed.OrgJed(0).IsCurrent

        Return objOrgJed
    End Function
End Class
