Option Strict Off
Option Explicit On

Partial Public Class TalsaVikDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tabDecyzjeWnioskodawcyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tabDecyzjeWnioskodawcyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnfldNrDecyzji = New Global.System.Data.DataColumn("fldNrDecyzji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldNrDecyzji)
            Me.columnfldDataStart = New Global.System.Data.DataColumn("fldDataStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldDataStart)
            Me.columnfldDataStop = New Global.System.Data.DataColumn("fldDataStop", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldDataStop)
            Me.columnfldIloscOsob = New Global.System.Data.DataColumn("fldIloscOsob", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldIloscOsob)
            Me.columnfldKwotaDodatku = New Global.System.Data.DataColumn("fldKwotaDodatku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldKwotaDodatku)
            Me.columnfldKwotaDodatkuRyczalt = New Global.System.Data.DataColumn("fldKwotaDodatkuRyczalt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldKwotaDodatkuRyczalt)
            Me.columnfldKwotaEnergetyczny = New Global.System.Data.DataColumn("fldKwotaEnergetyczny", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldKwotaEnergetyczny)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnfldNrDecyzji.AllowDBNull = false
            Me.columnfldNrDecyzji.MaxLength = 20
            Me.columnfldDataStart.AllowDBNull = false
            Me.columnfldDataStop.AllowDBNull = false
            Me.columnfldIloscOsob.AllowDBNull = false
            Me.columnfldKwotaDodatku.AllowDBNull = false
            Me.columnfldKwotaDodatkuRyczalt.AllowDBNull = false
            Me.columnfldKwotaEnergetyczny.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtabDecyzjeWnioskodawcyRow() As tabDecyzjeWnioskodawcyRow
            Return CType(Me.NewRow,tabDecyzjeWnioskodawcyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tabDecyzjeWnioskodawcyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tabDecyzjeWnioskodawcyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tabDecyzjeWnioskodawcyRowChanged(Me, New tabDecyzjeWnioskodawcyRowChangeEvent(CType(e.Row,tabDecyzjeWnioskodawcyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tabDecyzjeWnioskodawcyRowChanging(Me, New tabDecyzjeWnioskodawcyRowChangeEvent(CType(e.Row,tabDecyzjeWnioskodawcyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tabDecyzjeWnioskodawcyRowDeleted(Me, New tabDecyzjeWnioskodawcyRowChangeEvent(CType(e.Row,tabDecyzjeWnioskodawcyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tabDecyzjeWnioskodawcyRowDeleting(Me, New tabDecyzjeWnioskodawcyRowChangeEvent(CType(e.Row,tabDecyzjeWnioskodawcyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetabDecyzjeWnioskodawcyRow(ByVal row As tabDecyzjeWnioskodawcyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TalsaVikDataSet = New TalsaVikDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tabDecyzjeWnioskodawcyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Public Class tabUserRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabUser As tabUserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabUser = CType(Me.Table,tabUserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabUser.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabUser.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldLogin() As String
            Get
                Return CType(Me(Me.tabletabUser.fldLoginColumn),String)
            End Get
            Set
                Me(Me.tabletabUser.fldLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldPassword() As Integer
            Get
                Return CType(Me(Me.tabletabUser.fldPasswordColumn),Integer)
            End Get
            Set
                Me(Me.tabletabUser.fldPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldImie() As String
            Get
                Return CType(Me(Me.tabletabUser.fldImieColumn),String)
            End Get
            Set
                Me(Me.tabletabUser.fldImieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNazwisko() As String
            Get
                Return CType(Me(Me.tabletabUser.fldNazwiskoColumn),String)
            End Get
            Set
                Me(Me.tabletabUser.fldNazwiskoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldDataHasla() As Date
            Get
                Return CType(Me(Me.tabletabUser.fldDataHaslaColumn),Date)
            End Get
            Set
                Me(Me.tabletabUser.fldDataHaslaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Public Class tabWnioskodawcyRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabWnioskodawcy As tabWnioskodawcyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabWnioskodawcy = CType(Me.Table,tabWnioskodawcyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabWnioskodawcy.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabWnioskodawcy.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNazwisko() As String
            Get
                Return CType(Me(Me.tabletabWnioskodawcy.fldNazwiskoColumn),String)
            End Get
            Set
                Me(Me.tabletabWnioskodawcy.fldNazwiskoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldImie() As String
            Get
                Return CType(Me(Me.tabletabWnioskodawcy.fldImieColumn),String)
            End Get
            Set
                Me(Me.tabletabWnioskodawcy.fldImieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldPesel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabWnioskodawcy.fldPeselColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldPesel' in table 'tabWnioskodawcy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabWnioskodawcy.fldPeselColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldPeselNull() As Boolean
            Return Me.IsNull(Me.tabletabWnioskodawcy.fldPeselColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldPeselNull()
            Me(Me.tabletabWnioskodawcy.fldPeselColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettabDodatkiRows() As tabDodatkiRow()
            If (Me.Table.ChildRelations("FK_tabDodatki_tabWnioskodawcy") Is Nothing) Then
                Return New tabDodatkiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tabDodatki_tabWnioskodawcy")),tabDodatkiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Public Class tabLokalizacjeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabLokalizacje As tabLokalizacjeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabLokalizacje = CType(Me.Table,tabLokalizacjeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabLokalizacje.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabLokalizacje.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldMiejscowosc() As String
            Get
                Return CType(Me(Me.tabletabLokalizacje.fldMiejscowoscColumn),String)
            End Get
            Set
                Me(Me.tabletabLokalizacje.fldMiejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldUlica() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabLokalizacje.fldUlicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldUlica' in table 'tabLokalizacje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabLokalizacje.fldUlicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrDom() As String
            Get
                Return CType(Me(Me.tabletabLokalizacje.fldNrDomColumn),String)
            End Get
            Set
                Me(Me.tabletabLokalizacje.fldNrDomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNrMieszk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabLokalizacje.fldNrMieszkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldNrMieszk' in table 'tabLokalizacje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabLokalizacje.fldNrMieszkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldUlicaNull() As Boolean
            Return Me.IsNull(Me.tabletabLokalizacje.fldUlicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldUlicaNull()
            Me(Me.tabletabLokalizacje.fldUlicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldNrMieszkNull() As Boolean
            Return Me.IsNull(Me.tabletabLokalizacje.fldNrMieszkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldNrMieszkNull()
            Me(Me.tabletabLokalizacje.fldNrMieszkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettabDodatkiRows() As tabDodatkiRow()
            If (Me.Table.ChildRelations("FK_tabDodatki_tabLokalizacje") Is Nothing) Then
                Return New tabDodatkiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tabDodatki_tabLokalizacje")),tabDodatkiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tabOdbiorcyPrzelewowRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabOdbiorcyPrzelewow As tabOdbiorcyPrzelewowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabOdbiorcyPrzelewow = CType(Me.Table,tabOdbiorcyPrzelewowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabOdbiorcyPrzelewow.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabOdbiorcyPrzelewow.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldNazwa() As String
            Get
                Return CType(Me(Me.tabletabOdbiorcyPrzelewow.fldNazwaColumn),String)
            End Get
            Set
                Me(Me.tabletabOdbiorcyPrzelewow.fldNazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldAdres() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabOdbiorcyPrzelewow.fldAdresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldAdres' in table 'tabOdbiorcyPrzelewow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabOdbiorcyPrzelewow.fldAdresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldAdres1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabOdbiorcyPrzelewow.fldAdres1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldAdres1' in table 'tabOdbiorcyPrzelewow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabOdbiorcyPrzelewow.fldAdres1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldAdres2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabOdbiorcyPrzelewow.fldAdres2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldAdres2' in table 'tabOdbiorcyPrzelewow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabOdbiorcyPrzelewow.fldAdres2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fldKonto() As String
            Get
                Return CType(Me(Me.tabletabOdbiorcyPrzelewow.fldKontoColumn),String)
            End Get
            Set
                Me(Me.tabletabOdbiorcyPrzelewow.fldKontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldAdresNull() As Boolean
            Return Me.IsNull(Me.tabletabOdbiorcyPrzelewow.fldAdresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldAdresNull()
            Me(Me.tabletabOdbiorcyPrzelewow.fldAdresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfldAdres1Null() As Boolean
            Return Me.IsNull(Me.tabletabOdbiorcyPrzelewow.fldAdres1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfldAdres1Null()
            Me(Me.tabletabOdbiorcyPrzelewow.fldAdres1Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
