Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tabListaPrzelewow")>  _
Public Class tabListaPrzelewow
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _intIDOdbPrzel As Integer
	
	Private _fldKwota As Decimal
	
	Private _tabOdbiorcyPrzelewow As EntityRef(Of tabOdbiorcyPrzelewow)
	
	Public Sub New()
		MyBase.New
		Me._tabOdbiorcyPrzelewow = New EntityRef(Of tabOdbiorcyPrzelewow)()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_intIDOdbPrzel", DbType:="Int NOT NULL")>  _
	Public Property intIDOdbPrzel() As Integer
		Get
			Return Me._intIDOdbPrzel
		End Get
		Set
			If ((Me._intIDOdbPrzel = value)  _
						= false) Then
				If Me._tabOdbiorcyPrzelewow.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._intIDOdbPrzel = value
				Me.SendPropertyChanged("intIDOdbPrzel")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldKwota", DbType:="Decimal(18,2) NOT NULL")>  _
	Public Property fldKwota() As Decimal
		Get
			Return Me._fldKwota
		End Get
		Set
			If ((Me._fldKwota = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldKwota = value
				Me.SendPropertyChanged("fldKwota")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tabOdbiorcyPrzelewow_tabListaPrzelewow", Storage:="_tabOdbiorcyPrzelewow", ThisKey:="intIDOdbPrzel", OtherKey:="ID", IsForeignKey:=true)>  _
	Public Property tabOdbiorcyPrzelewow() As tabOdbiorcyPrzelewow
		Get
			Return Me._tabOdbiorcyPrzelewow.Entity
		End Get
		Set
			Dim previousValue As tabOdbiorcyPrzelewow = Me._tabOdbiorcyPrzelewow.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tabOdbiorcyPrzelewow.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					Me._tabOdbiorcyPrzelewow.Entity = Nothing
					previousValue.tabListaPrzelewows.Remove(Me)
				End If
				Me._tabOdbiorcyPrzelewow.Entity = value
				If ((value Is Nothing) _
							= false) Then
					value.tabListaPrzelewows.Add(Me)
					Me._intIDOdbPrzel = value.ID
				Else
					Me._intIDOdbPrzel = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tabOdbiorcyPrzelewow")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing) _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing) _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tabStawkiEnergetyczny")>  _
Public Class tabStawkiEnergetyczny
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _fldIlOsobOd As Integer
	
	Private _fldIlOsobDo As Integer
	
	Private _fldStawka As Decimal
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIlOsobOd", DbType:="Int NOT NULL")>  _
	Public Property fldIlOsobOd() As Integer
		Get
			Return Me._fldIlOsobOd
		End Get
		Set
			If ((Me._fldIlOsobOd = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldIlOsobOd = value
				Me.SendPropertyChanged("fldIlOsobOd")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIlOsobDo", DbType:="Int NOT NULL")>  _
	Public Property fldIlOsobDo() As Integer
		Get
			Return Me._fldIlOsobDo
		End Get
		Set
			If ((Me._fldIlOsobDo = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldIlOsobDo = value
				Me.SendPropertyChanged("fldIlOsobDo")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldStawka", DbType:="Decimal(18,2) NOT NULL")>  _
	Public Property fldStawka() As Decimal
		Get
			Return Me._fldStawka
		End Get
		Set
			If ((Me._fldStawka = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldStawka = value
				Me.SendPropertyChanged("fldStawka")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing) _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing) _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ViewDodatkiLista")>  _
Public Class ViewDodatkiLista
	
	Private _ID As Integer
	
	Private _fldNazwisko As String
	
	Private _fldImie As String
	
	Private _fldPesel As String
	
	Private _fldMiejscowosc As String
	
	Private _fldUlica As String
	
	Private _fldNrDom As String
	
	Private _fldNrMieszk As String
	
	Private _fldNrDecyzji As String
	
	Private _fldDataStart As Date
	
	Private _fldDataStop As Date
	
	Private _fldKwotaDodatku As Decimal
	
	Private _fldKwotaEnergetyczny As Decimal
	
	Private _fldIloscOsob As Integer
	
	Private _fldNumerMieszkaniowy As Integer
	
	Private _fldKwotaDodatkuRyczalt As Decimal
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL")>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value)  _
						= false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldNazwisko", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property fldNazwisko() As String
		Get
			Return Me._fldNazwisko
		End Get
		Set
			If (String.Equals(Me._fldNazwisko, value) = false) Then
				Me._fldNazwisko = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldImie", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property fldImie() As String
		Get
			Return Me._fldImie
		End Get
		Set
			If (String.Equals(Me._fldImie, value) = false) Then
				Me._fldImie = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldPesel", DbType:="NVarChar(11)")>  _
	Public Property fldPesel() As String
		Get
			Return Me._fldPesel
		End Get
		Set
			If (String.Equals(Me._fldPesel, value) = false) Then
				Me._fldPesel = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldMiejscowosc", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property fldMiejscowosc() As String
		Get
			Return Me._fldMiejscowosc
		End Get
		Set
			If (String.Equals(Me._fldMiejscowosc, value) = false) Then
				Me._fldMiejscowosc = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldUlica", DbType:="NVarChar(50)")>  _
	Public Property fldUlica() As String
		Get
			Return Me._fldUlica
		End Get
		Set
			If (String.Equals(Me._fldUlica, value) = false) Then
				Me._fldUlica = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldNrDom", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
	Public Property fldNrDom() As String
		Get
			Return Me._fldNrDom
		End Get
		Set
			If (String.Equals(Me._fldNrDom, value) = false) Then
				Me._fldNrDom = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldNrMieszk", DbType:="NVarChar(10)")>  _
	Public Property fldNrMieszk() As String
		Get
			Return Me._fldNrMieszk
		End Get
		Set
			If (String.Equals(Me._fldNrMieszk, value) = false) Then
				Me._fldNrMieszk = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldNrDecyzji", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
	Public Property fldNrDecyzji() As String
		Get
			Return Me._fldNrDecyzji
		End Get
		Set
			If (String.Equals(Me._fldNrDecyzji, value) = false) Then
				Me._fldNrDecyzji = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldDataStart", DbType:="SmallDateTime NOT NULL")>  _
	Public Property fldDataStart() As Date
		Get
			Return Me._fldDataStart
		End Get
		Set
			If ((Me._fldDataStart = value)  _
						= false) Then
				Me._fldDataStart = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldDataStop", DbType:="SmallDateTime NOT NULL")>  _
	Public Property fldDataStop() As Date
		Get
			Return Me._fldDataStop
		End Get
		Set
			If ((Me._fldDataStop = value)  _
						= false) Then
				Me._fldDataStop = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldKwotaDodatku", DbType:="Decimal(18,2) NOT NULL")>  _
	Public Property fldKwotaDodatku() As Decimal
		Get
			Return Me._fldKwotaDodatku
		End Get
		Set
			If ((Me._fldKwotaDodatku = value)  _
						= false) Then
				Me._fldKwotaDodatku = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldKwotaEnergetyczny", DbType:="Decimal(18,2) NOT NULL")>  _
	Public Property fldKwotaEnergetyczny() As Decimal
		Get
			Return Me._fldKwotaEnergetyczny
		End Get
		Set
			If ((Me._fldKwotaEnergetyczny = value)  _
						= false) Then
				Me._fldKwotaEnergetyczny = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIloscOsob", DbType:="Int NOT NULL")>  _
	Public Property fldIloscOsob() As Integer
		Get
			Return Me._fldIloscOsob
		End Get
		Set
			If ((Me._fldIloscOsob = value)  _
						= false) Then
				Me._fldIloscOsob = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldNumerMieszkaniowy", DbType:="Int NOT NULL")>  _
	Public Property fldNumerMieszkaniowy() As Integer
		Get
			Return Me._fldNumerMieszkaniowy
		End Get
		Set
			If ((Me._fldNumerMieszkaniowy = value)  _
						= false) Then
				Me._fldNumerMieszkaniowy = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldKwotaDodatkuRyczalt", DbType:="Decimal(18,2) NOT NULL")>  _
	Public Property fldKwotaDodatkuRyczalt() As Decimal
		Get
			Return Me._fldKwotaDodatkuRyczalt
		End Get
		Set
			If ((Me._fldKwotaDodatkuRyczalt = value)  _
						= false) Then
				Me._fldKwotaDodatkuRyczalt = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ViewPrzelewy")>  _
Public Class ViewPrzelewy
	
	Private _ID As Integer
	
	Private _fldNazwa As String
	
	Private _fldAdres As String
	
	Private _fldAdres1 As String
	
	Private _fldAdres2 As String
	
	Private _fldKonto As String
	
	Private _fldSumaPrzelewow As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL")>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value)  _
						= false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldNazwa", DbType:="NVarChar(35) NOT NULL", CanBeNull:=false)>  _
	Public Property fldNazwa() As String
		Get
			Return Me._fldNazwa
		End Get
		Set
			If (String.Equals(Me._fldNazwa, value) = false) Then
				Me._fldNazwa = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldAdres", DbType:="NVarChar(35)")>  _
	Public Property fldAdres() As String
		Get
			Return Me._fldAdres
		End Get
		Set
			If (String.Equals(Me._fldAdres, value) = false) Then
				Me._fldAdres = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldAdres1", DbType:="NVarChar(35)")>  _
	Public Property fldAdres1() As String
		Get
			Return Me._fldAdres1
		End Get
		Set
			If (String.Equals(Me._fldAdres1, value) = false) Then
				Me._fldAdres1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldAdres2", DbType:="NVarChar(35)")>  _
	Public Property fldAdres2() As String
		Get
			Return Me._fldAdres2
		End Get
		Set
			If (String.Equals(Me._fldAdres2, value) = false) Then
				Me._fldAdres2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldKonto", DbType:="NVarChar(26) NOT NULL", CanBeNull:=false)>  _
	Public Property fldKonto() As String
		Get
			Return Me._fldKonto
		End Get
		Set
			If (String.Equals(Me._fldKonto, value) = false) Then
				Me._fldKonto = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldSumaPrzelewow", DbType:="Decimal(38,2)")>  _
	Public Property fldSumaPrzelewow() As System.Nullable(Of Decimal)
		Get
			Return Me._fldSumaPrzelewow
		End Get
		Set
			If (Me._fldSumaPrzelewow.Equals(value) = false) Then
				Me._fldSumaPrzelewow = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tabWyplatyGotowka")>  _
Public Class tabWyplatyGotowka
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _fldIDWnioskodawca As Integer
	
	Private _fldKwotaDodatku As Decimal
	
	Private _tabWnioskodawcy As EntityRef(Of tabWnioskodawcy)
	
	Public Sub New()
		MyBase.New
		Me._tabWnioskodawcy = New EntityRef(Of tabWnioskodawcy)()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDWnioskodawca", DbType:="Int NOT NULL")>  _
	Public Property fldIDWnioskodawca() As Integer
		Get
			Return Me._fldIDWnioskodawca
		End Get
		Set
			If ((Me._fldIDWnioskodawca = value)  _
						= false) Then
				If Me._tabWnioskodawcy.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._fldIDWnioskodawca = value
				Me.SendPropertyChanged("fldIDWnioskodawca")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldKwotaDodatku", DbType:="Decimal(18,2) NOT NULL")>  _
	Public Property fldKwotaDodatku() As Decimal
		Get
			Return Me._fldKwotaDodatku
		End Get
		Set
			If ((Me._fldKwotaDodatku = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._fldKwotaDodatku = value
				Me.SendPropertyChanged("fldKwotaDodatku")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tabWnioskodawcy_tabWyplatyGotowka", Storage:="_tabWnioskodawcy", ThisKey:="fldIDWnioskodawca", OtherKey:="ID", IsForeignKey:=true)>  _
	Public Property tabWnioskodawcy() As tabWnioskodawcy
		Get
			Return Me._tabWnioskodawcy.Entity
		End Get
		Set
			Dim previousValue As tabWnioskodawcy = Me._tabWnioskodawcy.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tabWnioskodawcy.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					Me._tabWnioskodawcy.Entity = Nothing
					previousValue.tabWyplatyGotowkas.Remove(Me)
				End If
				Me._tabWnioskodawcy.Entity = value
				If ((value Is Nothing) _
							= false) Then
					value.tabWyplatyGotowkas.Add(Me)
					Me._fldIDWnioskodawca = value.ID
				Else
					Me._fldIDWnioskodawca = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("tabWnioskodawcy")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing) _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing) _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
