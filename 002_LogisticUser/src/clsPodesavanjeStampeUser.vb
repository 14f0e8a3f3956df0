' Gives the user layer print-layout operations by handing each call to clsPodesavanjeStampeData.
' Every method creates a new instance of that class, passes its arguments through unchanged and
' returns its result. The class has no fields, so no state carries over between calls.
Option Strict On
Option Explicit On
Imports Logistic.Data
Imports Logistic.General

''' <summary>
''' Pass-through for print layouts. No checks run here.
''' </summary>
Public Class clsPodesavanjeStampeUser

    ''' <summary>
    ''' Takes no form ID, so the result is not limited to one form the way UcitajPodesavanjaStampe
    ''' is.
    ''' </summary>
    Public Function UcitajPodesavanjeZaStampu() As DSPodesavanjeStampa
        Dim obj As New clsPodesavanjeStampeData

        Return obj.UcitajPodesavanjeZaStampu()
    End Function

    ''' <summary>
    ''' DSStampa comes first here but last in DodajNovoPodesavanjeStampe. Keep the argument
    ''' order right when calling either one.
    ''' </summary>
    Public Sub SnimiPodesavanjaStampe(DSStampa As DSRubrikeStampa, PodesavanjeID As Integer, Stampac As String, Korisnik As String)
        Dim obj As New clsPodesavanjeStampeData

        obj.SnimiPodesavanjaStampe(DSStampa, PodesavanjeID, Stampac, Korisnik)
    End Sub

    Public Sub DodajNovoPodesavanjeStampe(ObrazacID As Integer, Naziv As String, Stampac As String, Korisnik As String, DSStampa As DSRubrikeStampa)
        Dim obj As New clsPodesavanjeStampeData

        obj.DodajNovoPodesavanjeStampe(ObrazacID, Naziv, Stampac, Korisnik, DSStampa)
    End Sub

    ''' <summary>
    ''' Sets which layout UcitajDefaultPodesavanjeID returns for the form.
    ''' </summary>
    Public Sub PodesiDefaultPodesavanjeID(ObrazacID As Integer, PodesavanjeID As Integer)
        Dim obj As New clsPodesavanjeStampeData

        obj.PodesiDefaultPodesavanjeID(ObrazacID, PodesavanjeID)
    End Sub

    ''' <summary>
    ''' This method does not clear the form's default when the deleted ID is that default. Any such
    ''' handling is left to the data class.
    ''' </summary>
    Public Sub ObrisiPodesavanje(PodesavanjeID As Integer)
        Dim obj As New clsPodesavanjeStampeData

        obj.ObrisiPodesavanje(PodesavanjeID)
    End Sub

    Public Function UcitajDefaultPodesavanjeID(ObrazacID As Integer) As Integer
        Dim obj As New clsPodesavanjeStampeData

        Return obj.UcitajDefaultPodesavanjeID(ObrazacID)
    End Function

    Public Function UcitajPodesavanjaStampe(ObrazacID As Integer) As DSPodesavanjeStampa
        Dim obj As New clsPodesavanjeStampeData

        Return obj.UcitajPodesavanjaStampe(ObrazacID)
    End Function

    ''' <summary>
    ''' This returns the same DSRubrikeStampa type that SnimiPodesavanjaStampe and
    ''' DodajNovoPodesavanjeStampe accept, so a loaded set can be edited and passed back.
    ''' </summary>
    Public Function UcitajRubrikeStampa(PodesavanjeID As Integer) As DSRubrikeStampa
        Dim obj As New clsPodesavanjeStampeData

        Return obj.UcitajRubrikeStampa(PodesavanjeID)
    End Function
End Class
