' Maps one row of dbo.tabPowiezchnie to an object for LINQ to SQL, with an integer key, an integer
' count column and a two-place decimal column. The framework fills the private fields named as
' Storage directly. Setters raise PropertyChanging and then PropertyChanged around each real
' change, which is what lets edits be tracked and saved.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.tabPowiezchnie")> _
Public Class tabPowiezchnie
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New

    End Sub

    Private _ID As Integer

    Private _fldIlOsob As Integer

    Private _fldPowNorm As Decimal

    ''' <summary>
    ''' This key is not database-generated, so the caller must assign a unique ID before inserting.
    ''' A duplicate ID is rejected by the primary key when the change is saved.
    ''' </summary>
    <Column(Storage:="_ID", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
        Set(ByVal value As Integer)
            ' Equal values are ignored, so assigning the same number again leaves the row
            ' unmodified.
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
			End If
		End Set
    End Property

    <Column(Storage:="_fldIlOsob", DbType:="Int NOT NULL")> _
    Public Property fldIlOsob() As Integer
		Get
			Return Me._fldIlOsob
		End Get
        Set(ByVal value As Integer)
            If ((Me._fldIlOsob = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldIlOsob = value
                Me.SendPropertyChanged("fldIlOsob")
			End If
		End Set
    End Property

    <Column(Storage:="_fldPowNorm", DbType:="Decimal(18,2) NOT NULL")> _
    Public Property fldPowNorm() As Decimal
		Get
			Return Me._fldPowNorm
		End Get
        Set(ByVal value As Decimal)
            ' Values with more than two decimal places cannot be stored as given in the
            ' Decimal(18,2) column.
            If ((Me._fldPowNorm = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldPowNorm = value
                Me.SendPropertyChanged("fldPowNorm")
			End If
		End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The notification helpers are Overridable, so a derived class can change how change notices
    ''' are sent.
    ''' </summary>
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
