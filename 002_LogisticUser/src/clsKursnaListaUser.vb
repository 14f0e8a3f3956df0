' Thin pass-through for exchange-rate lists. Every method creates a new clsKursnaListaData and
' returns its result unchanged, adding no checks of its own. Rates are read by date, by currency,
' or by currency and date, and two methods report the latest stored version and date.
Option Strict On
Option Explicit On
Imports Logistic.Data

Public Class clsKursnaListaUser

    Public Function UcitajKursnuListu(Datum As Date) As DataTable
        Dim obj As New clsKursnaListaData

        Return obj.UcitajKursnuListu(Datum)
    End Function

    ''' <summary>
    ''' Verzija reaches the data layer untouched, and nothing here compares it with
    ''' DajMaxVerzijuKursnaLista.
    ''' </summary>
    Public Sub SnimiKursnuListu(KursnaLista As DataTable, Verzija As Integer)
        Dim obj As New clsKursnaListaData
        obj.SnimiKursnuListu(KursnaLista, Verzija)
    End Sub

    Public Function UcitajKursZaValutu(Valuta As String) As Decimal
        Dim obj As New clsKursnaListaData

        Return obj.UcitajKursZaValutu(Valuta)
    End Function

    Public Function UcitajKursZaValutuNaDan(Valuta As String, Datum As Date) As Decimal
        Dim obj As New clsKursnaListaData

        Return obj.UcitajKursZaValutuNaDan(Valuta, Datum)
    End Function

    Public Function DajMaxVerzijuKursnaLista() As Integer
        Dim obj As New clsKursnaListaData

        Return obj.DajMaxVerzijuKursnaLista()
    End Function

    Public Function DajMaxDatumKursnaLista() As Date
        Dim obj As New clsKursnaListaData

        Return obj.DajMaxDatumKursnaLista()
    End Function

End Class
