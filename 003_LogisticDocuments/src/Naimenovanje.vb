' Models one numbered item of a declaration as a flat set of scalar fields plus three child
' collections: calculation rows, attached documents and costs. Setting BrojDeklaracije or
' RedniBroj pushes the new value into every calculation row and attached document, so those
' children stay keyed to their parent; costs are not restamped. Helper functions read the children
' to join document numbers into comma-separated lists or to sum costs by code or category. Other
' routines copy, reorder or blank the calculation rows. clsNaimenovanjePregled at the end is an
' unrelated flat holder of per-item summary values.
Imports VB = Microsoft.VisualBasic
Imports logg = Logistic.General
Public Class clsNaimenovanje

    Private _BrojDeklaracije As String = ""
    ''' <summary>
    ''' The item's sequence number within its declaration; the property setter copies it into each
    ''' child's NaimRBr, not into the child's own RedniBroj.
    ''' </summary>
    Private _RedniBroj As Integer
    Private _StopaCarine As Decimal = 0
    Private _StopaPoreza As Decimal = 0
    Private _SifraAkciza As String = ""
    Private _SpecifikacijaIsprava As Boolean = False
    Private _SpecifikacijaR44 As Boolean = False

    Private _RUB31P1 As Integer
    Private _RUB31P2 As String = ""
    Private _RUB31P3 As String = ""
    Private _RUB31P4 As String = ""
    Private _RUB33P1 As String = ""
    Private _RUB33P2 As String = ""
    Private _RUB33P3 As String = ""
    Private _RUB33P4I As String = ""
    Private _RUB33P4II As String = ""
    Private _RUB33P5I As String = ""
    Private _RUB33P5II As String = ""
    Private _RUB34P1 As String = ""
    Private _RUB34P2 As String = ""
    Private _RUB35P1 As Decimal
    Private _RUB36P1 As String = ""
    Private _RUB37P1I As String = ""
    Private _RUB37P1II As String = ""
    Private _RUB37P2 As String = ""
    Private _RUB38P1 As Decimal
    Private _RUB39P1 As String = ""
    Private _RUB39P2 As String = ""
    Private _RUB40P1 As String = ""
    Private _RUB40P2 As String = ""
    Private _RUB40P3 As String = ""
    Private _RUB40P4 As String = ""
    Private _RUB40P5 As Integer
    Private _RUB41P1 As Decimal
    Private _RUB42P1 As Decimal
    Private _RUB43P1 As Integer
    Private _RUB44P1 As String = ""
    Private _RUB45P1 As Decimal
    Private _RUB46P1 As Decimal
    Private _RUB47Ukupno As String = ""
    Private _MRN As String = ""


    ''' <summary>
    ''' Starts at 0, and Kopija sets 0 on the copy instead of carrying the source value.
    ''' </summary>
    Private _specEur As Integer = 0
    ''' <summary>
    ''' Defaults to 1 rather than 0; neither Kopija nor KopirajPodatke carries it over.
    ''' </summary>
    Private _Izabran As Integer = 1
    ''' <summary>
    ''' Untyped slot: callers must cast what they read back, and it is not copied by Kopija or
    ''' KopirajPodatke.
    ''' </summary>
    Private _Pomocni As Object
    ''' <summary>
    ''' This field and the three below are plain storage with no logic here; neither copy routine
    ''' carries them, so a copy holds 0, False, True and 0.
    ''' </summary>
    Private _KorigovanaCena As Decimal
    Private _ObracunajKorigovanu As Boolean = False
    Private _imaEur As Boolean = True
    Private _BrutoTemp As Decimal

    ''' <summary>
    ''' The three collections are created with the object, so their getters return an empty, usable
    ''' collection. Replacing one through its setter swaps the instance without restamping its
    ''' items.
    ''' </summary>
    Private _Obracuni As New ObracuniCollection
    Private _PrilozeneIsprave As New PrilozeneIspraveCollection
    Private _Troskovi As New TroskoviR44Collection


    ''' <summary>
    ''' Leaves Obracuni empty; Kopija builds on this and fills the rows itself.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' The argument's value is never read, so True and False both add the nine rows. At this point
    ''' the rows get an empty BrojDeklaracije and RedniBroj 0. Set those properties afterwards so
    ''' the setters restamp the rows.
    ''' </summary>
    Public Sub New(SaObracunima As Boolean)
        DodajObracune()
    End Sub

#Region "Properties"
    Public Property BrojDeklaracije As String
        Get
            Return _BrojDeklaracije
        End Get
        Set(value As String)
            ' The field is assigned before the loops, so each child receives the new value. Costs
            ' in Troskovi are not restamped.
            _BrojDeklaracije = value
            For Each o As clsObracunDazbina In Obracuni
                o.BrojDeklaracije = _BrojDeklaracije
            Next
            For Each p As clsPrilozeneIsprave In PrilozeneIsprave
                p.BrojDeklaracije = _BrojDeklaracije
            Next
        End Set
    End Property

    Public Property RedniBroj As Integer
        Get
            Return _RedniBroj
        End Get
        Set(value As Integer)
            ' Only each child's NaimRBr changes; the child's own RedniBroj keeps its position
            ' within its collection.
            _RedniBroj = value
            For Each o As clsObracunDazbina In Obracuni
                o.NaimRBr = _RedniBroj
            Next
            For Each p As clsPrilozeneIsprave In PrilozeneIsprave
                p.NaimRBr = _RedniBroj
            Next
        End Set
    End Property

    Public Property SpecifikacijaIsprava As Boolean
        Get
            Return _SpecifikacijaIsprava
        End Get
        Set(value As Boolean)
            _SpecifikacijaIsprava = value
        End Set
    End Property

    Public Property SpecifikacijaR44 As Boolean
        Get
            Return _SpecifikacijaR44
        End Get
        Set(value As Boolean)
            _SpecifikacijaR44 = value
        End Set
    End Property


    Public Property StopaCarine As Decimal
        Get
            Return _StopaCarine
        End Get
        Set(value As Decimal)
            _StopaCarine = value
        End Set
    End Property

    Public Property StopaPoreza As Decimal
        Get
            Return _StopaPoreza
        End Get
        Set(value As Decimal)
            _StopaPoreza = value
        End Set
    End Property

    Public Property SifraAkciza As String
        Get
            Return _SifraAkciza
        End Get
        Set(value As String)
            _SifraAkciza = value
        End Set
    End Property


    Public Property RUB31P1 As Integer
        Get
            Return _RUB31P1
        End Get
        Set(value As Integer)
            _RUB31P1 = value
        End Set
    End Property
    Public Property RUB31P2 As String
        Get
            Return _RUB31P2
        End Get
        Set(value As String)
            _RUB31P2 = value
        End Set
    End Property
    Public Property RUB31P3 As String
        Get
            Return _RUB31P3
        End Get
        Set(value As String)
            _RUB31P3 = value
        End Set
    End Property
    Public Property RUB31P4 As String
        Get
            Return _RUB31P4
        End Get
        Set(value As String)
            _RUB31P4 = value
        End Set
    End Property
    Public Property RUB33P1 As String
        Get
            Return _RUB33P1
        End Get
        Set(value As String)
            _RUB33P1 = value
        End Set
    End Property
    Public Property RUB33P2 As String
        Get
            Return _RUB33P2
        End Get
        Set(value As String)
            _RUB33P2 = value
        End Set
    End Property
    Public Property RUB33P3 As String
        Get
            Return _RUB33P3
        End Get
        Set(value As String)
            _RUB33P3 = value
        End Set
    End Property
    Public Property RUB33P4I As String
        Get
            Return _RUB33P4I
        End Get
        Set(value As String)
            _RUB33P4I = value
        End Set
    End Property
    Public Property RUB33P4II As String
        Get
            Return _RUB33P4II
        End Get
        Set(value As String)
            _RUB33P4II = value
        End Set
    End Property
    Public Property RUB33P5I As String
        Get
            Return _RUB33P5I
        End Get
        Set(value As String)
            _RUB33P5I = value
        End Set
    End Property
    Public Property RUB33P5II As String
        Get
            Return _RUB33P5II
        End Get
        Set(value As String)
            _RUB33P5II = value
        End Set
    End Property
    Public Property RUB34P1 As String
        Get
            Return _RUB34P1
        End Get
        Set(value As String)
            _RUB34P1 = value
        End Set
    End Property
    Public Property RUB34P2 As String
        Get
            Return _RUB34P2
        End Get
        Set(value As String)
            _RUB34P2 = value
        End Set
    End Property
    Public Property RUB35P1 As Decimal
        Get
            Return _RUB35P1
        End Get
        Set(value As Decimal)
            _RUB35P1 = value
        End Set
    End Property
    Public Property RUB36P1 As String
        Get
            Return _RUB36P1
        End Get
        Set(value As String)
            _RUB36P1 = value
        End Set
    End Property
    Public Property RUB37P1I As String
        Get
            Return _RUB37P1I
        End Get
        Set(value As String)
            _RUB37P1I = value
        End Set
    End Property
    Public Property RUB37P1II As String
        Get
            Return _RUB37P1II
        End Get
        Set(value As String)
            _RUB37P1II = value
        End Set
    End Property
    Public Property RUB37P2 As String
        Get
            Return _RUB37P2
        End Get
        Set(value As String)
            _RUB37P2 = value
        End Set
    End Property
    Public Property RUB38P1 As Decimal
        Get
            Return _RUB38P1
        End Get
        Set(value As Decimal)
            _RUB38P1 = value
        End Set
    End Property
    Public Property RUB39P1 As String
        Get
            Return _RUB39P1
        End Get
        Set(value As String)
            _RUB39P1 = value
        End Set
    End Property
    Public Property RUB39P2 As String
        Get
            Return _RUB39P2
        End Get
        Set(value As String)
            _RUB39P2 = value
        End Set
    End Property
    Public Property RUB40P1 As String
        Get
            Return _RUB40P1
        End Get
        Set(value As String)
            _RUB40P1 = value
        End Set
    End Property
    Public Property RUB40P2 As String
        Get
            Return _RUB40P2
        End Get
        Set(value As String)
            _RUB40P2 = value
        End Set
    End Property
    Public Property RUB40P3 As String
        Get
            Return _RUB40P3
        End Get
        Set(value As String)
            _RUB40P3 = value
        End Set
    End Property
    Public Property RUB40P4 As String
        Get
            Return _RUB40P4
        End Get
        Set(value As String)
            _RUB40P4 = value
        End Set
    End Property
    Public Property RUB40P5 As Integer
        Get
            Return _RUB40P5
        End Get
        Set(value As Integer)
            _RUB40P5 = value
        End Set
    End Property
    Public Property RUB41P1 As Decimal
        Get
            Return _RUB41P1
        End Get
        Set(value As Decimal)
            _RUB41P1 = value
        End Set
    End Property
    Public Property RUB42P1 As Decimal
        Get
            Return _RUB42P1
        End Get
        Set(value As Decimal)
            _RUB42P1 = value
        End Set
    End Property
    Public Property RUB43P1 As Integer
        Get
            Return _RUB43P1
        End Get
        Set(value As Integer)
            _RUB43P1 = value
        End Set
    End Property
    Public Property RUB44P1 As String
        Get
            Return _RUB44P1
        End Get
        Set(value As String)
            _RUB44P1 = value
        End Set
    End Property
    Public Property RUB45P1 As Decimal
        Get
            Return _RUB45P1
        End Get
        Set(value As Decimal)
            _RUB45P1 = value
        End Set
    End Property
    Public Property RUB46P1 As Decimal
        Get
            Return _RUB46P1
        End Get
        Set(value As Decimal)
            _RUB46P1 = value
        End Set
    End Property

    Public Property Obracuni As ObracuniCollection
        Get
            Return _Obracuni
        End Get
        Set(value As ObracuniCollection)
            _Obracuni = value
        End Set
    End Property

    Public Property PrilozeneIsprave As PrilozeneIspraveCollection
        Get
            Return _PrilozeneIsprave
        End Get
        Set(value As PrilozeneIspraveCollection)
            _PrilozeneIsprave = value
        End Set
    End Property

    Public Property Troskovi As TroskoviR44Collection
        Get
            Return _Troskovi
        End Get
        Set(value As TroskoviR44Collection)
            _Troskovi = value
        End Set
    End Property
    Public Property RUB47Ukupno As String
        Get
            Return _RUB47Ukupno
        End Get
        Set(value As String)
            _RUB47Ukupno = value
        End Set
    End Property

    Public Property MRN As String
        Get
            Return _MRN
        End Get
        Set(value As String)
            _MRN = value
        End Set
    End Property

    Public Property KorigovanaCena As Decimal
        Get
            Return _KorigovanaCena
        End Get
        Set(value As Decimal)
            _KorigovanaCena = value
        End Set
    End Property

    Public Property ObracunajKorigovanu As Boolean
        Get
            Return _ObracunajKorigovanu
        End Get
        Set(value As Boolean)
            _ObracunajKorigovanu = value
        End Set
    End Property

    Public Property SpecEUR As Integer
        Get
            Return _specEur
        End Get
        Set(value As Integer)
            _specEur = value
        End Set
    End Property

    Public Property ImaEUR As Boolean
        Get
            Return _imaEur
        End Get
        Set(value As Boolean)
            _imaEur = value
        End Set
    End Property

    Public Property BrutoTemp As Decimal
        Get
            Return _BrutoTemp
        End Get
        Set(value As Decimal)
            _BrutoTemp = value
        End Set
    End Property

    ''' <summary>
    ''' Combines RUB33P1 and RUB33P2 into one code. The getter concatenates them, and the setter
    ''' splits a value back into the two parts.
    ''' </summary>
    Public Property TarifnaOznaka As String
        Get
            Return _RUB33P1 & _RUB33P2
        End Get
        Set(value As String)
            ' Only a 12-character value is accepted. Any other length is ignored and leaves both
            ' parts as they were, and Nothing throws on .Length.
            If value.Length = 12 Then
                ' For "123456789012", RUB33P1 becomes "12345678" and RUB33P2 becomes "9012"; the
                ' getter then returns the same 12 characters.
                _RUB33P1 = value.Substring(0, 8)
                _RUB33P2 = value.Substring(8)
            End If
        End Set
    End Property
    Public Property Izabran As Integer
        Get
            Return _Izabran
        End Get
        Set(value As Integer)
            _Izabran = value
        End Set
    End Property

    Public Property Pomocni As Object
        Get
            Return _Pomocni
        End Get
        Set(value As Object)
            _Pomocni = value
        End Set
    End Property
    ''' <summary>
    ''' Returns 0 for the default empty RUB31P4, and throws if RUB31P4 was set to Nothing.
    ''' </summary>
    Public ReadOnly Property DuzinaTrgNaziva As Integer
        Get
            Return RUB31P4.Length
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Appends rows numbered 1 to 9, stamped with the current BrojDeklaracije and RedniBroj. It
    ''' does not clear the collection first, so a second call leaves 18 rows with repeated numbers.
    ''' </summary>
    Public Sub DodajObracune()
        For indx As Integer = 1 To 9
            Dim OneObracun As New clsObracunDazbina(indx, BrojDeklaracije, RedniBroj)
            Obracuni.Add(OneObracun)
        Next

    End Sub
    ''' <summary>
    ''' Joins every attached document whose Sifra starts with F or f as "Sifra OriginalDok, ". Sifra
    ''' "F1" with OriginalDok "A" and Sifra "F2" with "B" gives "F1 A, F2 B, ". The trailing
    ''' separator stays, and no match returns "".
    ''' </summary>
    Public Function DajFakture() As String
        Dim frTemp As String = ""
        For Each fr As clsPrilozeneIsprave In PrilozeneIsprave
            ' Or evaluates both tests without short-circuiting. A document whose Sifra is Nothing
            ' throws here.
            If fr.Sifra.StartsWith("F") Or fr.Sifra.StartsWith("f") Then
                frTemp = frTemp & fr.Sifra & " " & fr.OriginalDok
                frTemp = frTemp & ", "
            End If
        Next

        Return frTemp

    End Function

    ''' <summary>
    ''' Uses the same filter as DajFakture but emits only OriginalDok, so the example there yields
    ''' "A, B, ". Its output matches DajFaktureSamoBrojevi.
    ''' </summary>
    Public Function DajFaktureSamoBrojeviCMR() As String
        Dim frTemp As String = ""
        For Each fr As clsPrilozeneIsprave In PrilozeneIsprave
            If fr.Sifra.StartsWith("F") Or fr.Sifra.StartsWith("f") Then
                frTemp = frTemp & fr.OriginalDok
                frTemp = frTemp & ", "


            End If
        Next

        Return frTemp

    End Function
    ''' <summary>
    ''' Matches Sifra against "U01" exactly after upper-casing, so "u01" also counts. The output is
    ''' the matching OriginalDok values, each followed by ", ".
    ''' </summary>
    Public Function DajU01ZaCMR() As String
        Dim frTemp As String = ""
        For Each fr As clsPrilozeneIsprave In PrilozeneIsprave

            If fr.Sifra.ToUpper = "U01" Then
                frTemp = frTemp & fr.OriginalDok
                frTemp = frTemp & ", "

            End If
        Next

        Return frTemp

    End Function
    ''' <summary>
    ''' Yields only the OriginalDok numbers of documents whose Sifra starts with F or f, each
    ''' followed by ", "; the result is "" when none match.
    ''' </summary>
    Public Function DajFaktureSamoBrojevi() As String
        Dim frTemp As String = ""
        For Each fr As clsPrilozeneIsprave In PrilozeneIsprave
            If fr.Sifra.StartsWith("F") Or fr.Sifra.StartsWith("f") Then
                frTemp = frTemp & fr.OriginalDok
                frTemp = frTemp & ", "


            End If
        Next

        Return frTemp

    End Function
    ''' <summary>
    ''' Sums Iznos over costs whose upper-cased Sifra equals the argument, and returns 0 when none
    ''' match.
    ''' </summary>
    Public Function DajTroskove(Sifra As String) As Decimal
        Dim Vred As Decimal = 0
        For Each tr As clsTrosakR44 In Troskovi
            ' Only the stored code is upper-cased, so the caller must pass Sifra in upper case.
            ' With the argument "ab", no code containing letters can match.
            If tr.Sifra.ToUpper = Sifra Then
                Vred += tr.Iznos
            End If
        Next

        Return Vred

    End Function


    ''' <summary>
    ''' Returns a new item whose scalar fields, calculation rows and attached documents are copies.
    ''' Troskovi in the copy is a fresh empty collection, and the unlisted fields keep their
    ''' defaults.
    ''' </summary>
    Public Function Kopija() As clsNaimenovanje
        Dim kopNaimenovanje As New clsNaimenovanje
        With kopNaimenovanje
            ' These setters run while the copy's collections are still empty, so they propagate
            ' nothing. The loops below stamp each child explicitly.
            .BrojDeklaracije = _BrojDeklaracije
            .RedniBroj = _RedniBroj
            .StopaCarine = _StopaCarine
            .StopaPoreza = _StopaPoreza
            .SifraAkciza = _SifraAkciza
            .SpecifikacijaIsprava = _SpecifikacijaIsprava
            .SpecifikacijaR44 = _SpecifikacijaR44
            .RUB31P1 = _RUB31P1
            .RUB31P2 = _RUB31P2
            .RUB31P3 = _RUB31P3
            .RUB31P4 = _RUB31P4
            .RUB33P1 = _RUB33P1
            .RUB33P2 = _RUB33P2
            .RUB33P3 = _RUB33P3
            .RUB33P4I = _RUB33P4I
            .RUB33P4II = _RUB33P4II
            .RUB33P5I = _RUB33P5I
            .RUB33P5II = _RUB33P5II
            .RUB34P1 = _RUB34P1
            .RUB34P2 = _RUB34P2
            .RUB35P1 = _RUB35P1
            .RUB36P1 = _RUB36P1
            .RUB37P1I = _RUB37P1I
            .RUB37P1II = _RUB37P1II
            .RUB37P2 = _RUB37P2
            .RUB38P1 = _RUB38P1
            .RUB39P1 = _RUB39P1
            .RUB39P2 = _RUB39P2
            .RUB40P1 = _RUB40P1
            .RUB40P2 = _RUB40P2
            .RUB40P3 = _RUB40P3
            .RUB40P4 = _RUB40P4
            .RUB40P5 = _RUB40P5
            .RUB41P1 = _RUB41P1
            .RUB42P1 = _RUB42P1
            .RUB43P1 = _RUB43P1
            .RUB44P1 = _RUB44P1
            .RUB45P1 = _RUB45P1
            .RUB46P1 = _RUB46P1
            .RUB47Ukupno = _RUB47Ukupno
            .MRN = _MRN
            .SpecEUR = 0
            ' The copy came from the parameterless constructor, so its collection is empty before
            ' this point.
            .Obracuni.Clear()
            For Each ob As clsObracunDazbina In _Obracuni
                Dim kopiraraniObracun As clsObracunDazbina = ob.Kopija
                ' Takes this object's values, which are the same ones just assigned to the copy.
                kopiraraniObracun.BrojDeklaracije = BrojDeklaracije
                kopiraraniObracun.NaimRBr = RedniBroj
                ' Renumbers the rows in iteration order using the running count, which closes
                ' gaps: source rows numbered 1, 3, 7 become 1, 2, 3 in the copy.
                kopiraraniObracun.RedniBroj = kopNaimenovanje.Obracuni.Count + 1

                .Obracuni.Add(kopiraraniObracun)
            Next

            ' Attached documents follow the same pattern: cloned, stamped and renumbered
            ' sequentially from 1.
            .PrilozeneIsprave.Clear()
            For Each ob As clsPrilozeneIsprave In _PrilozeneIsprave
                Dim kopiraranaIsprava As clsPrilozeneIsprave = ob.Kopija
                kopiraranaIsprava.BrojDeklaracije = BrojDeklaracije
                kopiraranaIsprava.NaimRBr = RedniBroj
                kopiraranaIsprava.RedniBroj = kopNaimenovanje.PrilozeneIsprave.Count + 1

                .PrilozeneIsprave.Add(kopiraranaIsprava)
            Next

        End With

        Return kopNaimenovanje
    End Function

    ''' <summary>
    ''' Overwrites this item's data with another item's. It keeps this item's BrojDeklaracije,
    ''' RedniBroj, SifraAkciza, SpecifikacijaR44, SpecEUR and Troskovi.
    ''' </summary>
    Public Sub KopirajPodatke(Naimenovanje As clsNaimenovanje)
        With Naimenovanje
            StopaCarine = .StopaCarine
            StopaPoreza = .StopaPoreza
            SpecifikacijaIsprava = .SpecifikacijaIsprava
            RUB31P1 = .RUB31P1
            RUB31P2 = .RUB31P2
            RUB31P3 = .RUB31P3
            RUB31P4 = .RUB31P4
            RUB33P1 = .RUB33P1
            RUB33P2 = .RUB33P2
            RUB33P3 = .RUB33P3
            RUB33P4I = .RUB33P4I
            RUB33P4II = .RUB33P4II
            RUB33P5I = .RUB33P5I
            RUB33P5II = .RUB33P5II
            RUB34P1 = .RUB34P1
            RUB34P2 = .RUB34P2
            RUB35P1 = .RUB35P1
            RUB36P1 = .RUB36P1
            RUB37P1I = .RUB37P1I
            RUB37P1II = .RUB37P1II
            RUB37P2 = .RUB37P2
            RUB38P1 = .RUB38P1
            RUB39P1 = .RUB39P1
            RUB39P2 = .RUB39P2
            RUB40P1 = .RUB40P1
            RUB40P2 = .RUB40P2
            RUB40P3 = .RUB40P3
            RUB40P4 = .RUB40P4
            RUB40P5 = .RUB40P5
            RUB41P1 = .RUB41P1
            RUB42P1 = .RUB42P1
            RUB43P1 = .RUB43P1
            RUB44P1 = .RUB44P1
            RUB45P1 = .RUB45P1
            RUB46P1 = .RUB46P1
            RUB47Ukupno = .RUB47Ukupno
            MRN = .MRN

        End With

        ' The existing rows are discarded and rebuilt from clones of the source's rows.
        Obracuni.Clear()
        For Each ob As clsObracunDazbina In Naimenovanje.Obracuni
            Dim kopiraraniObracun As clsObracunDazbina = ob.Kopija
            kopiraraniObracun.BrojDeklaracije = BrojDeklaracije
            kopiraraniObracun.NaimRBr = RedniBroj
            ' The source row's number is kept rather than renumbered, unlike in Kopija, so gaps in
            ' the source numbering carry over.
            kopiraraniObracun.RedniBroj = ob.RedniBroj

            Obracuni.Add(kopiraraniObracun)
        Next

        PrilozeneIsprave.Clear()
        For Each ob As clsPrilozeneIsprave In Naimenovanje.PrilozeneIsprave
            Dim kopiraranaIsprava As clsPrilozeneIsprave = ob.Kopija
            kopiraranaIsprava.BrojDeklaracije = BrojDeklaracije
            kopiraranaIsprava.NaimRBr = RedniBroj
            kopiraranaIsprava.RedniBroj = ob.RedniBroj

            PrilozeneIsprave.Add(kopiraranaIsprava)
        Next


    End Sub
    ''' <summary>
    ''' Orders the rows by Vrsta using VB string comparison and moves blank Vrsta values to the end.
    ''' With fewer than two rows the outer loop does not run.
    ''' </summary>
    Public Sub SortirajObracune()
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim MixVrsta As String = ""
        Dim MixOsnovica As String = ""
        Dim MixStopa As String = ""
        Dim MixIznos As String = ""
        Dim MixNacinPlacanja As String = ""

        For i = 0 To Obracuni.Count - 2
            For j = i To Obracuni.Count - 1
                ' Swaps when row j has a non-blank Vrsta that is smaller than row i's, or when row
                ' i is blank. Vrsta values "", "B", "A" become "B","","A", then "A","","B", then
                ' "A","B","". A Vrsta of Nothing throws on Trim.
                If (Obracuni.Item(i).Vrsta > Obracuni.Item(j).Vrsta Or Obracuni.Item(i).Vrsta.Trim = "") And Obracuni.Item(j).Vrsta.Trim <> "" Then
                    ' Only the five value fields are swapped, not the row objects. Each position
                    ' keeps its RedniBroj, NaimRBr and BrojDeklaracije, so numbering stays in
                    ' position order after sorting.
                    MixVrsta = Obracuni.Item(i).Vrsta
                    MixOsnovica = Obracuni.Item(i).Osnovica
                    MixStopa = Obracuni.Item(i).Stopa
                    MixIznos = Obracuni.Item(i).Iznos
                    MixNacinPlacanja = Obracuni.Item(i).NacinPlacanja

                    Obracuni.Item(i).Vrsta = Obracuni.Item(j).Vrsta
                    Obracuni.Item(i).Osnovica = Obracuni.Item(j).Osnovica
                    Obracuni.Item(i).Stopa = Obracuni.Item(j).Stopa
                    Obracuni.Item(i).Iznos = Obracuni.Item(j).Iznos
                    Obracuni.Item(i).NacinPlacanja = Obracuni.Item(j).NacinPlacanja

                    Obracuni.Item(j).Vrsta = MixVrsta
                    Obracuni.Item(j).Osnovica = MixOsnovica
                    Obracuni.Item(j).Stopa = MixStopa
                    Obracuni.Item(j).Iznos = MixIznos
                    Obracuni.Item(j).NacinPlacanja = MixNacinPlacanja

                End If

            Next
        Next
    End Sub
    ''' <summary>
    ''' Sums the costs whose CarinaPorez is 0. Together with the next two functions, it leaves costs
    ''' with any other CarinaPorez value, such as 2, out of all three totals.
    ''' </summary>
    Public Function SumaTroskovaCarina() As Decimal
        Dim suma As Decimal = 0
        For Each tr As clsTrosakR44 In Troskovi
            If tr.CarinaPorez = 0 Then
                suma = suma + tr.Iznos
            End If
        Next

        Return suma
    End Function
    ''' <summary>
    ''' Sums the costs whose CarinaPorez is 1, and returns 0 when there are none.
    ''' </summary>
    Public Function SumaTroskovaPorez() As Decimal
        Dim suma As Decimal = 0
        For Each tr As clsTrosakR44 In Troskovi
            If tr.CarinaPorez = 1 Then
                suma = suma + tr.Iznos
            End If
        Next

        Return suma
    End Function

    ''' <summary>
    ''' Sums the costs whose CarinaPorez is 3; value 2 falls outside all three sums.
    ''' </summary>
    Public Function SumaTroskovaStatistika() As Decimal
        Dim suma As Decimal = 0
        For Each tr As clsTrosakR44 In Troskovi
            If tr.CarinaPorez = 3 Then
                suma = suma + tr.Iznos
            End If
        Next

        Return suma
    End Function
    ''' <summary>
    ''' Blanks the five value fields on every row but keeps the rows and their numbers, so slots
    ''' made by DodajObracune stay available for refilling.
    ''' </summary>
    Public Sub OcistiObracune()
        For Each ob As clsObracunDazbina In Obracuni
            With ob
                .Vrsta = ""
                .Osnovica = ""
                .Stopa = ""
                .Iznos = ""
                .NacinPlacanja = ""
            End With
        Next
    End Sub

End Class

''' <summary>
''' A flat container of summary values for one item, with no logic. Its string fields start as
''' Nothing rather than "".
''' </summary>
Public Class clsNaimenovanjePregled
    Private _redniBroj As Integer
    Private _tarifnaOznaka As String
    Private _trgovackiNaziv As String
    Private _jm As String
    Private _brutoMasa As Decimal
    Private _netoMasa As Decimal
    Private _brojKoleta As Integer
    Private _cena As Decimal
    Private _dopJedinica As Decimal

    Public Sub New()

    End Sub

    Public Property RedniBroj As Integer
        Get
            Return _redniBroj
        End Get
        Set(value As Integer)
            _redniBroj = value
        End Set
    End Property
    Public Property TarifnaOznaka As String
        Get
            Return _tarifnaOznaka
        End Get
        Set(value As String)
            _tarifnaOznaka = value
        End Set
    End Property
    Public Property TrgovackiNaziv As String
        Get
            Return _trgovackiNaziv
        End Get
        Set(value As String)
            _trgovackiNaziv = value
        End Set
    End Property
    Public Property JM As String
        Get
            Return _jm
        End Get
        Set(value As String)
            _jm = value
        End Set
    End Property
    Public Property BrutoMasa As Decimal
        Get
            Return _brutoMasa
        End Get
        Set(value As Decimal)
            _brutoMasa = value
        End Set
    End Property
    Public Property NetoMasa As Decimal
        Get
            Return _netoMasa
        End Get
        Set(value As Decimal)
            _netoMasa = value
        End Set
    End Property
    Public Property BrojKoleta As Integer
        Get
            Return _brojKoleta
        End Get
        Set(value As Integer)
            _brojKoleta = value
        End Set
    End Property
    Public Property Cena As Decimal
        Get
            Return _cena
        End Get
        Set(value As Decimal)
            _cena = value
        End Set
    End Property
    Public Property DopJedinica As Decimal
        Get
            Return _dopJedinica
        End Get
        Set(value As Decimal)
            _dopJedinica = value
        End Set
    End Property


End Class
