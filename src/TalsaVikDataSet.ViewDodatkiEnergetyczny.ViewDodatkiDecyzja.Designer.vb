Partial Public Class TalsaVikDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ViewDodatkiEnergetycznyDataTable
        Inherits Global.System.Data.TypedTableBase(Of ViewDodatkiEnergetycznyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ViewDodatkiEnergetycznyRowChanged(Me, New ViewDodatkiEnergetycznyRowChangeEvent(CType(e.Row,ViewDodatkiEnergetycznyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ViewDodatkiEnergetycznyRowChanging(Me, New ViewDodatkiEnergetycznyRowChangeEvent(CType(e.Row,ViewDodatkiEnergetycznyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ViewDodatkiEnergetycznyRowDeleted(Me, New ViewDodatkiEnergetycznyRowChangeEvent(CType(e.Row,ViewDodatkiEnergetycznyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ViewDodatkiEnergetycznyRowDeleting(Me, New ViewDodatkiEnergetycznyRowChangeEvent(CType(e.Row,ViewDodatkiEnergetycznyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveViewDodatkiEnergetycznyRow(ByVal row As ViewDodatkiEnergetycznyRow)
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
            attribute2.FixedValue = "ViewDodatkiEnergetycznyDataTable"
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
    Partial Public Class ViewDodatkiDecyzjaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ViewDodatkiDecyzjaRow)
        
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
        
        Private columnfldNumerEnergetyczny As Global.System.Data.DataColumn
        
        Private columnfldNrDecyzjiEnergetyczny As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ViewDodatkiDecyzja"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldNumerEnergetycznyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldNumerEnergetyczny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fldNrDecyzjiEnergetycznyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldNrDecyzjiEnergetyczny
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ViewDodatkiDecyzjaRow
            Get
                Return CType(Me.Rows(index),ViewDodatkiDecyzjaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ViewDodatkiDecyzjaRowChanging As ViewDodatkiDecyzjaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ViewDodatkiDecyzjaRowChanged As ViewDodatkiDecyzjaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ViewDodatkiDecyzjaRowDeleting As ViewDodatkiDecyzjaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ViewDodatkiDecyzjaRowDeleted As ViewDodatkiDecyzjaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddViewDodatkiDecyzjaRow(ByVal row As ViewDodatkiDecyzjaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddViewDodatkiDecyzjaRow( _
                    ByVal ID As Integer,  _
                    ByVal fldNazwisko As String,  _
                    ByVal fldImie As String,  _
                    ByVal fldPesel As String,  _
                    ByVal fldMiejscowosc As String,  _
                    ByVal fldUlica As String,  _
                    ByVal fldNrDom As String,  _
                    ByVal fldNrMieszk As String,  _
                    ByVal fldNrDecyzji As String,  _
                    ByVal fldDataStart As Date,  _
                    ByVal fldDataStop As Date,  _
                    ByVal fldKwotaDodatku As Decimal,  _
                    ByVal fldKwotaEnergetyczny As Decimal,  _
                    ByVal fldIloscOsob As Integer,  _
                    ByVal fldNumerMieszkaniowy As Integer,  _
                    ByVal fldKwotaDodatkuRyczalt As Decimal,  _
                    ByVal fldNumerEnergetyczny As Integer,  _
                    ByVal fldNrDecyzjiEnergetyczny As String) As ViewDodatkiDecyzjaRow
            Dim rowViewDodatkiDecyzjaRow As ViewDodatkiDecyzjaRow = CType(Me.NewRow,ViewDodatkiDecyzjaRow)
            Dim columnValuesArray() As Object = New Object() {ID, fldNazwisko, fldImie, fldPesel, fldMiejscowosc, fldUlica, fldNrDom, fldNrMieszk, fldNrDecyzji, fldDataStart, fldDataStop, fldKwotaDodatku, fldKwotaEnergetyczny, fldIloscOsob, fldNumerMieszkaniowy, fldKwotaDodatkuRyczalt, fldNumerEnergetyczny, fldNrDecyzjiEnergetyczny}
            rowViewDodatkiDecyzjaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowViewDodatkiDecyzjaRow)
            Return rowViewDodatkiDecyzjaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As ViewDodatkiDecyzjaRow
            Return CType(Me.Rows.Find(New Object() {ID}),ViewDodatkiDecyzjaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ViewDodatkiDecyzjaDataTable = CType(MyBase.Clone,ViewDodatkiDecyzjaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ViewDodatkiDecyzjaDataTable()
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
            Me.columnfldNumerEnergetyczny = MyBase.Columns("fldNumerEnergetyczny")
            Me.columnfldNrDecyzjiEnergetyczny = MyBase.Columns("fldNrDecyzjiEnergetyczny")
        End Sub
        
    End Class
    
End Class
