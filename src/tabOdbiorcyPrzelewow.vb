' Maps each row of dbo.tabOdbiorcyPrzelewow to an object with a generated integer key, five
' required text columns and three child collections. tabListaPrzelewow rows join on intIDOdbPrzel.
' tabDodatki rows join twice: once on fldDodatekIDKonto into tabDodatkis, and once on
' fldEnergetycznyIDKonto into tabDodatkis1. Each setter raises PropertyChanging, writes the field,
' then raises PropertyChanged, and only when the value actually differs. Each collection's add and
' remove callbacks set or clear a matching back-reference on the child, with a separate reference
' for each of the two tabDodatki links.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.tabOdbiorcyPrzelewow")> _
Public Class tabOdbiorcyPrzelewow
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' Reused for every changing notification of every instance, so it carries no property name.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _fldNazwa As String
	
	Private _fldAdres As String
	
	Private _fldAdres1 As String
	
	Private _fldAdres2 As String
	
	Private _fldKonto As String
	
	Private _tabListaPrzelewows As EntitySet(Of tabListaPrzelewow)
	
	Private _tabDodatkis As EntitySet(Of tabDodatki)
	
	Private _tabDodatkis1 As EntitySet(Of tabDodatki)
	
	Public Sub New()
		MyBase.New
		Me._tabListaPrzelewows = New EntitySet(Of tabListaPrzelewow)(AddressOf Me.attach_tabListaPrzelewows, AddressOf Me.detach_tabListaPrzelewows)
		Me._tabDodatkis = New EntitySet(Of tabDodatki)(AddressOf Me.attach_tabDodatkis, AddressOf Me.detach_tabDodatkis)
		' Each set gets its own callback pair. Binding tabDodatkis1 to the first pair would write
		' its children into the wrong back-reference.
		Me._tabDodatkis1 = New EntitySet(Of tabDodatki)(AddressOf Me.attach_tabDodatkis1, AddressOf Me.detach_tabDodatkis1)
	End Sub
	
	''' <summary>
	''' IsDbGenerated with AutoSync.OnInsert means a value set before an insert is not the one kept:
	''' the server assigns the key, and it is copied back into _ID afterwards.
	''' </summary>
	<Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_fldNazwa", DbType:="NVarChar(35) NOT NULL", CanBeNull:=false)>  _
	Public Property fldNazwa() As String
		Get
			Return Me._fldNazwa
		End Get
		Set
			' The setter itself accepts any length or Nothing. The column type allows at most 35
			' characters and no null, so a longer or missing value only fails when the row is
			' written.
			If (String.Equals(Me._fldNazwa, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldNazwa = value
				Me.SendPropertyChanged("fldNazwa")
			End If
		End Set
	End Property
	
	<Column(Storage:="_fldAdres", DbType:="NVarChar(35) NOT NULL", CanBeNull:=false)>  _
	Public Property fldAdres() As String
		Get
			Return Me._fldAdres
		End Get
		Set
			If (String.Equals(Me._fldAdres, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldAdres = value
				Me.SendPropertyChanged("fldAdres")
			End If
		End Set
	End Property
	
	<Column(Storage:="_fldAdres1", DbType:="NVarChar(35) NOT NULL", CanBeNull:=false)>  _
	Public Property fldAdres1() As String
		Get
			Return Me._fldAdres1
		End Get
		Set
			If (String.Equals(Me._fldAdres1, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldAdres1 = value
				Me.SendPropertyChanged("fldAdres1")
			End If
		End Set
	End Property
	
	<Column(Storage:="_fldAdres2", DbType:="NVarChar(35) NOT NULL", CanBeNull:=false)>  _
	Public Property fldAdres2() As String
		Get
			Return Me._fldAdres2
		End Get
		Set
			If (String.Equals(Me._fldAdres2, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldAdres2 = value
				Me.SendPropertyChanged("fldAdres2")
			End If
		End Set
	End Property
	
	<Column(Storage:="_fldKonto", DbType:="NVarChar(26) NOT NULL", CanBeNull:=false)>  _
	Public Property fldKonto() As String
		Get
			Return Me._fldKonto
		End Get
		Set
			' The comparison is ordinal, so two account strings that differ only in letter case or
			' spacing count as a change and raise both events.
			If (String.Equals(Me._fldKonto, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldKonto = value
				Me.SendPropertyChanged("fldKonto")
			End If
		End Set
	End Property
	
	<Association(Name:="tabOdbiorcyPrzelewow_tabListaPrzelewow", Storage:="_tabListaPrzelewows", ThisKey:="ID", OtherKey:="intIDOdbPrzel")>  _
	Public Property tabListaPrzelewows() As EntitySet(Of tabListaPrzelewow)
		Get
			Return Me._tabListaPrzelewows
		End Get
		Set
			Me._tabListaPrzelewows.Assign(value)
		End Set
	End Property
	
	<Association(Name:="tabOdbiorcyPrzelewow_tabDodatki", Storage:="_tabDodatkis", ThisKey:="ID", OtherKey:="fldDodatekIDKonto")>  _
	Public Property tabDodatkis() As EntitySet(Of tabDodatki)
		Get
			Return Me._tabDodatkis
		End Get
		Set
			Me._tabDodatkis.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' A tabDodatki row whose fldDodatekIDKonto and fldEnergetycznyIDKonto both hold, say, 7
	''' appears in both tabDodatkis and tabDodatkis1 of the recipient with ID 7.
	''' </summary>
	<Association(Name:="tabOdbiorcyPrzelewow_tabDodatki1", Storage:="_tabDodatkis1", ThisKey:="ID", OtherKey:="fldEnergetycznyIDKonto")>  _
	Public Property tabDodatkis1() As EntitySet(Of tabDodatki)
		Get
			Return Me._tabDodatkis1
		End Get
		Set
			Me._tabDodatkis1.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As  _
		System.ComponentModel.PropertyChangingEventHandler Implements  _
		System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As  _
		System.ComponentModel.PropertyChangedEventHandler Implements  _
		System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Checks the backing delegate that VB generates for the event, so nothing is raised when no
	''' handler is attached. Overridable lets a subclass intercept the notification.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent) IsNot Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As  _
			String)
		If ((Me.PropertyChangedEvent) IsNot Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tabListaPrzelewows(ByVal entity As tabListaPrzelewow)
		Me.SendPropertyChanging
		entity.tabOdbiorcyPrzelewow = Me
	End Sub
	
	Private Sub detach_tabListaPrzelewows(ByVal entity As tabListaPrzelewow)
		Me.SendPropertyChanging
		entity.tabOdbiorcyPrzelewow = Nothing
	End Sub
	
	''' <summary>
	''' Each callback first marks this parent as changing, then sets or clears the child's reference
	''' for this association.
	''' </summary>
	Private Sub attach_tabDodatkis(ByVal entity As tabDodatki)
		Me.SendPropertyChanging
		entity.tabOdbiorcyPrzelewow = Me
	End Sub
	
	Private Sub detach_tabDodatkis(ByVal entity As tabDodatki)
		Me.SendPropertyChanging
		entity.tabOdbiorcyPrzelewow = Nothing
	End Sub
	
	''' <summary>
	''' Uses the child's tabOdbiorcyPrzelewow1 reference, the one paired with the tabDodatkis1
	''' association, and leaves tabOdbiorcyPrzelewow untouched.
	''' </summary>
	Private Sub attach_tabDodatkis1(ByVal entity As tabDodatki)
		Me.SendPropertyChanging
		entity.tabOdbiorcyPrzelewow1 = Me
	End Sub
	
	Private Sub detach_tabDodatkis1(ByVal entity As tabDodatki)
		Me.SendPropertyChanging
		entity.tabOdbiorcyPrzelewow1 = Nothing
	End Sub
End Class
