Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<System.Data.Linq.Mapping.DatabaseAttribute(Name:="dbTalsavik2")>  _
Public Class TalsaVikClasses1DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource
	
	Public Sub New()
		MyBase.New(Global.TalsaVik.My.MySettings.Default.Talsavik2ConnectionString, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public ReadOnly Property tabUsers() As System.Data.Linq.Table(Of tabUser)
		Get
			Return Me.GetTable(Of tabUser)
		End Get
	End Property
	
	Public ReadOnly Property tabLogOpisies() As System.Data.Linq.Table(Of tabLogOpisy)
		Get
			Return Me.GetTable(Of tabLogOpisy)
		End Get
	End Property
	
	Public ReadOnly Property tabLogs() As System.Data.Linq.Table(Of tabLog)
		Get
			Return Me.GetTable(Of tabLog)
		End Get
	End Property
	
	Public ReadOnly Property ViewUserUprawnienias() As System.Data.Linq.Table(Of ViewUserUprawnienia)
		Get
			Return Me.GetTable(Of ViewUserUprawnienia)
		End Get
	End Property
	
	Public ReadOnly Property tabWnioskodawcies() As System.Data.Linq.Table(Of tabWnioskodawcy)
		Get
			Return Me.GetTable(Of tabWnioskodawcy)
		End Get
	End Property
	
	Public ReadOnly Property tabOdbiorcyPrzelewows() As System.Data.Linq.Table(Of tabOdbiorcyPrzelewow)
		Get
			Return Me.GetTable(Of tabOdbiorcyPrzelewow)
		End Get
	End Property
	
	Public ReadOnly Property tabLokalizacjes() As System.Data.Linq.Table(Of tabLokalizacje)
		Get
			Return Me.GetTable(Of tabLokalizacje)
		End Get
	End Property
	
	Public ReadOnly Property tabListaPrzelewows() As System.Data.Linq.Table(Of tabListaPrzelewow)
		Get
			Return Me.GetTable(Of tabListaPrzelewow)
		End Get
	End Property
	
	Public ReadOnly Property tabStawkiEnergetycznies() As System.Data.Linq.Table(Of tabStawkiEnergetyczny)
		Get
			Return Me.GetTable(Of tabStawkiEnergetyczny)
		End Get
	End Property
	
	Public ReadOnly Property ViewDodatkiListas() As System.Data.Linq.Table(Of ViewDodatkiLista)
		Get
			Return Me.GetTable(Of ViewDodatkiLista)
		End Get
	End Property
	
	Public ReadOnly Property ViewPrzelewies() As System.Data.Linq.Table(Of ViewPrzelewy)
		Get
			Return Me.GetTable(Of ViewPrzelewy)
		End Get
	End Property
	
	Public ReadOnly Property tabWyplatyGotowkas() As System.Data.Linq.Table(Of tabWyplatyGotowka)
		Get
			Return Me.GetTable(Of tabWyplatyGotowka)
		End Get
	End Property
	
	Public ReadOnly Property tabPowiezchnies() As System.Data.Linq.Table(Of tabPowiezchnie)
		Get
			Return Me.GetTable(Of tabPowiezchnie)
		End Get
	End Property
	
	Public ReadOnly Property tabStawkiMieszkaniowies() As System.Data.Linq.Table(Of tabStawkiMieszkaniowy)
		Get
			Return Me.GetTable(Of tabStawkiMieszkaniowy)
		End Get
	End Property
	
	Public ReadOnly Property tabDodatkiExtends() As System.Data.Linq.Table(Of tabDodatkiExtend)
		Get
			Return Me.GetTable(Of tabDodatkiExtend)
		End Get
	End Property
	
	Public ReadOnly Property tabDodatkis() As System.Data.Linq.Table(Of tabDodatki)
		Get
			Return Me.GetTable(Of tabDodatki)
		End Get
	End Property
	
	Public ReadOnly Property tabNajnEmeryturas() As System.Data.Linq.Table(Of tabNajnEmerytura)
		Get
			Return Me.GetTable(Of tabNajnEmerytura)
		End Get
	End Property
End Class
