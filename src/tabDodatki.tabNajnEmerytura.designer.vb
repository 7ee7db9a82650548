Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
<Table(Name:="dbo.tabDodatki")>  _
Public Class tabDodatki
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _fldIDWnioskodawca As Integer
    
    Private _fldIDLokalizacja As Integer
    
    Private _fldNumerMieszkaniowy As Integer
    
    Private _fldNumerEnergetyczny As Integer
    
    Private _fldNrDecyzji As String
    
    Private _fldNrDecyzjiEnergetyczny As String
    
    Private _fldDataStart As System.DateTime
    
    Private _fldDataStop As System.DateTime
    
    Private _fldIloscOsob As Integer
    
    Private _fldKwotaDodatku As Decimal
    
    Private _fldKwotaEnergetyczny As Decimal
    
    Private _fldKwotaDodatkuRyczalt As Decimal
    
    Private _fldIDUser As Integer
    
    Private _fldDataWpisu As System.DateTime
    
    Private _fldDodatekPrzelew As Boolean
    
    Private _fldDodatekIDKonto As System.Nullable(Of Integer)
    
    Private _fldDodatekRyczaltPrzelew As Boolean
    
    Private _fldDodatekRyczaltIDKonto As System.Nullable(Of Integer)
    
    Private _fldEnergetycznyPrzelew As Boolean
    
    Private _fldEnergetycznyIDKonto As System.Nullable(Of Integer)
    
    Private _fldProcent As Decimal
    
    Private _fldIDExtend As Integer
    
    Private _fldDataZlozeniaWniosku As System.DateTime
    
    Private _tabLokalizacje As EntityRef(Of tabLokalizacje)
    
    Private _tabOdbiorcyPrzelewow As EntityRef(Of tabOdbiorcyPrzelewow)
    
    Private _tabOdbiorcyPrzelewow1 As EntityRef(Of tabOdbiorcyPrzelewow)
    
    Private _tabWnioskodawcy As EntityRef(Of tabWnioskodawcy)
    
    Public Sub New()
        MyBase.New
        Me._tabLokalizacje = CType(Nothing, EntityRef(Of tabLokalizacje))
        Me._tabOdbiorcyPrzelewow = CType(Nothing, EntityRef(Of tabOdbiorcyPrzelewow))
        Me._tabOdbiorcyPrzelewow1 = CType(Nothing, EntityRef(Of tabOdbiorcyPrzelewow))
        Me._tabWnioskodawcy = CType(Nothing, EntityRef(Of tabWnioskodawcy))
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
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._fldIDWnioskodawca = value
                Me.SendPropertyChanged("fldIDWnioskodawca")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDLokalizacja", DbType:="Int NOT NULL")>  _
    Public Property fldIDLokalizacja() As Integer
        Get
            Return Me._fldIDLokalizacja
        End Get
        Set
            If ((Me._fldIDLokalizacja = value)  _
                        = false) Then
                If Me._tabLokalizacje.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._fldIDLokalizacja = value
                Me.SendPropertyChanged("fldIDLokalizacja")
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
                Me.SendPropertyChanging
                Me._fldNumerMieszkaniowy = value
                Me.SendPropertyChanged("fldNumerMieszkaniowy")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldNumerEnergetyczny", DbType:="Int NOT NULL")>  _
    Public Property fldNumerEnergetyczny() As Integer
        Get
            Return Me._fldNumerEnergetyczny
        End Get
        Set
            If ((Me._fldNumerEnergetyczny = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldNumerEnergetyczny = value
                Me.SendPropertyChanged("fldNumerEnergetyczny")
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
                Me.SendPropertyChanging
                Me._fldNrDecyzji = value
                Me.SendPropertyChanged("fldNrDecyzji")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldNrDecyzjiEnergetyczny", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
    Public Property fldNrDecyzjiEnergetyczny() As String
        Get
            Return Me._fldNrDecyzjiEnergetyczny
        End Get
        Set
            If (String.Equals(Me._fldNrDecyzjiEnergetyczny, value) = false) Then
                Me.SendPropertyChanging
                Me._fldNrDecyzjiEnergetyczny = value
                Me.SendPropertyChanged("fldNrDecyzjiEnergetyczny")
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
                Me.SendPropertyChanging
                Me._fldDataStart = value
                Me.SendPropertyChanged("fldDataStart")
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
                Me.SendPropertyChanging
                Me._fldDataStop = value
                Me.SendPropertyChanged("fldDataStop")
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
                Me.SendPropertyChanging
                Me._fldIloscOsob = value
                Me.SendPropertyChanged("fldIloscOsob")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldKwotaEnergetyczny", DbType:="Decimal(18,2) NOT NULL")>  _
    Public Property fldKwotaEnergetyczny() As Decimal
        Get
            Return Me._fldKwotaEnergetyczny
        End Get
        Set
            If ((Me._fldKwotaEnergetyczny = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldKwotaEnergetyczny = value
                Me.SendPropertyChanged("fldKwotaEnergetyczny")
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
                Me.SendPropertyChanging
                Me._fldKwotaDodatkuRyczalt = value
                Me.SendPropertyChanged("fldKwotaDodatkuRyczalt")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDUser", DbType:="Int NOT NULL")>  _
    Public Property fldIDUser() As Integer
        Get
            Return Me._fldIDUser
        End Get
        Set
            If ((Me._fldIDUser = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldIDUser = value
                Me.SendPropertyChanged("fldIDUser")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldDataWpisu", DbType:="SmallDateTime NOT NULL")>  _
    Public Property fldDataWpisu() As Date
        Get
            Return Me._fldDataWpisu
        End Get
        Set
            If ((Me._fldDataWpisu = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldDataWpisu = value
                Me.SendPropertyChanged("fldDataWpisu")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldDodatekPrzelew", DbType:="Bit NOT NULL")>  _
    Public Property fldDodatekPrzelew() As Boolean
        Get
            Return Me._fldDodatekPrzelew
        End Get
        Set
            If ((Me._fldDodatekPrzelew = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldDodatekPrzelew = value
                Me.SendPropertyChanged("fldDodatekPrzelew")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldDodatekIDKonto", DbType:="Int")>  _
    Public Property fldDodatekIDKonto() As System.Nullable(Of Integer)
        Get
            Return Me._fldDodatekIDKonto
        End Get
        Set
            If (Me._fldDodatekIDKonto.Equals(value) = false) Then
                If Me._tabOdbiorcyPrzelewow.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._fldDodatekIDKonto = value
                Me.SendPropertyChanged("fldDodatekIDKonto")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldDodatekRyczaltPrzelew", DbType:="Bit NOT NULL")>  _
    Public Property fldDodatekRyczaltPrzelew() As Boolean
        Get
            Return Me._fldDodatekRyczaltPrzelew
        End Get
        Set
            If ((Me._fldDodatekRyczaltPrzelew = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldDodatekRyczaltPrzelew = value
                Me.SendPropertyChanged("fldDodatekRyczaltPrzelew")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldDodatekRyczaltIDKonto", DbType:="Int")>  _
    Public Property fldDodatekRyczaltIDKonto() As System.Nullable(Of Integer)
        Get
            Return Me._fldDodatekRyczaltIDKonto
        End Get
        Set
            If (Me._fldDodatekRyczaltIDKonto.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._fldDodatekRyczaltIDKonto = value
                Me.SendPropertyChanged("fldDodatekRyczaltIDKonto")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldEnergetycznyPrzelew", DbType:="Bit NOT NULL")>  _
    Public Property fldEnergetycznyPrzelew() As Boolean
        Get
            Return Me._fldEnergetycznyPrzelew
        End Get
        Set
            If ((Me._fldEnergetycznyPrzelew = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldEnergetycznyPrzelew = value
                Me.SendPropertyChanged("fldEnergetycznyPrzelew")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldEnergetycznyIDKonto", DbType:="Int")>  _
    Public Property fldEnergetycznyIDKonto() As System.Nullable(Of Integer)
        Get
            Return Me._fldEnergetycznyIDKonto
        End Get
        Set
            If (Me._fldEnergetycznyIDKonto.Equals(value) = false) Then
                If Me._tabOdbiorcyPrzelewow1.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._fldEnergetycznyIDKonto = value
                Me.SendPropertyChanged("fldEnergetycznyIDKonto")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldProcent", DbType:="Decimal(18,2) NOT NULL")>  _
    Public Property fldProcent() As Decimal
        Get
            Return Me._fldProcent
        End Get
        Set
            If ((Me._fldProcent = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldProcent = value
                Me.SendPropertyChanged("fldProcent")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDExtend", DbType:="Int NOT NULL")>  _
    Public Property fldIDExtend() As Integer
        Get
            Return Me._fldIDExtend
        End Get
        Set
            If ((Me._fldIDExtend = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldIDExtend = value
                Me.SendPropertyChanged("fldIDExtend")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldDataZlozeniaWniosku", DbType:="SmallDateTime NOT NULL")>  _
    Public Property fldDataZlozeniaWniosku() As Date
        Get
            Return Me._fldDataZlozeniaWniosku
        End Get
        Set
            If ((Me._fldDataZlozeniaWniosku = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldDataZlozeniaWniosku = value
                Me.SendPropertyChanged("fldDataZlozeniaWniosku")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tabLokalizacje_tabDodatki", Storage:="_tabLokalizacje", ThisKey:="fldIDLokalizacja", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property tabLokalizacje() As tabLokalizacje
        Get
            Return Me._tabLokalizacje.Entity
        End Get
        Set
            Dim previousValue As tabLokalizacje = Me._tabLokalizacje.Entity
            If (((previousValue Is value)  _
                        = false)  _
                        OrElse (Me._tabLokalizacje.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tabLokalizacje.Entity = Nothing
                    previousValue.tabDodatkis.Remove(Me)
                End If
                Me._tabLokalizacje.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tabDodatkis.Add(Me)
                    Me._fldIDLokalizacja = value.ID
                Else
                    Me._fldIDLokalizacja = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tabLokalizacje")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tabOdbiorcyPrzelewow_tabDodatki", Storage:="_tabOdbiorcyPrzelewow", ThisKey:="fldDodatekIDKonto", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property tabOdbiorcyPrzelewow() As tabOdbiorcyPrzelewow
        Get
            Return Me._tabOdbiorcyPrzelewow.Entity
        End Get
        Set
            Dim previousValue As tabOdbiorcyPrzelewow = Me._tabOdbiorcyPrzelewow.Entity
            If (((previousValue Is value)  _
                        = false)  _
                        OrElse (Me._tabOdbiorcyPrzelewow.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tabOdbiorcyPrzelewow.Entity = Nothing
                    previousValue.tabDodatkis.Remove(Me)
                End If
                Me._tabOdbiorcyPrzelewow.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tabDodatkis.Add(Me)
                    Me._fldDodatekIDKonto = value.ID
                Else
                    Me._fldDodatekIDKonto = CType(Nothing, System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tabOdbiorcyPrzelewow")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tabOdbiorcyPrzelewow_tabDodatki1", Storage:="_tabOdbiorcyPrzelewow1", ThisKey:="fldEnergetycznyIDKonto", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property tabOdbiorcyPrzelewow1() As tabOdbiorcyPrzelewow
        Get
            Return Me._tabOdbiorcyPrzelewow1.Entity
        End Get
        Set
            Dim previousValue As tabOdbiorcyPrzelewow = Me._tabOdbiorcyPrzelewow1.Entity
            If (((previousValue Is value)  _
                        = false)  _
                        OrElse (Me._tabOdbiorcyPrzelewow1.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tabOdbiorcyPrzelewow1.Entity = Nothing
                    previousValue.tabDodatkis1.Remove(Me)
                End If
                Me._tabOdbiorcyPrzelewow1.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tabDodatkis1.Add(Me)
                    Me._fldEnergetycznyIDKonto = value.ID
                Else
                    Me._fldEnergetycznyIDKonto = CType(Nothing, System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tabOdbiorcyPrzelewow1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tabWnioskodawcy_tabDodatki", Storage:="_tabWnioskodawcy", ThisKey:="fldIDWnioskodawca", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property tabWnioskodawcy() As tabWnioskodawcy
        Get
            Return Me._tabWnioskodawcy.Entity
        End Get
        Set
            Dim previousValue As tabWnioskodawcy = Me._tabWnioskodawcy.Entity
            If (((previousValue Is value)  _
                        = false)  _
                        OrElse (Me._tabWnioskodawcy.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._tabWnioskodawcy.Entity = Nothing
                    previousValue.tabDodatkis.Remove(Me)
                End If
                Me._tabWnioskodawcy.Entity = value
                If (Not (value) Is Nothing) Then
                    value.tabDodatkis.Add(Me)
                    Me._fldIDWnioskodawca = value.ID
                Else
                    Me._fldIDWnioskodawca = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tabWnioskodawcy")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tabNajnEmerytura")>  _
Public Class tabNajnEmerytura
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _fldDataOd As System.DateTime
    
    Private _fldKwota As Decimal
    
    Public Sub New()
        MyBase.New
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldDataOd", DbType:="SmallDateTime NOT NULL")>  _
    Public Property fldDataOd() As Date
        Get
            Return Me._fldDataOd
        End Get
        Set
            If ((Me._fldDataOd = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldDataOd = value
                Me.SendPropertyChanged("fldDataOd")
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
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
