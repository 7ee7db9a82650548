Option Strict Off
Option Explicit On

Partial Public Class TalsaVikDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ViewPrzelewyDataTable
        Inherits Global.System.Data.TypedTableBase(Of ViewPrzelewyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ViewPrzelewyRowDeleted(Me, New ViewPrzelewyRowChangeEvent(CType(e.Row,ViewPrzelewyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ViewPrzelewyRowDeleting(Me, New ViewPrzelewyRowChangeEvent(CType(e.Row,ViewPrzelewyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveViewPrzelewyRow(ByVal row As ViewPrzelewyRow)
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
            attribute2.FixedValue = "ViewPrzelewyDataTable"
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
    Partial Public Class ViewDodatkiListaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ViewDodatkiListaRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnfldNazwisko As Global.System.Data.DataColumn
        
        Private columnfldImie As Global.System.Data.DataColumn
        
        Private columnfldPesel As Global.System.Data.DataColumn
        
        Private columnfldMiejscowosc As Global.System.Data.DataColumn
        
        Private columnfldUlica As Global.System.Data.DataColumn
        
        Private columnfldNrDom As Global.System.Data.DataColumn
        
        Private columnfldNrMieszk As Global.System.Data.DataColumn
        
        Private columnfldNrDecyzji As Global.System.Data.DataColumn
        
        Private columnfldDataStart As Global.System.Data.DataColumn
        
        Private columnfldDataStop As Global.System.Data.DataColumn
        
        Private columnfldKwotaDodatku As Global.System.Data.DataColumn
        
        Private columnfldKwotaEnergetyczny As Global.System.Data.DataColumn
        
        Private columnfldIloscOsob As Global.System.Data.DataColumn
        
        Private columnfldNumerMieszkaniowy As Global.System.Data.DataColumn
        
        Private columnfldKwotaDodatkuRyczalt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ViewDodatkiLista"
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
        Public ReadOnly Property fldNazwiskoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldNazwisko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldImieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldImie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldPeselColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldPesel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldMiejscowoscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldMiejscowosc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldUlicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldUlica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldNrDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldNrDom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldNrMieszkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldNrMieszk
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
        Public ReadOnly Property fldIloscOsobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldIloscOsob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldNumerMieszkaniowyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldNumerMieszkaniowy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldKwotaDodatkuRyczaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldKwotaDodatkuRyczalt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ViewDodatkiListaRow
            Get
                Return CType(Me.Rows(index),ViewDodatkiListaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ViewDodatkiListaRowChanging As ViewDodatkiListaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ViewDodatkiListaRowChanged As ViewDodatkiListaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ViewDodatkiListaRowDeleting As ViewDodatkiListaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ViewDodatkiListaRowDeleted As ViewDodatkiListaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddViewDodatkiListaRow(ByVal row As ViewDodatkiListaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddViewDodatkiListaRow(ByVal ID As Integer, ByVal fldNazwisko As String, ByVal fldImie As String, ByVal fldPesel As String, ByVal fldMiejscowosc As String, ByVal fldUlica As String, ByVal fldNrDom As String, ByVal fldNrMieszk As String, ByVal fldNrDecyzji As String, ByVal fldDataStart As Date, ByVal fldDataStop As Date, ByVal fldKwotaDodatku As Decimal, ByVal fldKwotaEnergetyczny As Decimal, ByVal fldIloscOsob As Integer, ByVal fldNumerMieszkaniowy As Integer, ByVal fldKwotaDodatkuRyczalt As Decimal) As ViewDodatkiListaRow
            Dim rowViewDodatkiListaRow As ViewDodatkiListaRow = CType(Me.NewRow,ViewDodatkiListaRow)
            Dim columnValuesArray() As Object = New Object() {ID, fldNazwisko, fldImie, fldPesel, fldMiejscowosc, fldUlica, fldNrDom, fldNrMieszk, fldNrDecyzji, fldDataStart, fldDataStop, fldKwotaDodatku, fldKwotaEnergetyczny, fldIloscOsob, fldNumerMieszkaniowy, fldKwotaDodatkuRyczalt}
            rowViewDodatkiListaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowViewDodatkiListaRow)
            Return rowViewDodatkiListaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As ViewDodatkiListaRow
            Return CType(Me.Rows.Find(New Object() {ID}),ViewDodatkiListaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ViewDodatkiListaDataTable = CType(MyBase.Clone,ViewDodatkiListaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ViewDodatkiListaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnfldNazwisko = MyBase.Columns("fldNazwisko")
            Me.columnfldImie = MyBase.Columns("fldImie")
            Me.columnfldPesel = MyBase.Columns("fldPesel")
            Me.columnfldMiejscowosc = MyBase.Columns("fldMiejscowosc")
            Me.columnfldUlica = MyBase.Columns("fldUlica")
            Me.columnfldNrDom = MyBase.Columns("fldNrDom")
            Me.columnfldNrMieszk = MyBase.Columns("fldNrMieszk")
            Me.columnfldNrDecyzji = MyBase.Columns("fldNrDecyzji")
            Me.columnfldDataStart = MyBase.Columns("fldDataStart")
            Me.columnfldDataStop = MyBase.Columns("fldDataStop")
            Me.columnfldKwotaDodatku = MyBase.Columns("fldKwotaDodatku")
            Me.columnfldKwotaEnergetyczny = MyBase.Columns("fldKwotaEnergetyczny")
            Me.columnfldIloscOsob = MyBase.Columns("fldIloscOsob")
            Me.columnfldNumerMieszkaniowy = MyBase.Columns("fldNumerMieszkaniowy")
            Me.columnfldKwotaDodatkuRyczalt = MyBase.Columns("fldKwotaDodatkuRyczalt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnfldNazwisko = New Global.System.Data.DataColumn("fldNazwisko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldNazwisko)
            Me.columnfldImie = New Global.System.Data.DataColumn("fldImie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldImie)
            Me.columnfldPesel = New Global.System.Data.DataColumn("fldPesel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldPesel)
            Me.columnfldMiejscowosc = New Global.System.Data.DataColumn("fldMiejscowosc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldMiejscowosc)
            Me.columnfldUlica = New Global.System.Data.DataColumn("fldUlica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldUlica)
            Me.columnfldNrDom = New Global.System.Data.DataColumn("fldNrDom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldNrDom)
            Me.columnfldNrMieszk = New Global.System.Data.DataColumn("fldNrMieszk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldNrMieszk)
            Me.columnfldNrDecyzji = New Global.System.Data.DataColumn("fldNrDecyzji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldNrDecyzji)
            Me.columnfldDataStart = New Global.System.Data.DataColumn("fldDataStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldDataStart)
            Me.columnfldDataStop = New Global.System.Data.DataColumn("fldDataStop", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldDataStop)
            Me.columnfldKwotaDodatku = New Global.System.Data.DataColumn("fldKwotaDodatku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldKwotaDodatku)
            Me.columnfldKwotaEnergetyczny = New Global.System.Data.DataColumn("fldKwotaEnergetyczny", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldKwotaEnergetyczny)
            Me.columnfldIloscOsob = New Global.System.Data.DataColumn("fldIloscOsob", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldIloscOsob)
            Me.columnfldNumerMieszkaniowy = New Global.System.Data.DataColumn("fldNumerMieszkaniowy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldNumerMieszkaniowy)
            Me.columnfldKwotaDodatkuRyczalt = New Global.System.Data.DataColumn("fldKwotaDodatkuRyczalt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldKwotaDodatkuRyczalt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnfldNazwisko.AllowDBNull = false
            Me.columnfldNazwisko.MaxLength = 50
            Me.columnfldImie.AllowDBNull = false
            Me.columnfldImie.MaxLength = 50
            Me.columnfldPesel.MaxLength = 11
            Me.columnfldMiejscowosc.AllowDBNull = false
            Me.columnfldMiejscowosc.MaxLength = 50
            Me.columnfldUlica.MaxLength = 50
            Me.columnfldNrDom.AllowDBNull = false
            Me.columnfldNrDom.MaxLength = 10
            Me.columnfldNrMieszk.MaxLength = 10
            Me.columnfldNrDecyzji.AllowDBNull = false
            Me.columnfldNrDecyzji.MaxLength = 20
            Me.columnfldDataStart.AllowDBNull = false
            Me.columnfldDataStop.AllowDBNull = false
            Me.columnfldKwotaDodatku.AllowDBNull = false
            Me.columnfldKwotaEnergetyczny.AllowDBNull = false
            Me.columnfldIloscOsob.AllowDBNull = false
            Me.columnfldNumerMieszkaniowy.AllowDBNull = false
            Me.columnfldKwotaDodatkuRyczalt.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewViewDodatkiListaRow() As ViewDodatkiListaRow
            Return CType(Me.NewRow,ViewDodatkiListaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ViewDodatkiListaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ViewDodatkiListaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ViewDodatkiListaRowChanged(Me, New ViewDodatkiListaRowChangeEvent(CType(e.Row,ViewDodatkiListaRow), e.Action))
        End Sub
        
    End Class
    
End Class
