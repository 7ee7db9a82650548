' Maps one row of dbo.tabStawkiMieszkaniowy to an object for LINQ to SQL. Each row holds a key,
' two integer bounds, a required rate and an optional second rate. The framework loads values into
' the fields named as Storage. Public setters report each real change through PropertyChanging and
' then PropertyChanged, so edits are tracked and written back.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.tabStawkiMieszkaniowy")> _
Public Class tabStawkiMieszkaniowy
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New

    End Sub

    Private _ID As Integer

    Private _fldIlOsobOd As Integer

    Private _fldIlOsobDo As Integer

    Private _fldStawka As Decimal

    ''' <summary>
    ''' This is the only field in the class that can be empty. A value of Nothing here stands for a
    ''' database NULL.
    ''' </summary>
    Private _fldStawkaPodw As System.Nullable(Of Decimal)

    <Column(Storage:="_ID", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
			End If
		End Set
    End Property

    ''' <summary>
    ''' fldIlOsobOd and fldIlOsobDo are stored and notified independently of each other; this class
    ''' enforces no relation between them.
    ''' </summary>
    <Column(Storage:="_fldIlOsobOd", DbType:="Int NOT NULL")> _
    Public Property fldIlOsobOd() As Integer
		Get
			Return Me._fldIlOsobOd
		End Get
        Set(ByVal value As Integer)
            If ((Me._fldIlOsobOd = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldIlOsobOd = value
                Me.SendPropertyChanged("fldIlOsobOd")
			End If
		End Set
    End Property

    <Column(Storage:="_fldIlOsobDo", DbType:="Int NOT NULL")> _
    Public Property fldIlOsobDo() As Integer
		Get
			Return Me._fldIlOsobDo
		End Get
        Set(ByVal value As Integer)
            If ((Me._fldIlOsobDo = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldIlOsobDo = value
                Me.SendPropertyChanged("fldIlOsobDo")
			End If
		End Set
    End Property

    <Column(Storage:="_fldStawka", DbType:="Decimal(18,2) NOT NULL")> _
    Public Property fldStawka() As Decimal
		Get
			Return Me._fldStawka
		End Get
        Set(ByVal value As Decimal)
            If ((Me._fldStawka = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldStawka = value
                Me.SendPropertyChanged("fldStawka")
			End If
		End Set
    End Property

    ''' <summary>
    ''' The DbType has no NOT NULL, so assigning Nothing saves NULL, and loading a NULL gives
    ''' Nothing.
    ''' </summary>
    <Column(Storage:="_fldStawkaPodw", DbType:="Decimal(18,2)")> _
    Public Property fldStawkaPodw() As System.Nullable(Of Decimal)
		Get
			Return Me._fldStawkaPodw
		End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Equals is used instead of =, because comparing nullables with = returns Nothing when
            ' either side is Nothing. The If would treat that as False and skip the change. With
            ' Equals, changing from Nothing to 2.50 gives False, so the events fire. Changing from
            ' Nothing to Nothing gives True, so they do not.
            If (Me._fldStawkaPodw.Equals(value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldStawkaPodw = value
                Me.SendPropertyChanged("fldStawkaPodw")
			End If
		End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Listeners receive the property name exactly as the setter passes it, for example
    ''' "fldStawkaPodw".
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
