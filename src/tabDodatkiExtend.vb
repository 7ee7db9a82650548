' Maps one row of the dbo.tabDodatkiExtend table to an object that LINQ to SQL can query, track
' and write back. Each column attribute names a private field as its Storage, so the framework
' loads values straight into the fields without running the setters or raising events. Code that
' assigns through a public setter goes the other way: a differing value raises PropertyChanging,
' is stored, then raises PropertyChanged, which lets a change tracker record the old state before
' the edit.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.tabDodatkiExtend")> _
Public Class tabDodatkiExtend
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every PropertyChanging raise in this class. Its empty property
    ''' name means listeners learn only that the object is about to change, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New

    End Sub

    Private _ID As Integer

    Private _fldPowierzchnia As Decimal

    Private _fldDochod As Decimal

    Private _fldKoszt As Decimal

    Private _fldCenaKWH As Decimal

    Private _fldBrakCO As Boolean

    Private _fldBrakCW As Boolean

    Private _fldBrakGAZ As Boolean

    ''' <summary>
    ''' The key is an identity column. IsDbGenerated keeps it out of the INSERT, and
    ''' AutoSync.OnInsert copies the new database value back into _ID after the insert, so any value
    ''' set before saving is overwritten.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
        Set(ByVal value As Integer)
            ' Assigning the value already held raises no events, so the row is not marked
            ' modified. For example, setting ID to 7 when it is already 7 does nothing.
            If ((Me._ID = value)  _
                        = false) Then
                ' Changing must be raised before the field is written, so a listener still sees
                ' the old value. Changed follows the write, so a listener sees the new one.
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
			End If
		End Set
    End Property

    <Column(Storage:="_fldPowierzchnia", DbType:="Decimal(18,2) NOT NULL")> _
    Public Property fldPowierzchnia() As Decimal
		Get
			Return Me._fldPowierzchnia
		End Get
        Set(ByVal value As Decimal)
            If ((Me._fldPowierzchnia = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldPowierzchnia = value
                Me.SendPropertyChanged("fldPowierzchnia")
			End If
		End Set
    End Property

    <Column(Storage:="_fldDochod", DbType:="Decimal(18,2) NOT NULL")> _
    Public Property fldDochod() As Decimal
		Get
			Return Me._fldDochod
		End Get
        Set(ByVal value As Decimal)
            If ((Me._fldDochod = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldDochod = value
                Me.SendPropertyChanged("fldDochod")
			End If
		End Set
    End Property

    <Column(Storage:="_fldKoszt", DbType:="Decimal(18,2) NOT NULL")> _
    Public Property fldKoszt() As Decimal
		Get
			Return Me._fldKoszt
		End Get
        Set(ByVal value As Decimal)
            If ((Me._fldKoszt = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldKoszt = value
                Me.SendPropertyChanged("fldKoszt")
			End If
		End Set
    End Property

    ''' <summary>
    ''' Unlike the other decimal columns, which keep two decimal places, this column keeps four, for
    ''' example 0.6543.
    ''' </summary>
    <Column(Storage:="_fldCenaKWH", DbType:="Decimal(18,4) NOT NULL")> _
    Public Property fldCenaKWH() As Decimal
		Get
			Return Me._fldCenaKWH
		End Get
        Set(ByVal value As Decimal)
            If ((Me._fldCenaKWH = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldCenaKWH = value
                Me.SendPropertyChanged("fldCenaKWH")
			End If
		End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean, so the column has no unknown state. A new object
    ''' starts at False.
    ''' </summary>
    <Column(Storage:="_fldBrakCO", DbType:="Bit NOT NULL")> _
    Public Property fldBrakCO() As Boolean
		Get
			Return Me._fldBrakCO
		End Get
        Set(ByVal value As Boolean)
            If ((Me._fldBrakCO = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldBrakCO = value
                Me.SendPropertyChanged("fldBrakCO")
			End If
		End Set
    End Property

    <Column(Storage:="_fldBrakCW", DbType:="Bit NOT NULL")> _
    Public Property fldBrakCW() As Boolean
		Get
			Return Me._fldBrakCW
		End Get
        Set(ByVal value As Boolean)
            If ((Me._fldBrakCW = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldBrakCW = value
                Me.SendPropertyChanged("fldBrakCW")
			End If
		End Set
    End Property

    <Column(Storage:="_fldBrakGAZ", DbType:="Bit NOT NULL")> _
    Public Property fldBrakGAZ() As Boolean
		Get
			Return Me._fldBrakGAZ
		End Get
        Set(ByVal value As Boolean)
            If ((Me._fldBrakGAZ = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._fldBrakGAZ = value
                Me.SendPropertyChanged("fldBrakGAZ")
			End If
		End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' PropertyChangingEvent is the backing delegate that Visual Basic creates for the event. It is
    ''' Nothing until a handler is attached, and this check skips the raise in that case.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Each raise gets new arguments carrying the name passed in. Every setter passes its own
    ''' property name as a literal string, so renaming a property means updating that string too.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
