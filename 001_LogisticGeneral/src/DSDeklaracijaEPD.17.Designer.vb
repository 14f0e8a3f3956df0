Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracijaEPD
    Inherits Global.System.Data.DataSet
    
	Partial Public Class NAPPorukaRow
		Inherits Global.System.Data.DataRow
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property PackageID() As String
			Get
				Try 
					Return CType(Me(Me.tableNAPPoruka.PackageIDColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'PackageID' in table 'NAPPoruka' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableNAPPoruka.PackageIDColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property ScenarioID() As String
			Get
				Try 
					Return CType(Me(Me.tableNAPPoruka.ScenarioIDColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'ScenarioID' in table 'NAPPoruka' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableNAPPoruka.ScenarioIDColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property BrojDokumenta() As String
			Get
				Try 
					Return CType(Me(Me.tableNAPPoruka.BrojDokumentaColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'BrojDokumenta' in table 'NAPPoruka' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableNAPPoruka.BrojDokumentaColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property KorisnikID() As String
			Get
				Try 
					Return CType(Me(Me.tableNAPPoruka.KorisnikIDColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'KorisnikID' in table 'NAPPoruka' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableNAPPoruka.KorisnikIDColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property ErrCode() As String
			Get
				Try 
					Return CType(Me(Me.tableNAPPoruka.ErrCodeColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'ErrCode' in table 'NAPPoruka' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableNAPPoruka.ErrCodeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property ErrType() As String
			Get
				Try 
					Return CType(Me(Me.tableNAPPoruka.ErrTypeColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'ErrType' in table 'NAPPoruka' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableNAPPoruka.ErrTypeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property ErrDescr() As String
			Get
				Try 
					Return CType(Me(Me.tableNAPPoruka.ErrDescrColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'ErrDescr' in table 'NAPPoruka' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableNAPPoruka.ErrDescrColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property Prilog() As String
			Get
				Try 
					Return CType(Me(Me.tableNAPPoruka.PrilogColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Prilog' in table 'NAPPoruka' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableNAPPoruka.PrilogColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property BrojKontrolnik() As String
			Get
				Try 
					Return CType(Me(Me.tableNAPPoruka.BrojKontrolnikColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'BrojKontrolnik' in table 'NAPPoruka' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableNAPPoruka.BrojKontrolnikColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property LG() As String
			Get
				Try 
					Return CType(Me(Me.tableNAPPoruka.LGColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'LG' in table 'NAPPoruka' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableNAPPoruka.LGColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsPorukaIDNull() As Boolean
			Return Me.IsNull(Me.tableNAPPoruka.PorukaIDColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetPorukaIDNull()
			Me(Me.tableNAPPoruka.PorukaIDColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsPackageIDNull() As Boolean
			Return Me.IsNull(Me.tableNAPPoruka.PackageIDColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetPackageIDNull()
			Me(Me.tableNAPPoruka.PackageIDColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsScenarioIDNull() As Boolean
			Return Me.IsNull(Me.tableNAPPoruka.ScenarioIDColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetScenarioIDNull()
			Me(Me.tableNAPPoruka.ScenarioIDColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsBrojDokumentaNull() As Boolean
			Return Me.IsNull(Me.tableNAPPoruka.BrojDokumentaColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetBrojDokumentaNull()
			Me(Me.tableNAPPoruka.BrojDokumentaColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsKorisnikIDNull() As Boolean
			Return Me.IsNull(Me.tableNAPPoruka.KorisnikIDColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetKorisnikIDNull()
			Me(Me.tableNAPPoruka.KorisnikIDColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsErrCodeNull() As Boolean
			Return Me.IsNull(Me.tableNAPPoruka.ErrCodeColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetErrCodeNull()
			Me(Me.tableNAPPoruka.ErrCodeColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsErrTypeNull() As Boolean
			Return Me.IsNull(Me.tableNAPPoruka.ErrTypeColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetErrTypeNull()
			Me(Me.tableNAPPoruka.ErrTypeColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsErrDescrNull() As Boolean
			Return Me.IsNull(Me.tableNAPPoruka.ErrDescrColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetErrDescrNull()
			Me(Me.tableNAPPoruka.ErrDescrColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsPrilogNull() As Boolean
			Return Me.IsNull(Me.tableNAPPoruka.PrilogColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetPrilogNull()
			Me(Me.tableNAPPoruka.PrilogColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsBrojKontrolnikNull() As Boolean
			Return Me.IsNull(Me.tableNAPPoruka.BrojKontrolnikColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetBrojKontrolnikNull()
			Me(Me.tableNAPPoruka.BrojKontrolnikColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsLGNull() As Boolean
			Return Me.IsNull(Me.tableNAPPoruka.LGColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetLGNull()
			Me(Me.tableNAPPoruka.LGColumn) = Global.System.Convert.DBNull
		End Sub
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Class DeklaracijaRowChangeEvent
		Inherits Global.System.EventArgs
		
		Private eventRow As DeklaracijaRow
		
		Private eventAction As Global.System.Data.DataRowAction
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub New(ByVal row As DeklaracijaRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Row() As DeklaracijaRow
			Get
				Return Me.eventRow
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Class DeklaracijaNaimenovanjeRowChangeEvent
		Inherits Global.System.EventArgs
		
		Private eventRow As DeklaracijaNaimenovanjeRow
		
		Private eventAction As Global.System.Data.DataRowAction
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub New(ByVal row As DeklaracijaNaimenovanjeRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Row() As DeklaracijaNaimenovanjeRow
			Get
				Return Me.eventRow
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Class DeklaracijaObracunRowChangeEvent
		Inherits Global.System.EventArgs
		
		Private eventRow As DeklaracijaObracunRow
		
		Private eventAction As Global.System.Data.DataRowAction
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub New(ByVal row As DeklaracijaObracunRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Row() As DeklaracijaObracunRow
			Get
				Return Me.eventRow
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Class NaimPrilozeneIspraveRowChangeEvent
		Inherits Global.System.EventArgs
		
		Private eventRow As NaimPrilozeneIspraveRow
		
		Private eventAction As Global.System.Data.DataRowAction
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub New(ByVal row As NaimPrilozeneIspraveRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Row() As NaimPrilozeneIspraveRow
			Get
				Return Me.eventRow
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Class SpecifikacijaVozilaRowChangeEvent
		Inherits Global.System.EventArgs
		
		Private eventRow As SpecifikacijaVozilaRow
		
		Private eventAction As Global.System.Data.DataRowAction
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub New(ByVal row As SpecifikacijaVozilaRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Row() As SpecifikacijaVozilaRow
			Get
				Return Me.eventRow
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Class SpecifikacijaIspravaRowChangeEvent
		Inherits Global.System.EventArgs
		
		Private eventRow As SpecifikacijaIspravaRow
		
		Private eventAction As Global.System.Data.DataRowAction
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub New(ByVal row As SpecifikacijaIspravaRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Row() As SpecifikacijaIspravaRow
			Get
				Return Me.eventRow
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Class NAPPorukaRowChangeEvent
		Inherits Global.System.EventArgs
		
		Private eventRow As NAPPorukaRow
		
		Private eventAction As Global.System.Data.DataRowAction
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub New(ByVal row As NAPPorukaRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Row() As NAPPorukaRow
			Get
				Return Me.eventRow
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Delegate Sub DeklaracijaRowChangeEventHandler(ByVal sender As Object, ByVal e As DeklaracijaRowChangeEvent)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Delegate Sub DeklaracijaNaimenovanjeRowChangeEventHandler(ByVal sender As Object, ByVal e As DeklaracijaNaimenovanjeRowChangeEvent)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Delegate Sub DeklaracijaObracunRowChangeEventHandler(ByVal sender As Object, ByVal e As DeklaracijaObracunRowChangeEvent)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Delegate Sub NaimPrilozeneIspraveRowChangeEventHandler(ByVal sender As Object, ByVal e As NaimPrilozeneIspraveRowChangeEvent)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Delegate Sub SpecifikacijaVozilaRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecifikacijaVozilaRowChangeEvent)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Delegate Sub SpecifikacijaIspravaRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecifikacijaIspravaRowChangeEvent)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Delegate Sub NAPPorukaRowChangeEventHandler(ByVal sender As Object, ByVal e As NAPPorukaRowChangeEvent)
	
End Class
