Option Strict Off
Option Explicit On

Partial Public Class TalsaVikDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tabDodatkiRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabDodatki As tabDodatkiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabDodatki = CType(Me.Table,tabDodatkiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabDodatki.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabDodatki.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldIDWnioskodawca() As Integer
            Get
                Return CType(Me(Me.tabletabDodatki.fldIDWnioskodawcaColumn),Integer)
            End Get
            Set
                Me(Me.tabletabDodatki.fldIDWnioskodawcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldIDLokalizacja() As Integer
            Get
                Return CType(Me(Me.tabletabDodatki.fldIDLokalizacjaColumn),Integer)
            End Get
            Set
                Me(Me.tabletabDodatki.fldIDLokalizacjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrDecyzji() As String
            Get
                Return CType(Me(Me.tabletabDodatki.fldNrDecyzjiColumn),String)
            End Get
            Set
                Me(Me.tabletabDodatki.fldNrDecyzjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataStart() As Date
            Get
                Return CType(Me(Me.tabletabDodatki.fldDataStartColumn),Date)
            End Get
            Set
                Me(Me.tabletabDodatki.fldDataStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataStop() As Date
            Get
                Return CType(Me(Me.tabletabDodatki.fldDataStopColumn),Date)
            End Get
            Set
                Me(Me.tabletabDodatki.fldDataStopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaDodatku() As Decimal
            Get
                Return CType(Me(Me.tabletabDodatki.fldKwotaDodatkuColumn),Decimal)
            End Get
            Set
                Me(Me.tabletabDodatki.fldKwotaDodatkuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaEnergetyczny() As Decimal
            Get
                Return CType(Me(Me.tabletabDodatki.fldKwotaEnergetycznyColumn),Decimal)
            End Get
            Set
                Me(Me.tabletabDodatki.fldKwotaEnergetycznyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldIDUser() As Integer
            Get
                Return CType(Me(Me.tabletabDodatki.fldIDUserColumn),Integer)
            End Get
            Set
                Me(Me.tabletabDodatki.fldIDUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataWpisu() As Date
            Get
                Return CType(Me(Me.tabletabDodatki.fldDataWpisuColumn),Date)
            End Get
            Set
                Me(Me.tabletabDodatki.fldDataWpisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDodatekPrzelew() As Boolean
            Get
                Return CType(Me(Me.tabletabDodatki.fldDodatekPrzelewColumn),Boolean)
            End Get
            Set
                Me(Me.tabletabDodatki.fldDodatekPrzelewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDodatekIDKonto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabDodatki.fldDodatekIDKontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldDodatekIDKonto' in table 'tabDodatki' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabDodatki.fldDodatekIDKontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldEnergetycznyPrzelew() As Boolean
            Get
                Return CType(Me(Me.tabletabDodatki.fldEnergetycznyPrzelewColumn),Boolean)
            End Get
            Set
                Me(Me.tabletabDodatki.fldEnergetycznyPrzelewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldEnergetycznyIDKonto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabDodatki.fldEnergetycznyIDKontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldEnergetycznyIDKonto' in table 'tabDodatki' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabDodatki.fldEnergetycznyIDKontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldDodatekIDKontoNull() As Boolean
            Return Me.IsNull(Me.tabletabDodatki.fldDodatekIDKontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldDodatekIDKontoNull()
            Me(Me.tabletabDodatki.fldDodatekIDKontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldEnergetycznyIDKontoNull() As Boolean
            Return Me.IsNull(Me.tabletabDodatki.fldEnergetycznyIDKontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldEnergetycznyIDKontoNull()
            Me(Me.tabletabDodatki.fldEnergetycznyIDKontoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ViewPrzelewyRow
        Inherits Global.System.Data.DataRow
        
        Private tableViewPrzelewy As ViewPrzelewyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableViewPrzelewy = CType(Me.Table,ViewPrzelewyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableViewPrzelewy.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableViewPrzelewy.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNazwa() As String
            Get
                Return CType(Me(Me.tableViewPrzelewy.fldNazwaColumn),String)
            End Get
            Set
                Me(Me.tableViewPrzelewy.fldNazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldAdres() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewPrzelewy.fldAdresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldAdres' in table 'ViewPrzelewy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewPrzelewy.fldAdresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldAdres1() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewPrzelewy.fldAdres1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldAdres1' in table 'ViewPrzelewy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewPrzelewy.fldAdres1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldAdres2() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewPrzelewy.fldAdres2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldAdres2' in table 'ViewPrzelewy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewPrzelewy.fldAdres2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKonto() As String
            Get
                Return CType(Me(Me.tableViewPrzelewy.fldKontoColumn),String)
            End Get
            Set
                Me(Me.tableViewPrzelewy.fldKontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldSumaPrzelewow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableViewPrzelewy.fldSumaPrzelewowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldSumaPrzelewow' in table 'ViewPrzelewy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewPrzelewy.fldSumaPrzelewowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldAdresNull() As Boolean
            Return Me.IsNull(Me.tableViewPrzelewy.fldAdresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldAdresNull()
            Me(Me.tableViewPrzelewy.fldAdresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldAdres1Null() As Boolean
            Return Me.IsNull(Me.tableViewPrzelewy.fldAdres1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldAdres1Null()
            Me(Me.tableViewPrzelewy.fldAdres1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldAdres2Null() As Boolean
            Return Me.IsNull(Me.tableViewPrzelewy.fldAdres2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldAdres2Null()
            Me(Me.tableViewPrzelewy.fldAdres2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldSumaPrzelewowNull() As Boolean
            Return Me.IsNull(Me.tableViewPrzelewy.fldSumaPrzelewowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldSumaPrzelewowNull()
            Me(Me.tableViewPrzelewy.fldSumaPrzelewowColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ViewDodatkiListaRow
        Inherits Global.System.Data.DataRow
        
        Private tableViewDodatkiLista As ViewDodatkiListaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableViewDodatkiLista = CType(Me.Table,ViewDodatkiListaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableViewDodatkiLista.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNazwisko() As String
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldNazwiskoColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldNazwiskoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldImie() As String
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldImieColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldImieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldPesel() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewDodatkiLista.fldPeselColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldPesel' in table 'ViewDodatkiLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldPeselColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldMiejscowosc() As String
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldMiejscowoscColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldMiejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldUlica() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewDodatkiLista.fldUlicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldUlica' in table 'ViewDodatkiLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldUlicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrDom() As String
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldNrDomColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldNrDomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrMieszk() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewDodatkiLista.fldNrMieszkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldNrMieszk' in table 'ViewDodatkiLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldNrMieszkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrDecyzji() As String
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldNrDecyzjiColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldNrDecyzjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataStart() As Date
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldDataStartColumn),Date)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldDataStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataStop() As Date
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldDataStopColumn),Date)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldDataStopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaDodatku() As Decimal
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldKwotaDodatkuColumn),Decimal)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldKwotaDodatkuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaEnergetyczny() As Decimal
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldKwotaEnergetycznyColumn),Decimal)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldKwotaEnergetycznyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldIloscOsob() As Integer
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldIloscOsobColumn),Integer)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldIloscOsobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNumerMieszkaniowy() As Integer
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldNumerMieszkaniowyColumn),Integer)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldNumerMieszkaniowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaDodatkuRyczalt() As Decimal
            Get
                Return CType(Me(Me.tableViewDodatkiLista.fldKwotaDodatkuRyczaltColumn),Decimal)
            End Get
            Set
                Me(Me.tableViewDodatkiLista.fldKwotaDodatkuRyczaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldPeselNull() As Boolean
            Return Me.IsNull(Me.tableViewDodatkiLista.fldPeselColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldPeselNull()
            Me(Me.tableViewDodatkiLista.fldPeselColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldUlicaNull() As Boolean
            Return Me.IsNull(Me.tableViewDodatkiLista.fldUlicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldUlicaNull()
            Me(Me.tableViewDodatkiLista.fldUlicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldNrMieszkNull() As Boolean
            Return Me.IsNull(Me.tableViewDodatkiLista.fldNrMieszkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldNrMieszkNull()
            Me(Me.tableViewDodatkiLista.fldNrMieszkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ViewDodatkiEnergetycznyRow
        Inherits Global.System.Data.DataRow
        
        Private tableViewDodatkiEnergetyczny As ViewDodatkiEnergetycznyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableViewDodatkiEnergetyczny = CType(Me.Table,ViewDodatkiEnergetycznyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNazwisko() As String
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldNazwiskoColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldNazwiskoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldImie() As String
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldImieColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldImieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldPesel() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldPeselColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldPesel' in table 'ViewDodatkiEnergetyczny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldPeselColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldMiejscowosc() As String
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldMiejscowoscColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldMiejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldUlica() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldUlicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldUlica' in table 'ViewDodatkiEnergetyczny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldUlicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrDom() As String
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldNrDomColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldNrDomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrMieszk() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldNrMieszkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldNrMieszk' in table 'ViewDodatkiEnergetyczny' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldNrMieszkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrDecyzji() As String
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldNrDecyzjiColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldNrDecyzjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataStart() As Date
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldDataStartColumn),Date)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldDataStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataStop() As Date
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldDataStopColumn),Date)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldDataStopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaEnergetyczny() As Decimal
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldKwotaEnergetycznyColumn),Decimal)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldKwotaEnergetycznyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldIloscOsob() As Integer
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldIloscOsobColumn),Integer)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldIloscOsobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNumerEnergetyczny() As Integer
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldNumerEnergetycznyColumn),Integer)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldNumerEnergetycznyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrDecyzjiEnergetyczny() As String
            Get
                Return CType(Me(Me.tableViewDodatkiEnergetyczny.fldNrDecyzjiEnergetycznyColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiEnergetyczny.fldNrDecyzjiEnergetycznyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldPeselNull() As Boolean
            Return Me.IsNull(Me.tableViewDodatkiEnergetyczny.fldPeselColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldPeselNull()
            Me(Me.tableViewDodatkiEnergetyczny.fldPeselColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldUlicaNull() As Boolean
            Return Me.IsNull(Me.tableViewDodatkiEnergetyczny.fldUlicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldUlicaNull()
            Me(Me.tableViewDodatkiEnergetyczny.fldUlicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldNrMieszkNull() As Boolean
            Return Me.IsNull(Me.tableViewDodatkiEnergetyczny.fldNrMieszkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldNrMieszkNull()
            Me(Me.tableViewDodatkiEnergetyczny.fldNrMieszkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ViewDodatkiDecyzjaRow
        Inherits Global.System.Data.DataRow
        
        Private tableViewDodatkiDecyzja As ViewDodatkiDecyzjaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableViewDodatkiDecyzja = CType(Me.Table,ViewDodatkiDecyzjaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNazwisko() As String
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldNazwiskoColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldNazwiskoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldImie() As String
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldImieColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldImieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldPesel() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewDodatkiDecyzja.fldPeselColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldPesel' in table 'ViewDodatkiDecyzja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldPeselColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldMiejscowosc() As String
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldMiejscowoscColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldMiejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldUlica() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewDodatkiDecyzja.fldUlicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldUlica' in table 'ViewDodatkiDecyzja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldUlicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrDom() As String
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldNrDomColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldNrDomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrMieszk() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewDodatkiDecyzja.fldNrMieszkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldNrMieszk' in table 'ViewDodatkiDecyzja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldNrMieszkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrDecyzji() As String
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldNrDecyzjiColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldNrDecyzjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataStart() As Date
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldDataStartColumn),Date)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldDataStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataStop() As Date
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldDataStopColumn),Date)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldDataStopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaDodatku() As Decimal
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldKwotaDodatkuColumn),Decimal)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldKwotaDodatkuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaEnergetyczny() As Decimal
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldKwotaEnergetycznyColumn),Decimal)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldKwotaEnergetycznyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldIloscOsob() As Integer
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldIloscOsobColumn),Integer)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldIloscOsobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNumerMieszkaniowy() As Integer
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldNumerMieszkaniowyColumn),Integer)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldNumerMieszkaniowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaDodatkuRyczalt() As Decimal
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldKwotaDodatkuRyczaltColumn),Decimal)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldKwotaDodatkuRyczaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNumerEnergetyczny() As Integer
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldNumerEnergetycznyColumn),Integer)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldNumerEnergetycznyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrDecyzjiEnergetyczny() As String
            Get
                Return CType(Me(Me.tableViewDodatkiDecyzja.fldNrDecyzjiEnergetycznyColumn),String)
            End Get
            Set
                Me(Me.tableViewDodatkiDecyzja.fldNrDecyzjiEnergetycznyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldPeselNull() As Boolean
            Return Me.IsNull(Me.tableViewDodatkiDecyzja.fldPeselColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldPeselNull()
            Me(Me.tableViewDodatkiDecyzja.fldPeselColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldUlicaNull() As Boolean
            Return Me.IsNull(Me.tableViewDodatkiDecyzja.fldUlicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldUlicaNull()
            Me(Me.tableViewDodatkiDecyzja.fldUlicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldNrMieszkNull() As Boolean
            Return Me.IsNull(Me.tableViewDodatkiDecyzja.fldNrMieszkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldNrMieszkNull()
            Me(Me.tableViewDodatkiDecyzja.fldNrMieszkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ViewWyplatyGotowkaRow
        Inherits Global.System.Data.DataRow
        
        Private tableViewWyplatyGotowka As ViewWyplatyGotowkaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableViewWyplatyGotowka = CType(Me.Table,ViewWyplatyGotowkaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableViewWyplatyGotowka.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableViewWyplatyGotowka.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNazwisko() As String
            Get
                Return CType(Me(Me.tableViewWyplatyGotowka.fldNazwiskoColumn),String)
            End Get
            Set
                Me(Me.tableViewWyplatyGotowka.fldNazwiskoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldImie() As String
            Get
                Return CType(Me(Me.tableViewWyplatyGotowka.fldImieColumn),String)
            End Get
            Set
                Me(Me.tableViewWyplatyGotowka.fldImieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldPesel() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewWyplatyGotowka.fldPeselColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldPesel' in table 'ViewWyplatyGotowka' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewWyplatyGotowka.fldPeselColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaDodatku() As Decimal
            Get
                Return CType(Me(Me.tableViewWyplatyGotowka.fldKwotaDodatkuColumn),Decimal)
            End Get
            Set
                Me(Me.tableViewWyplatyGotowka.fldKwotaDodatkuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldPeselNull() As Boolean
            Return Me.IsNull(Me.tableViewWyplatyGotowka.fldPeselColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldPeselNull()
            Me(Me.tableViewWyplatyGotowka.fldPeselColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tabStawkiEnergetycznyRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabStawkiEnergetyczny As tabStawkiEnergetycznyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabStawkiEnergetyczny = CType(Me.Table,tabStawkiEnergetycznyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabStawkiEnergetyczny.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabStawkiEnergetyczny.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldIlOsobOd() As Integer
            Get
                Return CType(Me(Me.tabletabStawkiEnergetyczny.fldIlOsobOdColumn),Integer)
            End Get
            Set
                Me(Me.tabletabStawkiEnergetyczny.fldIlOsobOdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldIlOsobDo() As Integer
            Get
                Return CType(Me(Me.tabletabStawkiEnergetyczny.fldIlOsobDoColumn),Integer)
            End Get
            Set
                Me(Me.tabletabStawkiEnergetyczny.fldIlOsobDoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldStawka() As Decimal
            Get
                Return CType(Me(Me.tabletabStawkiEnergetyczny.fldStawkaColumn),Decimal)
            End Get
            Set
                Me(Me.tabletabStawkiEnergetyczny.fldStawkaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tabStawkiMieszkaniowyRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabStawkiMieszkaniowy As tabStawkiMieszkaniowyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabStawkiMieszkaniowy = CType(Me.Table,tabStawkiMieszkaniowyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabStawkiMieszkaniowy.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabStawkiMieszkaniowy.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldIlOsobOd() As Integer
            Get
                Return CType(Me(Me.tabletabStawkiMieszkaniowy.fldIlOsobOdColumn),Integer)
            End Get
            Set
                Me(Me.tabletabStawkiMieszkaniowy.fldIlOsobOdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldIlOsobDo() As Integer
            Get
                Return CType(Me(Me.tabletabStawkiMieszkaniowy.fldIlOsobDoColumn),Integer)
            End Get
            Set
                Me(Me.tabletabStawkiMieszkaniowy.fldIlOsobDoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldStawka() As Decimal
            Get
                Return CType(Me(Me.tabletabStawkiMieszkaniowy.fldStawkaColumn),Decimal)
            End Get
            Set
                Me(Me.tabletabStawkiMieszkaniowy.fldStawkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldStawkaPodw() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletabStawkiMieszkaniowy.fldStawkaPodwColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldStawkaPodw' in table 'tabStawkiMieszkaniowy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabStawkiMieszkaniowy.fldStawkaPodwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldStawkaPodwNull() As Boolean
            Return Me.IsNull(Me.tabletabStawkiMieszkaniowy.fldStawkaPodwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldStawkaPodwNull()
            Me(Me.tabletabStawkiMieszkaniowy.fldStawkaPodwColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tabNajnEmeryturaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabNajnEmerytura As tabNajnEmeryturaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabNajnEmerytura = CType(Me.Table,tabNajnEmeryturaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabNajnEmerytura.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabNajnEmerytura.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataOd() As Date
            Get
                Return CType(Me(Me.tabletabNajnEmerytura.fldDataOdColumn),Date)
            End Get
            Set
                Me(Me.tabletabNajnEmerytura.fldDataOdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwota() As Decimal
            Get
                Return CType(Me(Me.tabletabNajnEmerytura.fldKwotaColumn),Decimal)
            End Get
            Set
                Me(Me.tabletabNajnEmerytura.fldKwotaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tabDecyzjeWnioskodawcyRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabDecyzjeWnioskodawcy As tabDecyzjeWnioskodawcyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabDecyzjeWnioskodawcy = CType(Me.Table,tabDecyzjeWnioskodawcyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabDecyzjeWnioskodawcy.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabDecyzjeWnioskodawcy.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrDecyzji() As String
            Get
                Return CType(Me(Me.tabletabDecyzjeWnioskodawcy.fldNrDecyzjiColumn),String)
            End Get
            Set
                Me(Me.tabletabDecyzjeWnioskodawcy.fldNrDecyzjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataStart() As Date
            Get
                Return CType(Me(Me.tabletabDecyzjeWnioskodawcy.fldDataStartColumn),Date)
            End Get
            Set
                Me(Me.tabletabDecyzjeWnioskodawcy.fldDataStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataStop() As Date
            Get
                Return CType(Me(Me.tabletabDecyzjeWnioskodawcy.fldDataStopColumn),Date)
            End Get
            Set
                Me(Me.tabletabDecyzjeWnioskodawcy.fldDataStopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldIloscOsob() As Integer
            Get
                Return CType(Me(Me.tabletabDecyzjeWnioskodawcy.fldIloscOsobColumn),Integer)
            End Get
            Set
                Me(Me.tabletabDecyzjeWnioskodawcy.fldIloscOsobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaDodatku() As Decimal
            Get
                Return CType(Me(Me.tabletabDecyzjeWnioskodawcy.fldKwotaDodatkuColumn),Decimal)
            End Get
            Set
                Me(Me.tabletabDecyzjeWnioskodawcy.fldKwotaDodatkuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaDodatkuRyczalt() As Decimal
            Get
                Return CType(Me(Me.tabletabDecyzjeWnioskodawcy.fldKwotaDodatkuRyczaltColumn),Decimal)
            End Get
            Set
                Me(Me.tabletabDecyzjeWnioskodawcy.fldKwotaDodatkuRyczaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKwotaEnergetyczny() As Decimal
            Get
                Return CType(Me(Me.tabletabDecyzjeWnioskodawcy.fldKwotaEnergetycznyColumn),Decimal)
            End Get
            Set
                Me(Me.tabletabDecyzjeWnioskodawcy.fldKwotaEnergetycznyColumn) = value
            End Set
        End Property
    End Class
    
End Class
