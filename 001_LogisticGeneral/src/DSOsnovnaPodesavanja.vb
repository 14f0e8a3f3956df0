''' <summary>
''' The company-wide settings, one row.
''' </summary>
Partial Public Class DSOsnovnaPodesavanja
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Only the constructor assigns this field. OsnovnaPodesavanja returns the same instance every
    ''' time, so rows added through it belong to this dataset.
    ''' </summary>
    Private tableOsnovnaPodesavanja As OsnovnaPodesavanjaDataTable

    Public Sub New()
        MyBase.New
        ' DataSetName is the root element name when the dataset is written to or read from XML.
        Me.DataSetName = "DSOsnovnaPodesavanja"
        Me.tableOsnovnaPodesavanja = New OsnovnaPodesavanjaDataTable()
        ' Adding the table here, with no BeginInit/EndInit around it, makes it ready as soon as
        ' the constructor returns.
        MyBase.Tables.Add(Me.tableOsnovnaPodesavanja)
    End Sub

    Public ReadOnly Property OsnovnaPodesavanja() As OsnovnaPodesavanjaDataTable
        Get
            Return Me.tableOsnovnaPodesavanja
        End Get
    End Property

    Partial Public Class OsnovnaPodesavanjaDataTable
        Inherits Global.System.Data.TypedTableBase(Of OsnovnaPodesavanjaRow)

        ''' <summary>
        ''' There is one field per column, 27 in all, each set once in the table constructor.
        ''' Thirteen columns are String, twelve are Integer, ERPUkljuceno is the only Boolean column
        ''' and EPDTip the only Byte column.
        ''' </summary>
        Private columnNazivPreduzeca As Global.System.Data.DataColumn
        Private columnAdresaPreduzeca As Global.System.Data.DataColumn
        Private columnKontaktOsoba As Global.System.Data.DataColumn
        Private columnKontaktBroj As Global.System.Data.DataColumn
        Private columnPIBPreduzeca As Global.System.Data.DataColumn
        Private columnAdresaEPD As Global.System.Data.DataColumn
        Private columnEPDCertURL As Global.System.Data.DataColumn
        Private columnEPDLogOUT As Global.System.Data.DataColumn
        Private columnEPDTimeOUT As Global.System.Data.DataColumn
        Private columnERPUkljuceno As Global.System.Data.DataColumn
        Private columnURLERP As Global.System.Data.DataColumn
        Private columnLozinka As Global.System.Data.DataColumn
        Private columnOtvaranje As Global.System.Data.DataColumn
        Private columnSnimanjeInterval As Global.System.Data.DataColumn
        Private columnPregledInterval As Global.System.Data.DataColumn
        Private columnRokSazeta As Global.System.Data.DataColumn
        Private columnBackupInterval As Global.System.Data.DataColumn
        Private columnFormatPozicije As Global.System.Data.DataColumn
        Private columnStampajPoziciju As Global.System.Data.DataColumn
        Private columnPotpisujKorisnika As Global.System.Data.DataColumn
        Private columnPutanjaBackup As Global.System.Data.DataColumn
        Private columnRubrika3 As Global.System.Data.DataColumn
        Private columnSamoKorisnikPregled As Global.System.Data.DataColumn
        Private columnSamoKorisnikEPD As Global.System.Data.DataColumn
        Private columnCDExchangeURL As Global.System.Data.DataColumn
        Private columnEPDTip As Global.System.Data.DataColumn
        Private columnNAPServiceURL As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            ' TableName is the element each row is written as in XML, and the name that a fill or
            ' ReadXml must target to load into this table.
            Me.TableName = "OsnovnaPodesavanja"
            ' Ordinals follow the order of adding, from 0 for NazivPreduzeca to 26 for
            ' NAPServiceURL. No column sets AllowDBNull, DefaultValue or MaxLength, so each column
            ' accepts DBNull, starts a new row as DBNull and takes strings of any length.
            Me.columnNazivPreduzeca = New Global.System.Data.DataColumn("NazivPreduzeca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivPreduzeca)
            Me.columnAdresaPreduzeca = New Global.System.Data.DataColumn("AdresaPreduzeca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresaPreduzeca)
            Me.columnKontaktOsoba = New Global.System.Data.DataColumn("KontaktOsoba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontaktOsoba)
            Me.columnKontaktBroj = New Global.System.Data.DataColumn("KontaktBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontaktBroj)
            Me.columnPIBPreduzeca = New Global.System.Data.DataColumn("PIBPreduzeca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIBPreduzeca)
            Me.columnAdresaEPD = New Global.System.Data.DataColumn("AdresaEPD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresaEPD)
            Me.columnEPDCertURL = New Global.System.Data.DataColumn("EPDCertURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPDCertURL)
            ' A value written through the untyped indexer is converted by the Integer column, so
            ' "30" is stored as 30, while a non-numeric string throws and leaves the old value in
            ' place.
            Me.columnEPDLogOUT = New Global.System.Data.DataColumn("EPDLogOUT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPDLogOUT)
            Me.columnEPDTimeOUT = New Global.System.Data.DataColumn("EPDTimeOUT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPDTimeOUT)
            ' Because the column allows DBNull, a row can be in three states here (True, False or
            ' unset), and the typed getter handles only the first two without throwing.
            Me.columnERPUkljuceno = New Global.System.Data.DataColumn("ERPUkljuceno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERPUkljuceno)
            Me.columnURLERP = New Global.System.Data.DataColumn("URLERP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURLERP)
            Me.columnLozinka = New Global.System.Data.DataColumn("Lozinka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLozinka)
            Me.columnOtvaranje = New Global.System.Data.DataColumn("Otvaranje", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtvaranje)
            Me.columnSnimanjeInterval = New Global.System.Data.DataColumn("SnimanjeInterval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnimanjeInterval)
            Me.columnPregledInterval = New Global.System.Data.DataColumn("PregledInterval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregledInterval)
            Me.columnRokSazeta = New Global.System.Data.DataColumn("RokSazeta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRokSazeta)
            Me.columnBackupInterval = New Global.System.Data.DataColumn("BackupInterval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackupInterval)
            Me.columnFormatPozicije = New Global.System.Data.DataColumn("FormatPozicije", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormatPozicije)
            Me.columnStampajPoziciju = New Global.System.Data.DataColumn("StampajPoziciju", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampajPoziciju)
            Me.columnPotpisujKorisnika = New Global.System.Data.DataColumn("PotpisujKorisnika", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotpisujKorisnika)
            Me.columnPutanjaBackup = New Global.System.Data.DataColumn("PutanjaBackup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPutanjaBackup)
            Me.columnRubrika3 = New Global.System.Data.DataColumn("Rubrika3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRubrika3)
            Me.columnSamoKorisnikPregled = New Global.System.Data.DataColumn("SamoKorisnikPregled", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamoKorisnikPregled)
            Me.columnSamoKorisnikEPD = New Global.System.Data.DataColumn("SamoKorisnikEPD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamoKorisnikEPD)
            Me.columnCDExchangeURL = New Global.System.Data.DataColumn("CDExchangeURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDExchangeURL)
            ' A value outside 0 to 255 written through the untyped indexer, such as 300, fails
            ' conversion to Byte and is not stored.
            Me.columnEPDTip = New Global.System.Data.DataColumn("EPDTip", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPDTip)
            Me.columnNAPServiceURL = New Global.System.Data.DataColumn("NAPServiceURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPServiceURL)
        End Sub

        ''' <summary>
        ''' The column accessors return the DataColumn objects created in the constructor. They can
        ''' be passed to row(column) or row.IsNull(column) without repeating the column name.
        ''' </summary>
        Public ReadOnly Property NazivPreduzecaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivPreduzeca
            End Get
        End Property

        Public ReadOnly Property AdresaPreduzecaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresaPreduzeca
            End Get
        End Property

        Public ReadOnly Property KontaktOsobaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontaktOsoba
            End Get
        End Property

        Public ReadOnly Property KontaktBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontaktBroj
            End Get
        End Property

        Public ReadOnly Property PIBPreduzecaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIBPreduzeca
            End Get
        End Property

        Public ReadOnly Property AdresaEPDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresaEPD
            End Get
        End Property

        Public ReadOnly Property EPDCertURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPDCertURL
            End Get
        End Property

        Public ReadOnly Property EPDLogOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPDLogOUT
            End Get
        End Property

        Public ReadOnly Property EPDTimeOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPDTimeOUT
            End Get
        End Property

        Public ReadOnly Property ERPUkljucenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnERPUkljuceno
            End Get
        End Property

        Public ReadOnly Property URLERPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURLERP
            End Get
        End Property

        Public ReadOnly Property LozinkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLozinka
            End Get
        End Property

        Public ReadOnly Property OtvaranjeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtvaranje
            End Get
        End Property

        Public ReadOnly Property SnimanjeIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnimanjeInterval
            End Get
        End Property

        Public ReadOnly Property PregledIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregledInterval
            End Get
        End Property

        Public ReadOnly Property RokSazetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRokSazeta
            End Get
        End Property

        Public ReadOnly Property BackupIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackupInterval
            End Get
        End Property

        Public ReadOnly Property FormatPozicijeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormatPozicije
            End Get
        End Property

        Public ReadOnly Property StampajPozicijuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStampajPoziciju
            End Get
        End Property

        Public ReadOnly Property PotpisujKorisnikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotpisujKorisnika
            End Get
        End Property

        Public ReadOnly Property PutanjaBackupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPutanjaBackup
            End Get
        End Property

        Public ReadOnly Property Rubrika3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRubrika3
            End Get
        End Property

        Public ReadOnly Property SamoKorisnikPregledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamoKorisnikPregled
            End Get
        End Property

        Public ReadOnly Property SamoKorisnikEPDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamoKorisnikEPD
            End Get
        End Property

        Public ReadOnly Property CDExchangeURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCDExchangeURL
            End Get
        End Property

        ''' <summary>
        ''' Calling row.IsNull(EPDTipColumn) before reading EPDTip avoids the StrongTypingException
        ''' that the getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property EPDTipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPDTip
            End Get
        End Property

        Public ReadOnly Property NAPServiceURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAPServiceURL
            End Get
        End Property

        ''' <summary>
        ''' Counts entries in Rows, including Deleted rows not yet removed by AcceptChanges. Nothing
        ''' in this class limits the table to a single row, so a second Rows.Add makes Count 2.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' On an empty table, Item(0) throws IndexOutOfRangeException from Rows(0), so callers
        ''' check Count &gt; 0 first.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As OsnovnaPodesavanjaRow
            Get
                Return CType(Me.Rows(index),OsnovnaPodesavanjaRow)
            End Get
        End Property

        ''' <summary>
        ''' Clone and Copy call this, so a copied settings table keeps its typed columns and
        ''' accessors.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OsnovnaPodesavanjaDataTable()
        End Function

        ''' <summary>
        ''' NewRow and loading both build rows here, which guarantees every row can be cast to
        ''' OsnovnaPodesavanjaRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OsnovnaPodesavanjaRow(builder)
        End Function

        ''' <summary>
        ''' The base DataTable uses this type when it creates row arrays, such as the results of
        ''' Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OsnovnaPodesavanjaRow)
        End Function
    End Class

    Partial Public Class OsnovnaPodesavanjaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Set in the constructor and used by every property to reach the column objects, which
        ''' avoids a name lookup on each access.
        ''' </summary>
        Private tableOsnovnaPodesavanja As OsnovnaPodesavanjaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The constructor is Friend, so rows come only from NewRowFromBuilder and this cast
            ' succeeds before any property is read.
            Me.tableOsnovnaPodesavanja = CType(Me.Table,OsnovnaPodesavanjaDataTable)
        End Sub

        ''' <summary>
        ''' A String value is returned as stored, and an empty string stays empty. DBNull makes the
        ''' VB conversion throw InvalidCastException, which is rethrown as StrongTypingException
        ''' carrying the original as InnerException.
        ''' </summary>
        Public Property NazivPreduzeca() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.NazivPreduzecaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivPreduzeca' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes through the DataRow indexer, which raises ColumnChanging and
                ' ColumnChanged and turns an Unchanged row in the table into Modified. A Detached
                ' row from NewRow stays Detached.
                Me(Me.tableOsnovnaPodesavanja.NazivPreduzecaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The catch covers only InvalidCastException, so a DeletedRowInaccessibleException from
        ''' reading a deleted row reaches the caller unwrapped.
        ''' </summary>
        Public Property AdresaPreduzeca() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.AdresaPreduzecaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdresaPreduzeca' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.AdresaPreduzecaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' On a row made by NewRow and never set, this getter throws StrongTypingException, because
        ''' the column has no default and starts as DBNull.
        ''' </summary>
        Public Property KontaktOsoba() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.KontaktOsobaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontaktOsoba' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.KontaktOsobaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A value such as "011 123" is stored and returned character for character, since the
        ''' String column applies no numeric conversion.
        ''' </summary>
        Public Property KontaktBroj() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.KontaktBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontaktBroj' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.KontaktBrojColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No length or format rule applies. Any string, including an empty one, is accepted and
        ''' returned unchanged.
        ''' </summary>
        Public Property PIBPreduzeca() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.PIBPreduzecaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIBPreduzeca' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.PIBPreduzecaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The String setter has no separate path for clearing. To clear the value, write
        ''' DBNull.Value through the row indexer, after which this getter throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property AdresaEPD() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.AdresaEPDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdresaEPD' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.AdresaEPDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The text is kept as plain String, and nothing in the row checks that it forms a valid
        ''' URI.
        ''' </summary>
        Public Property EPDCertURL() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.EPDCertURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EPDCertURL' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.EPDCertURLColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CType unboxes the stored Int32. DBNull throws InvalidCastException, which becomes
        ''' StrongTypingException, so 0 is returned only when 0 was actually stored.
        ''' </summary>
        Public Property EPDLogOUT() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.EPDLogOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EPDLogOUT' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer parameter accepts any Int32, including negative values, and no range
                ' is checked here.
                Me(Me.tableOsnovnaPodesavanja.EPDLogOUTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A stored 60 reads back as 60, and an unset value throws. No range check applies on
        ''' either read or write.
        ''' </summary>
        Public Property EPDTimeOUT() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.EPDTimeOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EPDTimeOUT' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.EPDTimeOUTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True and False come back exactly as stored, while DBNull ends in StrongTypingException,
        ''' so an unset flag never reads as False.
        ''' </summary>
        Public Property ERPUkljuceno() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.ERPUkljucenoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ERPUkljuceno' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting False stores a real value, which is different from the DBNull state the
                ' column starts in.
                Me(Me.tableOsnovnaPodesavanja.ERPUkljucenoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The exception message names column URLERP and table OsnovnaPodesavanja, so a failure
        ''' points to the exact field.
        ''' </summary>
        Public Property URLERP() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.URLERPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URLERP' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.URLERPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column at ordinal 11. The getter and setter pass the value through without any
        ''' transformation.
        ''' </summary>
        Public Property Lozinka() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.LozinkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lozinka' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.LozinkaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column at ordinal 12. A boxed Int32 unboxes directly, and only DBNull reaches
        ''' the catch.
        ''' </summary>
        Public Property Otvaranje() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.OtvaranjeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Otvaranje' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.OtvaranjeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here rejects 0 or negative values, so they are stored as given and read back
        ''' unchanged.
        ''' </summary>
        Public Property SnimanjeInterval() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.SnimanjeIntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnimanjeInterval' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.SnimanjeIntervalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading does not change the row state. Only the setter marks an attached Unchanged row
        ''' as Modified.
        ''' </summary>
        Public Property PregledInterval() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.PregledIntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PregledInterval' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.PregledIntervalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting this inside BeginEdit and EndEdit defers the RowChanged event to EndEdit, and
        ''' CancelEdit restores the old value.
        ''' </summary>
        Public Property RokSazeta() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.RokSazetaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RokSazeta' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.RokSazetaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' After RejectChanges on the row, this reads the value from the last AcceptChanges again.
        ''' </summary>
        Public Property BackupInterval() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.BackupIntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackupInterval' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.BackupIntervalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at ordinal 17. The content is not parsed here, so any text is accepted and
        ''' returned as set.
        ''' </summary>
        Public Property FormatPozicije() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.FormatPozicijeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormatPozicije' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.FormatPozicijeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer column rather than a Boolean one, so a stored 2 reads back as 2, with no
        ''' mapping to True or False.
        ''' </summary>
        Public Property StampajPoziciju() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.StampajPozicijuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StampajPoziciju' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.StampajPozicijuColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at ordinal 19. DBNull leads to StrongTypingException with this column's name in
        ''' the message.
        ''' </summary>
        Public Property PotpisujKorisnika() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.PotpisujKorisnikaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PotpisujKorisnika' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.PotpisujKorisnikaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at ordinal 20. The text is stored verbatim, so a path with or without a trailing
        ''' separator comes back exactly as set.
        ''' </summary>
        Public Property PutanjaBackup() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.PutanjaBackupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PutanjaBackup' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.PutanjaBackupColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at ordinal 21. Reading a Deleted row throws DeletedRowInaccessibleException,
        ''' which this getter does not catch.
        ''' </summary>
        Public Property Rubrika3() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.Rubrika3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rubrika3' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.Rubrika3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at ordinal 22, read and written on its own with no link to SamoKorisnikEPD.
        ''' </summary>
        Public Property SamoKorisnikPregled() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.SamoKorisnikPregledColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamoKorisnikPregled' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.SamoKorisnikPregledColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at ordinal 23. Like the other Integer properties, it throws on DBNull rather
        ''' than returning 0.
        ''' </summary>
        Public Property SamoKorisnikEPD() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.SamoKorisnikEPDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamoKorisnikEPD' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.SamoKorisnikEPDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at ordinal 24. Nothing in this class links it to URLERP or NAPServiceURL, and
        ''' each column is set and read on its own.
        ''' </summary>
        Public Property CDExchangeURL() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.CDExchangeURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CDExchangeURL' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.CDExchangeURLColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CType unboxes the stored Byte, so the result lies between 0 and 255. DBNull is rethrown
        ''' as StrongTypingException.
        ''' </summary>
        Public Property EPDTip() As Byte
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.EPDTipColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EPDTip' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Byte parameter means an Integer such as 256 never reaches the row: depending
                ' on the caller's Option Strict setting, it fails either at compile time or with
                ' an OverflowException.
                Me(Me.tableOsnovnaPodesavanja.EPDTipColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Ordinal 26, the last column. Like the other String properties, it returns the stored
        ''' text unchanged and throws StrongTypingException on DBNull.
        ''' </summary>
        Public Property NAPServiceURL() As String
            Get
                Try
                    Return CType(Me(Me.tableOsnovnaPodesavanja.NAPServiceURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAPServiceURL' in table 'OsnovnaPodesavanja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnaPodesavanja.NAPServiceURLColumn) = value
            End Set
        End Property

    End Class

End Class
