' Maps each row of the dbo.tabLokalizacje table to one object through LINQ to SQL attributes: a
' database-generated integer key, four text columns, and a one-to-many link to tabDodatki rows
' whose fldIDLokalizacja equals ID. Every column setter compares first. Only on a real change does
' it raise PropertyChanging, write the field and then raise PropertyChanged, so a listener sees
' the old value before it is replaced. The child collection is an EntitySet whose add and remove
' callbacks keep each child's back-reference pointing at this object.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.tabLokalizacje")> _
Public Class tabLokalizacje
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One instance is shared by every object of this class. Changing notifications therefore carry
	''' an empty property name, and listeners learn only that some value of this object is about to
	''' change.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _fldMiejscowosc As String
	
	Private _fldUlica As String
	
	Private _fldNrDom As String
	
	Private _fldNrMieszk As String
	
	Private _tabDodatkis As EntitySet(Of tabDodatki)
	
	Public Sub New()
		MyBase.New
		' The two callbacks run when a child is added to or removed from the set, so membership
		' and the child's reference stay in step.
		Me._tabDodatkis = New EntitySet(Of tabDodatki)(AddressOf Me.attach_tabDodatkis, AddressOf Me.detach_tabDodatkis)
	End Sub
	
	''' <summary>
	''' Because Storage names the field, loaded values are written straight into _ID without going
	''' through the setter. After an insert, the server-assigned identity is read back into it.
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
	
	<Column(Storage:="_fldMiejscowosc", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property fldMiejscowosc() As String
		Get
			Return Me._fldMiejscowosc
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side and is case-sensitive.
			' Nothing to Nothing raises no events, while "abc" to "Abc" counts as a change.
			If (String.Equals(Me._fldMiejscowosc, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldMiejscowosc = value
				Me.SendPropertyChanged("fldMiejscowosc")
			End If
		End Set
	End Property
	
	<Column(Storage:="_fldUlica", DbType:="NVarChar(50)")>  _
	Public Property fldUlica() As String
		Get
			Return Me._fldUlica
		End Get
		Set
			If (String.Equals(Me._fldUlica, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldUlica = value
				Me.SendPropertyChanged("fldUlica")
			End If
		End Set
	End Property
	
	<Column(Storage:="_fldNrDom", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
	Public Property fldNrDom() As String
		Get
			Return Me._fldNrDom
		End Get
		Set
			If (String.Equals(Me._fldNrDom, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldNrDom = value
				Me.SendPropertyChanged("fldNrDom")
			End If
		End Set
	End Property
	
	<Column(Storage:="_fldNrMieszk", DbType:="NVarChar(10)")>  _
	Public Property fldNrMieszk() As String
		Get
			Return Me._fldNrMieszk
		End Get
		Set
			If (String.Equals(Me._fldNrMieszk, value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldNrMieszk = value
				Me.SendPropertyChanged("fldNrMieszk")
			End If
		End Set
	End Property
	
	<Association(Name:="tabLokalizacje_tabDodatki", Storage:="_tabDodatkis", ThisKey:="ID", OtherKey:="fldIDLokalizacja")>  _
	Public Property tabDodatkis() As EntitySet(Of tabDodatki)
		Get
			Return Me._tabDodatkis
		End Get
		Set
			' Assign fills the existing set from value rather than swapping the reference, so the
			' field always holds the collection created in the constructor, with its callbacks.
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
	''' Raises PropertyChanging on this parent before pointing the child's tabLokalizacje at it;
	''' detach mirrors this by setting the reference to Nothing.
	''' </summary>
	Private Sub attach_tabDodatkis(ByVal entity As tabDodatki)
		Me.SendPropertyChanging
		entity.tabLokalizacje = Me
	End Sub
	
	Private Sub detach_tabDodatkis(ByVal entity As tabDodatki)
		Me.SendPropertyChanging
		entity.tabLokalizacje = Nothing
	End Sub
End Class
