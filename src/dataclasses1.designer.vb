Option Strict Off
Option Explicit On

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tabUser")>  _
Public Class tabUser
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _fldLogin As String
    
    Private _fldPassword As Integer
    
    Private _fldImie As String
    
    Private _fldNazwisko As String
    
    Private _fldDataHasla As Date
    
    Private _tabLogs As System.Data.Linq.EntitySet(Of tabLog)
    
    Public Sub New()
        MyBase.New
        Me._tabLogs = New System.Data.Linq.EntitySet(Of tabLog)(AddressOf Me.attach_tabLogs, AddressOf Me.detach_tabLogs)
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldLogin", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
    Public Property fldLogin() As String
        Get
            Return Me._fldLogin
        End Get
        Set
            If (String.Equals(Me._fldLogin, value) = false) Then
                Me.SendPropertyChanging
                Me._fldLogin = value
                Me.SendPropertyChanged("fldLogin")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldPassword", DbType:="Int NOT NULL")>  _
    Public Property fldPassword() As Integer
        Get
            Return Me._fldPassword
        End Get
        Set
            If ((Me._fldPassword = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldPassword = value
                Me.SendPropertyChanged("fldPassword")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldImie", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property fldImie() As String
        Get
            Return Me._fldImie
        End Get
        Set
            If (String.Equals(Me._fldImie, value) = false) Then
                Me.SendPropertyChanging
                Me._fldImie = value
                Me.SendPropertyChanged("fldImie")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldNazwisko", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property fldNazwisko() As String
        Get
            Return Me._fldNazwisko
        End Get
        Set
            If (String.Equals(Me._fldNazwisko, value) = false) Then
                Me.SendPropertyChanging
                Me._fldNazwisko = value
                Me.SendPropertyChanged("fldNazwisko")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldDataHasla", DbType:="SmallDateTime NOT NULL")>  _
    Public Property fldDataHasla() As Date
        Get
            Return Me._fldDataHasla
        End Get
        Set
            If ((Me._fldDataHasla = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldDataHasla = value
                Me.SendPropertyChanged("fldDataHasla")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="tabUser_tabLog", Storage:="_tabLogs", ThisKey:="ID", OtherKey:="IDUser")>  _
    Public Property tabLogs() As System.Data.Linq.EntitySet(Of tabLog)
        Get
            Return Me._tabLogs
        End Get
        Set
            Me._tabLogs.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_tabLogs(ByVal entity As tabLog)
        Me.SendPropertyChanging
        entity.tabUser = Me
    End Sub
    
    Private Sub detach_tabLogs(ByVal entity As tabLog)
        Me.SendPropertyChanging
        entity.tabUser = Nothing
    End Sub
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tabLogOpisy")>  _
Public Class tabLogOpisy
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _fldOpis As String
    
    Private _tabLogs As System.Data.Linq.EntitySet(Of tabLog)
    
    Public Sub New()
        MyBase.New
        Me._tabLogs = New System.Data.Linq.EntitySet(Of tabLog)(AddressOf Me.attach_tabLogs, AddressOf Me.detach_tabLogs)
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldOpis", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property fldOpis() As String
        Get
            Return Me._fldOpis
        End Get
        Set
            If (String.Equals(Me._fldOpis, value) = false) Then
                Me.SendPropertyChanging
                Me._fldOpis = value
                Me.SendPropertyChanged("fldOpis")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="tabLogOpisy_tabLog", Storage:="_tabLogs", ThisKey:="ID", OtherKey:="fldIDOpis")>  _
    Public Property tabLogs() As System.Data.Linq.EntitySet(Of tabLog)
        Get
            Return Me._tabLogs
        End Get
        Set
            Me._tabLogs.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_tabLogs(ByVal entity As tabLog)
        Me.SendPropertyChanging
        entity.tabLogOpisy = Me
    End Sub
    
    Private Sub detach_tabLogs(ByVal entity As tabLog)
        Me.SendPropertyChanging
        entity.tabLogOpisy = Nothing
    End Sub
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tabLog")>  _
Public Class tabLog
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _IDUser As System.Nullable(Of Integer)
    
    Private _fldIDOpis As Integer
    
    Private _fldData As Date
    
    Private _fldIDPracownik As System.Nullable(Of Integer)
    
    Private _fldIDDzial As System.Nullable(Of Integer)
    
    Private _fldIDUmowy As System.Nullable(Of Integer)
    
    Private _fldIDKompetencje As System.Nullable(Of Integer)
    
    Private _fldIDProdukt As System.Nullable(Of Integer)
    
    Private _fldIDProdukcja As System.Nullable(Of Integer)
    
    Private _fldIDSprzedaz As System.Nullable(Of Integer)
    
    Private _tabLogOpisy As System.Data.Linq.EntityRef(Of tabLogOpisy)
    
    Private _tabUser As System.Data.Linq.EntityRef(Of tabUser)
    
    Public Sub New()
        MyBase.New
        Me._tabLogOpisy = CType(Nothing,System.Data.Linq.EntityRef(Of tabLogOpisy))
        Me._tabUser = CType(Nothing,System.Data.Linq.EntityRef(Of tabUser))
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDUser", DbType:="Int")>  _
    Public Property IDUser() As System.Nullable(Of Integer)
        Get
            Return Me._IDUser
        End Get
        Set
            If (Me._IDUser.Equals(value) = false) Then
                If Me._tabUser.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._IDUser = value
                Me.SendPropertyChanged("IDUser")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDOpis", DbType:="Int NOT NULL")>  _
    Public Property fldIDOpis() As Integer
        Get
            Return Me._fldIDOpis
        End Get
        Set
            If ((Me._fldIDOpis = value)  _
                        = false) Then
                If Me._tabLogOpisy.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._fldIDOpis = value
                Me.SendPropertyChanged("fldIDOpis")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldData", DbType:="SmallDateTime NOT NULL")>  _
    Public Property fldData() As Date
        Get
            Return Me._fldData
        End Get
        Set
            If ((Me._fldData = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldData = value
                Me.SendPropertyChanged("fldData")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDPracownik", DbType:="Int")>  _
    Public Property fldIDPracownik() As System.Nullable(Of Integer)
        Get
            Return Me._fldIDPracownik
        End Get
        Set
            If (Me._fldIDPracownik.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._fldIDPracownik = value
                Me.SendPropertyChanged("fldIDPracownik")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDDzial", DbType:="Int")>  _
    Public Property fldIDDzial() As System.Nullable(Of Integer)
        Get
            Return Me._fldIDDzial
        End Get
        Set
            If (Me._fldIDDzial.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._fldIDDzial = value
                Me.SendPropertyChanged("fldIDDzial")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDUmowy", DbType:="Int")>  _
    Public Property fldIDUmowy() As System.Nullable(Of Integer)
        Get
            Return Me._fldIDUmowy
        End Get
        Set
            If (Me._fldIDUmowy.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._fldIDUmowy = value
                Me.SendPropertyChanged("fldIDUmowy")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDKompetencje", DbType:="Int")>  _
    Public Property fldIDKompetencje() As System.Nullable(Of Integer)
        Get
            Return Me._fldIDKompetencje
        End Get
        Set
            If (Me._fldIDKompetencje.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._fldIDKompetencje = value
                Me.SendPropertyChanged("fldIDKompetencje")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDProdukt", DbType:="Int")>  _
    Public Property fldIDProdukt() As System.Nullable(Of Integer)
        Get
            Return Me._fldIDProdukt
        End Get
        Set
            If (Me._fldIDProdukt.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._fldIDProdukt = value
                Me.SendPropertyChanged("fldIDProdukt")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDProdukcja", DbType:="Int")>  _
    Public Property fldIDProdukcja() As System.Nullable(Of Integer)
        Get
            Return Me._fldIDProdukcja
        End Get
        Set
            If (Me._fldIDProdukcja.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._fldIDProdukcja = value
                Me.SendPropertyChanged("fldIDProdukcja")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDSprzedaz", DbType:="Int")>  _
    Public Property fldIDSprzedaz() As System.Nullable(Of Integer)
        Get
            Return Me._fldIDSprzedaz
        End Get
        Set
            If (Me._fldIDSprzedaz.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._fldIDSprzedaz = value
                Me.SendPropertyChanged("fldIDSprzedaz")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="tabLogOpisy_tabLog", Storage:="_tabLogOpisy", ThisKey:="fldIDOpis", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property tabLogOpisy() As tabLogOpisy
        Get
            Return Me._tabLogOpisy.Entity
        End Get
        Set
            Dim previousValue As tabLogOpisy = Me._tabLogOpisy.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._tabLogOpisy.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._tabLogOpisy.Entity = Nothing
                    previousValue.tabLogs.Remove(Me)
                End If
                Me._tabLogOpisy.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.tabLogs.Add(Me)
                    Me._fldIDOpis = value.ID
                Else
                    Me._fldIDOpis = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("tabLogOpisy")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="tabUser_tabLog", Storage:="_tabUser", ThisKey:="IDUser", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property tabUser() As tabUser
        Get
            Return Me._tabUser.Entity
        End Get
        Set
            Dim previousValue As tabUser = Me._tabUser.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._tabUser.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._tabUser.Entity = Nothing
                    previousValue.tabLogs.Remove(Me)
                End If
                Me._tabUser.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.tabLogs.Add(Me)
                    Me._IDUser = value.ID
                Else
                    Me._IDUser = CType(Nothing,System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tabUser")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ViewUserUprawnienia")>  _
Public Class ViewUserUprawnienia
    
    Private _fldIDUser As System.Nullable(Of Integer)
    
    Private _fldSymbol As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldIDUser", DbType:="Int")>  _
    Public Property fldIDUser() As System.Nullable(Of Integer)
        Get
            Return Me._fldIDUser
        End Get
        Set
            If (Me._fldIDUser.Equals(value) = false) Then
                Me._fldIDUser = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fldSymbol", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property fldSymbol() As String
        Get
            Return Me._fldSymbol
        End Get
        Set
            If (String.Equals(Me._fldSymbol, value) = false) Then
                Me._fldSymbol = value
            End If
        End Set
    End Property
End Class
