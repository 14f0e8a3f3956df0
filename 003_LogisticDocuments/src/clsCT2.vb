' Holds one document as a flat set of text values grouped RUB1 to RUB13, the header values that
' the iDokument interface exposes, and a child collection of clsCT2BIS items. Every property is a
' direct get/set over a private field. The exception is CT2BIS, whose getter creates an empty
' collection on first read, so callers and Kopiraj can enumerate it or add to it without a null
' check. Kopiraj builds a new clsCT2 with a blank number and records the source number as its
' original. It then copies the header and RUB values and appends a separate copy of each child
' item, made by clsCT2BIS.Kopiraj.
Imports Logistic.General

''' <summary>
''' Only the members with an Implements clause are reachable through iDokument. Code that needs the
''' RUB values, Napomena, Izmena, EPDstatus or CT2BIS must hold a clsCT2 reference, for example
''' after casting the result of Kopiraj.
''' </summary>
Public Class clsCT2
    Implements iDokument

    ''' <summary>
    ''' String fields start as empty strings, so a getter returns "" rather than Nothing unless a
    ''' caller has explicitly assigned Nothing through the setter.
    ''' </summary>
    Private _BrojDokumenta As String = ""
    Private _BrojOriginalDokumenta As String = ""
    Private _OrgJedID As String = ""
    Private _KorisnikID As String = ""
    Private _Pozicija As String = ""
    Private _Opis As String = ""
    ''' <summary>
    ''' Every new instance, including the one Kopiraj creates, starts with 6 here until the setter
    ''' assigns something else.
    ''' </summary>
    Private _VrstaDokumentaID As Integer = 6
    Private _TipDokumenta As TipDokumenta
    ''' <summary>
    ''' Date is a value type, so an unset Datum reads as the Date default of 1 January 0001 and can
    ''' never be Nothing.
    ''' </summary>
    Private _Datum As Date
    Private _Postupak As Integer
    Private _Posao As Integer
    Private _Ucitavanje As Boolean = False
    Private _Napomena As String = ""
    ''' <summary>
    ''' Unlike the string fields this has no initialiser, so it is Nothing on a new instance and
    ''' callers must check it before reading its length or bytes.
    ''' </summary>
    Private _Izmena() As Byte
    Private _EPDStatus As Integer = 0
    Private _ERPStatus As Integer = 0
    ''' <summary>
    ''' RUB values are kept as plain text with no checks or trimming; each property below reads and
    ''' writes its field directly.
    ''' </summary>
    Private _RUB1P1 As String = ""
    Private _RUB1P2 As String = ""
    Private _RUB1P3 As String = ""
    Private _RUB1P4 As String = ""
    Private _RUB2P1 As String = ""
    Private _RUB2P2 As String = ""
    Private _RUB2P3 As String = ""
    Private _RUB2P4 As String = ""
    Private _RUB3P1 As String = ""
    Private _RUB3P2 As String = ""
    Private _RUB3P3 As String = ""
    Private _RUB3P4 As String = ""
    Private _RUB3P5 As String = ""
    Private _RUB3P6 As String = ""
    Private _RUB4P1 As String = ""
    Private _RUB4P2 As String = ""
    Private _RUB5P1 As String = ""
    Private _RUB5P2 As String = ""
    Private _RUB5P3 As String = ""
    Private _RUB5P4 As String = ""
    Private _RUB5P5 As String = ""
    Private _RUB5P6 As String = ""
    ''' <summary>
    ''' RUB6P1 through RUB13P5 carry the same names as the fields of clsCT2BIS, which holds this
    ''' same group once per child item.
    ''' </summary>
    Private _RUB6P1 As String = ""
    Private _RUB7P1 As String = ""
    Private _RUB8P1 As String = ""
    Private _RUB9P1 As String = ""
    Private _RUB10P1 As String = ""
    Private _RUB11P1 As String = ""
    Private _RUB12P1 As String = ""
    Private _RUB12P2 As String = ""
    Private _RUB12P3 As String = ""
    Private _RUB12P4 As String = ""
    Private _RUB12P5 As String = ""
    Private _RUB12P6 As String = ""
    Private _RUB12P7 As String = ""
    Private _RUB13P1 As String = ""
    Private _RUB13P2 As String = ""
    Private _RUB13P3 As String = ""
    Private _RUB13P4 As String = ""
    Private _RUB13P5 As String = ""
    ''' <summary>
    ''' Stays Nothing until the CT2BIS getter first runs, so code inside this class should read the
    ''' property rather than this field.
    ''' </summary>
    Private _CT2BIS As CT2BISCollection

    Public Property BrojDokumenta As String Implements iDokument.BrojDokumenta
        Get
            Return _BrojDokumenta
        End Get
        Set(value As String)
            _BrojDokumenta = value
        End Set
    End Property

    Public Property BrojOriginalDokumenta As String Implements iDokument.BrojOriginalDokumenta
        Get
            Return _BrojOriginalDokumenta
        End Get
        Set(value As String)
            _BrojOriginalDokumenta = value
        End Set
    End Property

    Public Property Datum As Date Implements iDokument.Datum
        Get
            Return _Datum
        End Get
        Set(value As Date)
            _Datum = value
        End Set
    End Property

    Public Property KorisnikID As String Implements iDokument.KorisnikID
        Get
            Return _KorisnikID
        End Get
        Set(value As String)
            _KorisnikID = value
        End Set
    End Property

    Public Property Opis As String Implements iDokument.Opis
        Get
            Return _Opis
        End Get
        Set(value As String)
            _Opis = value
        End Set
    End Property

    Public Property OrgJedID As String Implements iDokument.OrgJedID
        Get
            Return _OrgJedID
        End Get
        Set(value As String)
            _OrgJedID = value
        End Set
    End Property

    Public Property Postupak As Integer Implements iDokument.Postupak
        Get
            Return _Postupak
        End Get
        Set(value As Integer)
            _Postupak = value
        End Set
    End Property

    Public Property Pozicija As String Implements iDokument.Pozicija
        Get
            Return _Pozicija
        End Get
        Set(value As String)
            _Pozicija = value
        End Set
    End Property

    Public Property TipDokumenta As TipDokumenta Implements iDokument.TipDokumenta
        Get
            Return _TipDokumenta
        End Get
        Set(value As TipDokumenta)
            _TipDokumenta = value
        End Set
    End Property

    Public Property Ucitavanje As Boolean Implements iDokument.Ucitavanje
        Get
            Return _Ucitavanje
        End Get
        Set(value As Boolean)
            _Ucitavanje = value
        End Set
    End Property

    Public Property EPDstatus As Integer
        Get
            Return _EPDStatus
        End Get
        Set(value As Integer)
            _EPDStatus = value
        End Set
    End Property

    Public Property VrstaDokumentaID As Integer Implements iDokument.VrstaDokumentaID
        Get
            Return _VrstaDokumentaID
        End Get
        Set(value As Integer)
            _VrstaDokumentaID = value
        End Set
    End Property

    Public Property Napomena As String
        Get
            Return _Napomena
        End Get
        Set(value As String)
            _Napomena = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns and the setter stores the array reference itself, so changing the bytes
    ''' through the caller's array also changes what this object holds.
    ''' </summary>
    Public Property Izmena As Byte()
        Get
            Return _Izmena
        End Get
        Set(value As Byte())
            _Izmena = value
        End Set
    End Property

    Public Property RUB1P1 As String
        Get
            Return _RUB1P1
        End Get
        Set(value As String)
            _RUB1P1 = value
        End Set
    End Property

    Public Property RUB1P2 As String
        Get
            Return _RUB1P2
        End Get
        Set(value As String)
            _RUB1P2 = value
        End Set
    End Property

    Public Property RUB1P3 As String
        Get
            Return _RUB1P3
        End Get
        Set(value As String)
            _RUB1P3 = value
        End Set
    End Property

    Public Property RUB1P4 As String
        Get
            Return _RUB1P4
        End Get
        Set(value As String)
            _RUB1P4 = value
        End Set
    End Property

    Public Property RUB2P1 As String
        Get
            Return _RUB2P1
        End Get
        Set(value As String)
            _RUB2P1 = value
        End Set
    End Property

    Public Property RUB2P2 As String
        Get
            Return _RUB2P2
        End Get
        Set(value As String)
            _RUB2P2 = value
        End Set
    End Property

    Public Property RUB2P3 As String
        Get
            Return _RUB2P3
        End Get
        Set(value As String)
            _RUB2P3 = value
        End Set
    End Property

    Public Property RUB2P4 As String
        Get
            Return _RUB2P4
        End Get
        Set(value As String)
            _RUB2P4 = value
        End Set
    End Property

    Public Property RUB3P1 As String
        Get
            Return _RUB3P1
        End Get
        Set(value As String)
            _RUB3P1 = value
        End Set
    End Property

    Public Property RUB3P2 As String
        Get
            Return _RUB3P2
        End Get
        Set(value As String)
            _RUB3P2 = value
        End Set
    End Property

    Public Property RUB3P3 As String
        Get
            Return _RUB3P3
        End Get
        Set(value As String)
            _RUB3P3 = value
        End Set
    End Property

    Public Property RUB3P4 As String
        Get
            Return _RUB3P4
        End Get
        Set(value As String)
            _RUB3P4 = value
        End Set
    End Property

    Public Property RUB3P5 As String
        Get
            Return _RUB3P5
        End Get
        Set(value As String)
            _RUB3P5 = value
        End Set
    End Property

    Public Property RUB3P6 As String
        Get
            Return _RUB3P6
        End Get
        Set(value As String)
            _RUB3P6 = value
        End Set
    End Property

    Public Property RUB4P1 As String
        Get
            Return _RUB4P1
        End Get
        Set(value As String)
            _RUB4P1 = value
        End Set
    End Property

    Public Property RUB4P2 As String
        Get
            Return _RUB4P2
        End Get
        Set(value As String)
            _RUB4P2 = value
        End Set
    End Property

    Public Property RUB5P1 As String
        Get
            Return _RUB5P1
        End Get
        Set(value As String)
            _RUB5P1 = value
        End Set
    End Property

    Public Property RUB5P2 As String
        Get
            Return _RUB5P2
        End Get
        Set(value As String)
            _RUB5P2 = value
        End Set
    End Property

    Public Property RUB5P3 As String
        Get
            Return _RUB5P3
        End Get
        Set(value As String)
            _RUB5P3 = value
        End Set
    End Property

    Public Property RUB5P4 As String
        Get
            Return _RUB5P4
        End Get
        Set(value As String)
            _RUB5P4 = value
        End Set
    End Property

    Public Property RUB5P5 As String
        Get
            Return _RUB5P5
        End Get
        Set(value As String)
            _RUB5P5 = value
        End Set
    End Property

    Public Property RUB5P6 As String
        Get
            Return _RUB5P6
        End Get
        Set(value As String)
            _RUB5P6 = value
        End Set
    End Property

    Public Property RUB6P1 As String
        Get
            Return _RUB6P1
        End Get
        Set(value As String)
            _RUB6P1 = value
        End Set
    End Property

    Public Property RUB7P1 As String
        Get
            Return _RUB7P1
        End Get
        Set(value As String)
            _RUB7P1 = value
        End Set
    End Property

    Public Property RUB8P1 As String
        Get
            Return _RUB8P1
        End Get
        Set(value As String)
            _RUB8P1 = value
        End Set
    End Property

    Public Property RUB9P1 As String
        Get
            Return _RUB9P1
        End Get
        Set(value As String)
            _RUB9P1 = value
        End Set
    End Property

    Public Property RUB10P1 As String
        Get
            Return _RUB10P1
        End Get
        Set(value As String)
            _RUB10P1 = value
        End Set
    End Property

    Public Property RUB11P1 As String
        Get
            Return _RUB11P1
        End Get
        Set(value As String)
            _RUB11P1 = value
        End Set
    End Property

    Public Property RUB12P1 As String
        Get
            Return _RUB12P1
        End Get
        Set(value As String)
            _RUB12P1 = value
        End Set
    End Property

    Public Property RUB12P2 As String
        Get
            Return _RUB12P2
        End Get
        Set(value As String)
            _RUB12P2 = value
        End Set
    End Property

    Public Property RUB12P3 As String
        Get
            Return _RUB12P3
        End Get
        Set(value As String)
            _RUB12P3 = value
        End Set
    End Property

    Public Property RUB12P4 As String
        Get
            Return _RUB12P4
        End Get
        Set(value As String)
            _RUB12P4 = value
        End Set
    End Property

    Public Property RUB12P5 As String
        Get
            Return _RUB12P5
        End Get
        Set(value As String)
            _RUB12P5 = value
        End Set
    End Property

    Public Property RUB12P6 As String
        Get
            Return _RUB12P6
        End Get
        Set(value As String)
            _RUB12P6 = value
        End Set
    End Property

    Public Property RUB12P7 As String
        Get
            Return _RUB12P7
        End Get
        Set(value As String)
            _RUB12P7 = value
        End Set
    End Property

    Public Property RUB13P1 As String
        Get
            Return _RUB13P1
        End Get
        Set(value As String)
            _RUB13P1 = value
        End Set
    End Property

    Public Property RUB13P2 As String
        Get
            Return _RUB13P2
        End Get
        Set(value As String)
            _RUB13P2 = value
        End Set
    End Property

    Public Property RUB13P3 As String
        Get
            Return _RUB13P3
        End Get
        Set(value As String)
            _RUB13P3 = value
        End Set
    End Property

    Public Property RUB13P4 As String
        Get
            Return _RUB13P4
        End Get
        Set(value As String)
            _RUB13P4 = value
        End Set
    End Property

    Public Property RUB13P5 As String
        Get
            Return _RUB13P5
        End Get
        Set(value As String)
            _RUB13P5 = value
        End Set
    End Property

    Public Property CT2BIS As CT2BISCollection
        Get
            ' The first read after construction, or after the setter stored Nothing, replaces the
            ' field with a new empty collection, so this getter never returns Nothing.
            If _CT2BIS Is Nothing Then
                _CT2BIS = New CT2BISCollection
            End If

            Return _CT2BIS
        End Get
        Set(value As CT2BISCollection)
            ' Stores the given collection as is, so this object and the caller then share it.
            ' Assigning Nothing is allowed, because the next read recreates an empty collection.
            _CT2BIS = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the copy typed as iDokument, so a caller that needs the RUB values or the child
    ''' items must cast the result back to clsCT2.
    ''' </summary>
    Public Function Kopiraj() As iDokument Implements iDokument.Kopiraj
        ' The new instance starts from the field defaults, including VrstaDokumentaID 6 and no
        ' child collection, before the assignments below overwrite them.
        Dim kopija As New clsCT2

        ' The copy gets a blank number and keeps the source number as its original. A source
        ' numbered 25/1 yields BrojDokumenta "" and BrojOriginalDokumenta 25/1, and the source's
        ' own BrojOriginalDokumenta is replaced rather than carried over.
        kopija.BrojDokumenta = ""
        kopija.BrojOriginalDokumenta = BrojDokumenta
        kopija.OrgJedID = OrgJedID
        kopija.KorisnikID = KorisnikID
        kopija.Pozicija = Pozicija
        kopija.Opis = Opis
        ' Assigned explicitly so that a source whose VrstaDokumentaID was changed from the default
        ' 6 keeps its value in the copy.
        kopija.VrstaDokumentaID = VrstaDokumentaID
        kopija.TipDokumenta = TipDokumenta
        kopija.Datum = Datum
        kopija.Postupak = Postupak
        kopija.Ucitavanje = Ucitavanje
        ' Strings are immutable, so assigning them shares no mutable state between the source and
        ' the copy. A RUB property added to this class needs its own line here, or copies will
        ' keep the empty default for it.
        kopija.RUB1P1 = RUB1P1
        kopija.RUB1P2 = RUB1P2
        kopija.RUB1P3 = RUB1P3
        kopija.RUB1P4 = RUB1P4
        kopija.RUB2P1 = RUB2P1
        kopija.RUB2P2 = RUB2P2
        kopija.RUB2P3 = RUB2P3
        kopija.RUB2P4 = RUB2P4
        kopija.RUB3P1 = RUB3P1
        kopija.RUB3P2 = RUB3P2
        kopija.RUB3P3 = RUB3P3
        kopija.RUB3P4 = RUB3P4
        kopija.RUB3P5 = RUB3P5
        kopija.RUB3P6 = RUB3P6
        kopija.RUB4P1 = RUB4P1
        kopija.RUB4P2 = RUB4P2
        kopija.RUB5P1 = RUB5P1
        kopija.RUB5P2 = RUB5P2
        kopija.RUB5P3 = RUB5P3
        kopija.RUB5P4 = RUB5P4
        kopija.RUB5P5 = RUB5P5
        kopija.RUB5P6 = RUB5P6
        kopija.RUB6P1 = RUB6P1
        kopija.RUB7P1 = RUB7P1
        kopija.RUB8P1 = RUB8P1
        kopija.RUB9P1 = RUB9P1
        kopija.RUB10P1 = RUB10P1
        kopija.RUB11P1 = RUB11P1
        kopija.RUB12P1 = RUB12P1
        kopija.RUB12P2 = RUB12P2
        kopija.RUB12P3 = RUB12P3
        kopija.RUB12P4 = RUB12P4
        kopija.RUB12P5 = RUB12P5
        kopija.RUB12P6 = RUB12P6
        kopija.RUB12P7 = RUB12P7
        kopija.RUB13P1 = RUB13P1
        kopija.RUB13P2 = RUB13P2
        kopija.RUB13P3 = RUB13P3
        kopija.RUB13P4 = RUB13P4
        kopija.RUB13P5 = RUB13P5

        ' Reading CT2BIS on the source creates an empty collection if none existed, so copying a
        ' document with no items simply runs zero iterations. Each element is converted to
        ' clsCT2BIS as it is enumerated, and an element of another type would stop the loop with
        ' an exception.
        For Each stavka As clsCT2BIS In CT2BIS
            ' Adds the item copy made by clsCT2BIS.Kopiraj, not the original object, so editing
            ' the copy's items leaves the source's items untouched. The first read of
            ' kopija.CT2BIS creates the copy's own collection, so the two documents never share
            ' one.
            kopija.CT2BIS.Add(stavka.Kopiraj)
        Next

        Return kopija
    End Function

End Class
