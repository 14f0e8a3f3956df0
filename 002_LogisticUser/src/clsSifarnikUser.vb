' Supplies reference tables, almost all of them by forwarding to a fresh clsSifranikData, and
' reshapes the tariff for display. PopuniCarinskuTarifu loads the tariff dataset and fills its
' OdeljakGlava table with a flat list in which each section row is followed by the chapters that
' belong to it. UcitajDatumeSifarnika combines two dates from the data layer into a short text
' block. The Ucitaj methods near the end return their own Pregled and other datasets, separate
' from the Popuni ones.
Imports Logistic.Data
Imports Logistic.General
Public Class clsSifarnikUser


    ''' <summary>
    ''' Document types come from the data layer's VratiVrstePosla, so the DSPosao result holds
    ''' whatever that method returns.
    ''' </summary>
    Public Function PopuniVrsteDokumenata() As DSPosao
        Dim objData As New clsSifranikData
        Return objData.VratiVrstePosla()
    End Function

    Public Function PopuniPostupke() As DataTable
        Dim objData As New clsSifranikData
        Return objData.PopuniPostupke()

    End Function

    ''' <summary>
    ''' The OdeljakGlava rows are built here rather than read, giving one ordered list for each
    ''' section. Example: a section with OdeljakNaziv A and OdeljakOpis B yields "[A]  B", and its
    ''' chapter 3 with GlavaOpis C follows as "    3. C".
    ''' </summary>
    Public Function PopuniCarinskuTarifu() As DSTarifa
        Dim objSifranikData As New clsSifranikData
        Dim objDSSifarnik As DSTarifa = objSifranikData.PopuniCarinskuTarifu()

        For Each row As DSTarifa.OdeljakRow In objDSSifarnik.Odeljak
            Dim rowOdeljakGlava As DSTarifa.OdeljakGlavaRow
            rowOdeljakGlava = objDSSifarnik.OdeljakGlava.NewOdeljakGlavaRow

            rowOdeljakGlava.OdeljakID = row.OdeljakID
            ' Section header rows carry GlavaID 0 and an empty Opis, unlike the chapter rows added
            ' below them.
            rowOdeljakGlava.GlavaID = 0
            rowOdeljakGlava.Naziv = "[" + row.OdeljakNaziv + "]  " + row.OdeljakOpis
            rowOdeljakGlava.Opis = ""

            objDSSifarnik.OdeljakGlava.AddOdeljakGlavaRow(rowOdeljakGlava)

            ' The whole Glava table is scanned once per section, so chapters appear under their
            ' section in Glava table order, and a chapter whose OdeljakID matches no section never
            ' appears in OdeljakGlava.
            For Each rowGlava As DSTarifa.GlavaRow In objDSSifarnik.Glava
                If rowGlava.OdeljakID = row.OdeljakID Then

                    rowOdeljakGlava = objDSSifarnik.OdeljakGlava.NewOdeljakGlavaRow

                    rowOdeljakGlava.OdeljakID = rowGlava.OdeljakID
                    rowOdeljakGlava.GlavaID = rowGlava.GlavaID
                    rowOdeljakGlava.Naziv = "    " + rowGlava.GlavaID.ToString() + ". " + rowGlava.GlavaOpis
                    rowOdeljakGlava.Opis = ""
                    objDSSifarnik.OdeljakGlava.AddOdeljakGlavaRow(rowOdeljakGlava)
                End If
            Next
        Next

        ' AcceptChanges marks the generated rows, and any other pending changes in the dataset, as
        ' unchanged, so a later update through a data adapter would not try to insert them.
        objDSSifarnik.AcceptChanges()

        Return objDSSifarnik
    End Function

    Public Function PopuniSifarnik() As DSSifarnik
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniSifarnike
    End Function

    Public Function PopuniAdresar() As DSAdresar
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniAdresar
    End Function

    Public Function PopuniKoletarnuTaksu() As DSKoletarnaTaksa
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniKoletarnuTaksu
    End Function
    Public Function PopuniTroskoveR44() As DSTroskoviR44
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniTroskoveR44
    End Function
    Public Function PopuniPovlastice() As DSPovlastice
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniPovlastice
    End Function
    Public Function PopuniPovlasticeEU() As DSPovlastice
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniPovlasticeEU
    End Function
    Public Function PopuniPoreze() As DSPorezi
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniPoreze
    End Function
    Public Function PopuniAkcize() As DSAkcize
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniAkcize
    End Function

    Public Function PopuniPPDazbine() As DSPPDazbine
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniPPDazbine
    End Function

    Public Function PopuniSezonskeStope() As DSSezonskeStope
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniSezonskeStope
    End Function
    Public Function PopuniPovlasticeStope() As DSPovlasticaStopa
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniPovlasticeStope
    End Function
    Public Function PopuniKvote() As DSKvote
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniKvote
    End Function
    Public Function PopuniCTPosebneOznake() As DSCTPosebneOznake
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniCTPosebneOznake
    End Function

    Public Function PopuniNaknadaRezerve() As DSNaknadaRezerve
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniNaknadaRezerve()
    End Function

    Public Function PopuniNaknadaEE() As DSNaknadaEE
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniNaknadaEE()
    End Function
    Public Function PopuniNaknadaEkoTaksa() As DSNaknadaEkoTaksa
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.PopuniNaknadaEkoTaksa()
    End Function
    Public Function UcitajKodeksSifara() As DSKodeksSifara
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.UcitajKodeksSifara()
    End Function
    ''' <summary>
    ''' Builds two lines that each end in CRLF: the tariff date after two tabs and the register date
    ''' after three. Each date is taken from the data layer through ToString, so its format follows
    ''' that method's default for the returned type.
    ''' </summary>
    Public Function UcitajDatumeSifarnika() As String
        Dim objSifranikData As New clsSifranikData
        Dim sDatumSifarnika As String
        sDatumSifarnika = "    Carinska tarifa: " + vbTab + vbTab + objSifranikData.VratiDatumCarinskeTarife.ToString + vbCrLf
        sDatumSifarnika += "    Šifarnik: " + vbTab + vbTab + vbTab + objSifranikData.VratiDatumSifarnika.ToString + vbCrLf
        Return sDatumSifarnika
    End Function

    ''' <summary>
    ''' Returns the data layer's Posao number for PostupakID unchanged.
    ''' </summary>
    Public Function VratiPosaoZaPostupak(PostupakID As Integer) As Integer
        Dim objSifranikData As New clsSifranikData
        Return objSifranikData.VratiPosaoZaPostupak(PostupakID)
    End Function

    ''' <summary>
    ''' From here on the variable is named objUgovoriData, but it is a clsSifranikData, so these
    ''' loads read from the same data class as the Popuni methods.
    ''' </summary>
    Public Function UcitajPPDazbine() As DSPPDazbinePregled
        Dim objUgovoriData As New clsSifranikData
        Return objUgovoriData.UcitajPPDazbine()
    End Function
    Public Function UcitajSezonskeStope() As DSSezonskeStopePregled
        Dim objUgovoriData As New clsSifranikData
        Return objUgovoriData.UcitajSezonskeStope()
    End Function
    Public Function UcitajAkcize() As DSAkcizePregled
        Dim objUgovoriData As New clsSifranikData
        Return objUgovoriData.UcitajAkcize()
    End Function
    Public Function UcitajOtrove() As DSOtrovi
        Dim objUgovoriData As New clsSifranikData
        Return objUgovoriData.UcitajOtrove()
    End Function
    Public Function UcitajZemljeEU() As DSZemljeEU
        Dim objUgovoriData As New clsSifranikData
        Return objUgovoriData.UcitajZemljeEU()
    End Function
    Public Function UcitajZemljeEAEU() As DSZemljeEAEU
        Dim objUgovoriData As New clsSifranikData
        Return objUgovoriData.UcitajZemljeEAEU()
    End Function
    Public Function UcitajEUPovlastice(SifraPovlastice As String) As DSEUPovlastica
        Dim objUgovoriData As New clsSifranikData
        Return objUgovoriData.UcitajEUPovlastice(SifraPovlastice)
    End Function
    Public Function UcitajOrgJedinice() As DSOrgJed
        Dim objUgovoriData As New clsSifranikData
        Return objUgovoriData.UcitajOrgJedinice()
    End Function

End Class
