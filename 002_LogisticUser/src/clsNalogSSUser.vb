' Business rules for SS orders and their vehicle and document specifications, built on
' clsNalogSSData. Every write except SnimiBrojJCI first asks the data layer for the order status
' and refuses unless it is 0. Deleting a whole order adds type and ERP-status gates. Saving the
' order also requires the caller's local organisational unit to be named on the order. Reads and
' the JCI update go straight through, and each method creates its own clsNalogSSData, so nothing
' is shared between calls.
Option Strict On
Option Explicit On
Imports Logistic.Data
Imports Logistic.General

Public Class clsNalogSSUser

    Public Function UcitajNalogSS(BrojNaloga As String) As DSNalogSS
        Dim obj As New clsNalogSSData

        Return obj.UcitajNalog(BrojNaloga)
    End Function

    Public Sub SnimiNalogSS(objDSNalog As DSNalogSS, OJLokal As String)
        Dim obj As New clsNalogSSData

        Dim StatusNaloga As Integer

        ' The status is looked up by the order number in the first NalogSS row, so objDSNalog must
        ' hold at least one row; with no rows, indexing row 0 throws before any check runs.
        StatusNaloga = obj.VratiStatusNaloga(objDSNalog.NalogSS(0).BrojNaloga)

        If StatusNaloga <> 0 Then
            Throw New DataValidationException("Ne možete snimati nalog sa datim statusom!", 1)
        End If

        ' Select Case takes the first match in the order komercijala, carinski, izvrsilac. If
        ' OJLokal equals both OJKom and OJCar, only SnimiNalogKomercijala runs. A unit that
        ' matches none of the three is refused with code 1.
        Select Case OJLokal
            Case objDSNalog.NalogSS(0).OJKom 'komercijala
                obj.SnimiNalogKomercijala(objDSNalog)
            Case objDSNalog.NalogSS(0).OJCar 'carinski
                obj.AzurirajNalogCarinski(objDSNalog)
            Case objDSNalog.NalogSS(0).OJIzvrs 'izvrsilac
                obj.AzurirajNalogIzvrsilac(objDSNalog)
            Case Else
                Throw New DataValidationException("Nemate pravo da snimiate izmene na nalogu!" & vbNewLine & _
                                              "Vaša O.J. nije upsana na nalogu!", 1)
        End Select


    End Sub

    Public Sub ObrisiNalogSS(BrojNaloga As String)
        Dim obj As New clsNalogSSData
        Dim StatusNaloga As Integer
        Dim TipNaloga As Integer
        Dim ERPStatus As Integer

        ' Three gates run in this order before anything is deleted: status 0, type 1 (the message
        ' calls it LOKALNI), then ERP status 0. Each failure throws code 1 with its own message;
        ' for example, a local order with ERP status 2 passes the first two gates and stops at the
        ' third.
        StatusNaloga = obj.VratiStatusNaloga(BrojNaloga)

        If StatusNaloga <> 0 Then
            Throw New DataValidationException("Ne možete brisati nalog sa datim statusom!", 1)
        End If

        TipNaloga = obj.TipZaNalogSS(BrojNaloga)
        If TipNaloga <> 1 Then
            Throw New DataValidationException("Samo se tip naloga LOKALNI može brisati!", 1)
        End If

        ERPStatus = obj.ERPStatusZaNalogSS(BrojNaloga)
        If ERPStatus <> 0 Then
            Throw New DataValidationException("Samo se nalog sa ERP statusom  U PRIPREMI može obrisati!", 1)
        End If


        obj.ObrisiNalog(BrojNaloga)
    End Sub

    Public Function UcitajSpecifikacijuVozila(BrojNaloga As String) As DSSpecVozilaNalogSS
        Dim obj As New clsNalogSSData

        Return obj.UcitajSpecifikacijuVozila(BrojNaloga)
    End Function

    Public Sub SnimiSpecifikacijuVozila(BrojNaloga As String, objDS As DSSpecVozilaNalogSS)
        Dim obj As New clsNalogSSData
        Dim StatusNaloga As Integer

        ' The status gate uses the BrojNaloga argument, and the rows in objDS are saved as given,
        ' without being matched against that number.
        StatusNaloga = obj.VratiStatusNaloga(BrojNaloga)

        If StatusNaloga <> 0 Then
            Throw New DataValidationException("Ne možete snimati nalog sa datim statusom!", 1)
        End If

        obj.SnimiSpecifikacijuVozila(objDS)
    End Sub

    Public Sub ObrisiSpecifikacijuVozila(BrojNaloga As String, RedniBroj As Integer)
        Dim obj As New clsNalogSSData
        Dim StatusNaloga As Integer

        ' Removing a vehicle row is gated the same way as saving one and reuses the save message.
        StatusNaloga = obj.VratiStatusNaloga(BrojNaloga)

        If StatusNaloga <> 0 Then
            Throw New DataValidationException("Ne možete snimati nalog sa datim statusom!", 1)
        End If


        obj.ObrisiSpecifikacijuVozila(BrojNaloga, RedniBroj)
    End Sub

    Public Function UcitajSpecifikacijuIsprava(BrojNaloga As String) As DSSpecIspravaNalogSS
        Dim obj As New clsNalogSSData

        Return obj.UcitajSpecifikacijuIsprava(BrojNaloga)
    End Function

    Public Sub SnimiSpecifikacijuIsprava(BrojNaloga As String, objDS As DSSpecIspravaNalogSS)
        Dim obj As New clsNalogSSData
        Dim StatusNaloga As Integer

        StatusNaloga = obj.VratiStatusNaloga(BrojNaloga)

        If StatusNaloga <> 0 Then
            Throw New DataValidationException("Ne možete snimati nalog sa datim statusom!", 1)
        End If

        obj.SnimiSpecifikacijuIsprava(objDS)
    End Sub

    Public Sub ObrisiSpecifikacijuIsprava(BrojNaloga As String, RedniBroj As Integer)
        Dim obj As New clsNalogSSData
        Dim StatusNaloga As Integer

        ' The same status-0 gate as the vehicle delete runs before the document row is removed.
        StatusNaloga = obj.VratiStatusNaloga(BrojNaloga)

        If StatusNaloga <> 0 Then
            Throw New DataValidationException("Ne možete snimati nalog sa datim statusom!", 1)
        End If

        obj.ObrisiSpecifikacijuIsprava(BrojNaloga, RedniBroj)
    End Sub

    ''' <summary>
    ''' Plain read of the ERP status; ObrisiNalogSS uses the data layer's ERPStatusZaNalogSS for its
    ''' gate instead.
    ''' </summary>
    Public Function DajStatusERP(BrojNaloga As String) As Integer
        Dim obj As New clsNalogSSData

        Return obj.DajStatusERP(BrojNaloga)
    End Function

    ''' <summary>
    ''' Unlike the other writes in this class, no status check runs before the JCI number is stored.
    ''' </summary>
    Public Sub SnimiBrojJCI(BrojNaloga As String, BrojJCI As String)
        Dim obj As New clsNalogSSData

        obj.SnimiBrojJCI(BrojNaloga, BrojJCI)
    End Sub
End Class
