' Maps each row of dbo.tabWnioskodawcy to an object with a generated integer key, two required
' text columns, an optional 11-character text column and two child collections. Both
' tabWyplatyGotowka and tabDodatki rows join to ID through their own fldIDWnioskodawca column.
' Setters raise PropertyChanging before writing and PropertyChanged after, and only on an actual
' change. Adding a child to either collection sets that child's tabWnioskodawcy reference to this
' object, and removing it clears that reference.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.tabWnioskodawcy")> _
Public Class tabWnioskodawcy
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' Shared across instances because it holds no per-call data; only PropertyChanged names the
	''' property.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _fldNazwisko As String
	
	Private _fldImie As String
	
	Private _fldPesel As String
	
	Private _tabWyplatyGotowkas As EntitySet(Of tabWyplatyGotowka)
	
	Private _tabDodatkis As EntitySet(Of tabDodatki)
	
	Public Sub New()
		MyBase.New
		Me._tabWyplatyGotowkas = New EntitySet(Of tabWyplatyGotowka)(AddressOf Me.attach_tabWyplatyGotowkas, AddressOf Me.detach_tabWyplatyGotowkas)
		' Both sets exist from construction, so the collection properties never return Nothing.
		Me._tabDodatkis = New EntitySet(Of tabDodatki)(AddressOf Me.attach_tabDodatkis, AddressOf Me.detach_tabDodatkis)
	End Sub
	
	<Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			' Plain integer comparison: assigning the current ID again raises no events.
			If ((Me._ID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_fldNazwisko", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property fldNazwisko() As String
		Get
			Return Me._fldNazwisko
		End Get
		Set
			If (String.Equals(Me._fldNazwisko, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldNazwisko = value
				Me.SendPropertyChanged("fldNazwisko")
			End If
		End Set
	End Property
	
	<Column(Storage:="_fldImie", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property fldImie() As String
		Get
			Return Me._fldImie
		End Get
		Set
			If (String.Equals(Me._fldImie, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldImie = value
				Me.SendPropertyChanged("fldImie")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Unlike the name columns, this one has no CanBeNull:=false, so Nothing is a valid value that
	''' maps to SQL NULL.
	''' </summary>
	<Column(Storage:="_fldPesel", DbType:="NVarChar(11)")>  _
	Public Property fldPesel() As String
		Get
			Return Me._fldPesel
		End Get
		Set
			' Going from Nothing to an empty string counts as a change, since String.Equals treats
			' them as different.
			If (String.Equals(Me._fldPesel, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldPesel = value
				Me.SendPropertyChanged("fldPesel")
			End If
		End Set
	End Property
	
	<Association(Name:="tabWnioskodawcy_tabWyplatyGotowka", Storage:="_tabWyplatyGotowkas", ThisKey:="ID", OtherKey:="fldIDWnioskodawca")>  _
	Public Property tabWyplatyGotowkas() As EntitySet(Of tabWyplatyGotowka)
		Get
			Return Me._tabWyplatyGotowkas
		End Get
		Set
			' Assign fills the existing set from value instead of replacing it, so the attach and
			' detach callbacks stay wired.
			Me._tabWyplatyGotowkas.Assign(value)
		End Set
	End Property
	
	<Association(Name:="tabWnioskodawcy_tabDodatki", Storage:="_tabDodatkis", ThisKey:="ID", OtherKey:="fldIDWnioskodawca")>  _
	Public Property tabDodatkis() As EntitySet(Of tabDodatki)
		Get
			Return Me._tabDodatkis
		End Get
		Set
			Me._tabDodatkis.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As  _
		System.ComponentModel.PropertyChangingEventHandler Implements  _
		System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As  _
		System.ComponentModel.PropertyChangedEventHandler Implements  _
		System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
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
	
	''' <summary>
	''' Called by the EntitySet when a child is added. PropertyChanging is raised on this parent
	''' before the child's tabWnioskodawcy reference moves to it.
	''' </summary>
	Private Sub attach_tabWyplatyGotowkas(ByVal entity As tabWyplatyGotowka)
		Me.SendPropertyChanging
		entity.tabWnioskodawcy = Me
	End Sub
	
	Private Sub detach_tabWyplatyGotowkas(ByVal entity As tabWyplatyGotowka)
		Me.SendPropertyChanging
		entity.tabWnioskodawcy = Nothing
	End Sub
	
	Private Sub attach_tabDodatkis(ByVal entity As tabDodatki)
		Me.SendPropertyChanging
		entity.tabWnioskodawcy = Me
	End Sub
	
	Private Sub detach_tabDodatkis(ByVal entity As tabDodatki)
		Me.SendPropertyChanging
		entity.tabWnioskodawcy = Nothing
	End Sub
End Class
