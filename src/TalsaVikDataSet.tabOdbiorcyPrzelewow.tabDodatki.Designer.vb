Partial Public Class TalsaVikDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tabOdbiorcyPrzelewowDataTable
        Inherits Global.System.Data.TypedTableBase(Of tabOdbiorcyPrzelewowRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnfldNazwa = MyBase.Columns("fldNazwa")
            Me.columnfldAdres = MyBase.Columns("fldAdres")
            Me.columnfldAdres1 = MyBase.Columns("fldAdres1")
            Me.columnfldAdres2 = MyBase.Columns("fldAdres2")
            Me.columnfldKonto = MyBase.Columns("fldKonto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnfldNazwa = New Global.System.Data.DataColumn("fldNazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldNazwa)
            Me.columnfldAdres = New Global.System.Data.DataColumn("fldAdres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldAdres)
            Me.columnfldAdres1 = New Global.System.Data.DataColumn("fldAdres1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldAdres1)
            Me.columnfldAdres2 = New Global.System.Data.DataColumn("fldAdres2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldAdres2)
            Me.columnfldKonto = New Global.System.Data.DataColumn("fldKonto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldKonto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnfldNazwa.AllowDBNull = false
            Me.columnfldNazwa.MaxLength = 35
            Me.columnfldAdres.MaxLength = 35
            Me.columnfldAdres1.MaxLength = 35
            Me.columnfldAdres2.MaxLength = 35
            Me.columnfldKonto.AllowDBNull = false
            Me.columnfldKonto.MaxLength = 26
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtabOdbiorcyPrzelewowRow() As tabOdbiorcyPrzelewowRow
            Return CType(Me.NewRow, tabOdbiorcyPrzelewowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tabOdbiorcyPrzelewowRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tabOdbiorcyPrzelewowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tabOdbiorcyPrzelewowRowChangedEvent) Is Nothing) Then
                RaiseEvent tabOdbiorcyPrzelewowRowChanged(Me, New tabOdbiorcyPrzelewowRowChangeEvent(CType(e.Row,tabOdbiorcyPrzelewowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tabOdbiorcyPrzelewowRowChangingEvent) Is Nothing) Then
                RaiseEvent tabOdbiorcyPrzelewowRowChanging(Me, New tabOdbiorcyPrzelewowRowChangeEvent(CType(e.Row,tabOdbiorcyPrzelewowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tabOdbiorcyPrzelewowRowDeletedEvent) Is Nothing) Then
                RaiseEvent tabOdbiorcyPrzelewowRowDeleted(Me, New tabOdbiorcyPrzelewowRowChangeEvent(CType(e.Row,tabOdbiorcyPrzelewowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tabOdbiorcyPrzelewowRowDeletingEvent) Is Nothing) Then
                RaiseEvent tabOdbiorcyPrzelewowRowDeleting(Me, New tabOdbiorcyPrzelewowRowChangeEvent(CType(e.Row,tabOdbiorcyPrzelewowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetabOdbiorcyPrzelewowRow(ByVal row As tabOdbiorcyPrzelewowRow)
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
            attribute2.FixedValue = "tabOdbiorcyPrzelewowDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tabDodatkiDataTable
        Inherits Global.System.Data.TypedTableBase(Of tabDodatkiRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnfldIDWnioskodawca As Global.System.Data.DataColumn
        
        Private columnfldIDLokalizacja As Global.System.Data.DataColumn
        
        Private columnfldNrDecyzji As Global.System.Data.DataColumn
        
        Private columnfldDataStart As Global.System.Data.DataColumn
        
        Private columnfldDataStop As Global.System.Data.DataColumn
        
        Private columnfldKwotaDodatku As Global.System.Data.DataColumn
        
        Private columnfldKwotaEnergetyczny As Global.System.Data.DataColumn
        
        Private columnfldIDUser As Global.System.Data.DataColumn
        
        Private columnfldDataWpisu As Global.System.Data.DataColumn
        
        Private columnfldDodatekPrzelew As Global.System.Data.DataColumn
        
        Private columnfldDodatekIDKonto As Global.System.Data.DataColumn
        
        Private columnfldEnergetycznyPrzelew As Global.System.Data.DataColumn
        
        Private columnfldEnergetycznyIDKonto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tabDodatki"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldIDWnioskodawcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldIDWnioskodawca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldIDLokalizacjaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldIDLokalizacja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldNrDecyzjiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldNrDecyzji
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldDataStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldDataStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldDataStopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldDataStop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldKwotaDodatkuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldKwotaDodatku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldKwotaEnergetycznyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldKwotaEnergetyczny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldIDUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldIDUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldDataWpisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldDataWpisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldDodatekPrzelewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldDodatekPrzelew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldDodatekIDKontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldDodatekIDKonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldEnergetycznyPrzelewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldEnergetycznyPrzelew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldEnergetycznyIDKontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldEnergetycznyIDKonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tabDodatkiRow
            Get
                Return CType(Me.Rows(index),tabDodatkiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tabDodatkiRowChanging As tabDodatkiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tabDodatkiRowChanged As tabDodatkiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tabDodatkiRowDeleting As tabDodatkiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tabDodatkiRowDeleted As tabDodatkiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtabDodatkiRow(ByVal row As tabDodatkiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtabDodatkiRow(ByVal parenttabWnioskodawcyRowByFK_tabDodatki_tabWnioskodawcy As tabWnioskodawcyRow, ByVal parenttabLokalizacjeRowByFK_tabDodatki_tabLokalizacje As tabLokalizacjeRow, ByVal fldNrDecyzji As String, ByVal fldDataStart As Date, ByVal fldDataStop As Date, ByVal fldKwotaDodatku As Decimal, ByVal fldKwotaEnergetyczny As Decimal, ByVal fldIDUser As Integer, ByVal fldDataWpisu As Date, ByVal fldDodatekPrzelew As Boolean, ByVal parenttabOdbiorcyPrzelewowRowByFK_tabDodatki_tabOdbiorcyPrzelewow As tabOdbiorcyPrzelewowRow, ByVal fldEnergetycznyPrzelew As Boolean, ByVal parenttabOdbiorcyPrzelewowRowByFK_tabDodatki_tabOdbiorcyPrzelewow1 As tabOdbiorcyPrzelewowRow) As tabDodatkiRow
            Dim rowtabDodatkiRow As tabDodatkiRow = CType(Me.NewRow,tabDodatkiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, fldNrDecyzji, fldDataStart, fldDataStop, fldKwotaDodatku, fldKwotaEnergetyczny, fldIDUser, fldDataWpisu, fldDodatekPrzelew, Nothing, fldEnergetycznyPrzelew, Nothing}
            If (Not (parenttabWnioskodawcyRowByFK_tabDodatki_tabWnioskodawcy) Is Nothing) Then
                columnValuesArray(1) = parenttabWnioskodawcyRowByFK_tabDodatki_tabWnioskodawcy(0)
            End If
            If (Not (parenttabLokalizacjeRowByFK_tabDodatki_tabLokalizacje) Is Nothing) Then
                columnValuesArray(2) = parenttabLokalizacjeRowByFK_tabDodatki_tabLokalizacje(0)
            End If
            If (Not (parenttabOdbiorcyPrzelewowRowByFK_tabDodatki_tabOdbiorcyPrzelewow) Is Nothing) Then
                columnValuesArray(11) = parenttabOdbiorcyPrzelewowRowByFK_tabDodatki_tabOdbiorcyPrzelewow(0)
            End If
            If (Not (parenttabOdbiorcyPrzelewowRowByFK_tabDodatki_tabOdbiorcyPrzelewow1) Is Nothing) Then
                columnValuesArray(13) = parenttabOdbiorcyPrzelewowRowByFK_tabDodatki_tabOdbiorcyPrzelewow1(0)
            End If
            rowtabDodatkiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtabDodatkiRow)
            Return rowtabDodatkiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As tabDodatkiRow
            Return CType(Me.Rows.Find(New Object() {ID}),tabDodatkiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tabDodatkiDataTable = CType(MyBase.Clone,tabDodatkiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tabDodatkiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnfldIDWnioskodawca = MyBase.Columns("fldIDWnioskodawca")
            Me.columnfldIDLokalizacja = MyBase.Columns("fldIDLokalizacja")
            Me.columnfldNrDecyzji = MyBase.Columns("fldNrDecyzji")
            Me.columnfldDataStart = MyBase.Columns("fldDataStart")
            Me.columnfldDataStop = MyBase.Columns("fldDataStop")
            Me.columnfldKwotaDodatku = MyBase.Columns("fldKwotaDodatku")
            Me.columnfldKwotaEnergetyczny = MyBase.Columns("fldKwotaEnergetyczny")
            Me.columnfldIDUser = MyBase.Columns("fldIDUser")
            Me.columnfldDataWpisu = MyBase.Columns("fldDataWpisu")
            Me.columnfldDodatekPrzelew = MyBase.Columns("fldDodatekPrzelew")
            Me.columnfldDodatekIDKonto = MyBase.Columns("fldDodatekIDKonto")
            Me.columnfldEnergetycznyPrzelew = MyBase.Columns("fldEnergetycznyPrzelew")
            Me.columnfldEnergetycznyIDKonto = MyBase.Columns("fldEnergetycznyIDKonto")
        End Sub
        
    End Class
    
End Class
