'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TalsaVikDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class TalsaVikDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletabUser As tabUserDataTable
    
    Private tabletabWnioskodawcy As tabWnioskodawcyDataTable
    
    Private tabletabLokalizacje As tabLokalizacjeDataTable
    
    Private tabletabOdbiorcyPrzelewow As tabOdbiorcyPrzelewowDataTable
    
    Private tabletabDodatki As tabDodatkiDataTable
    
    Private tableViewPrzelewy As ViewPrzelewyDataTable
    
    Private tableViewDodatkiLista As ViewDodatkiListaDataTable
    
    Private tableViewDodatkiEnergetyczny As ViewDodatkiEnergetycznyDataTable
    
    Private tableViewDodatkiDecyzja As ViewDodatkiDecyzjaDataTable
    
    Private tableViewWyplatyGotowka As ViewWyplatyGotowkaDataTable
    
    Private tabletabStawkiEnergetyczny As tabStawkiEnergetycznyDataTable
    
    Private tabletabStawkiMieszkaniowy As tabStawkiMieszkaniowyDataTable
    
    Private tabletabNajnEmerytura As tabNajnEmeryturaDataTable
    
    Private tabletabDecyzjeWnioskodawcy As tabDecyzjeWnioskodawcyDataTable
    
    Private relationFK_tabDodatki_tabLokalizacje As Global.System.Data.DataRelation
    
    Private relationFK_tabDodatki_tabOdbiorcyPrzelewow As Global.System.Data.DataRelation
    
    Private relationFK_tabDodatki_tabOdbiorcyPrzelewow1 As Global.System.Data.DataRelation
    
    Private relationFK_tabDodatki_tabWnioskodawcy As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tabUser")) Is Nothing) Then
                MyBase.Tables.Add(New tabUserDataTable(ds.Tables("tabUser")))
            End If
            If (Not (ds.Tables("tabWnioskodawcy")) Is Nothing) Then
                MyBase.Tables.Add(New tabWnioskodawcyDataTable(ds.Tables("tabWnioskodawcy")))
            End If
            If (Not (ds.Tables("tabLokalizacje")) Is Nothing) Then
                MyBase.Tables.Add(New tabLokalizacjeDataTable(ds.Tables("tabLokalizacje")))
            End If
            If (Not (ds.Tables("tabOdbiorcyPrzelewow")) Is Nothing) Then
                MyBase.Tables.Add(New tabOdbiorcyPrzelewowDataTable(ds.Tables("tabOdbiorcyPrzelewow")))
            End If
            If (Not (ds.Tables("tabDodatki")) Is Nothing) Then
                MyBase.Tables.Add(New tabDodatkiDataTable(ds.Tables("tabDodatki")))
            End If
            If (Not (ds.Tables("ViewPrzelewy")) Is Nothing) Then
                MyBase.Tables.Add(New ViewPrzelewyDataTable(ds.Tables("ViewPrzelewy")))
            End If
            If (Not (ds.Tables("ViewDodatkiLista")) Is Nothing) Then
                MyBase.Tables.Add(New ViewDodatkiListaDataTable(ds.Tables("ViewDodatkiLista")))
            End If
            If (Not (ds.Tables("ViewDodatkiEnergetyczny")) Is Nothing) Then
                MyBase.Tables.Add(New ViewDodatkiEnergetycznyDataTable(ds.Tables("ViewDodatkiEnergetyczny")))
            End If
            If (Not (ds.Tables("ViewDodatkiDecyzja")) Is Nothing) Then
                MyBase.Tables.Add(New ViewDodatkiDecyzjaDataTable(ds.Tables("ViewDodatkiDecyzja")))
            End If
            If (Not (ds.Tables("ViewWyplatyGotowka")) Is Nothing) Then
                MyBase.Tables.Add(New ViewWyplatyGotowkaDataTable(ds.Tables("ViewWyplatyGotowka")))
            End If
            If (Not (ds.Tables("tabStawkiEnergetyczny")) Is Nothing) Then
                MyBase.Tables.Add(New tabStawkiEnergetycznyDataTable(ds.Tables("tabStawkiEnergetyczny")))
            End If
            If (Not (ds.Tables("tabStawkiMieszkaniowy")) Is Nothing) Then
                MyBase.Tables.Add(New tabStawkiMieszkaniowyDataTable(ds.Tables("tabStawkiMieszkaniowy")))
            End If
            If (Not (ds.Tables("tabNajnEmerytura")) Is Nothing) Then
                MyBase.Tables.Add(New tabNajnEmeryturaDataTable(ds.Tables("tabNajnEmerytura")))
            End If
            If (Not (ds.Tables("tabDecyzjeWnioskodawcy")) Is Nothing) Then
                MyBase.Tables.Add(New tabDecyzjeWnioskodawcyDataTable(ds.Tables("tabDecyzjeWnioskodawcy")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property tabUser() As tabUserDataTable
        Get
            Return Me.tabletabUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property tabWnioskodawcy() As tabWnioskodawcyDataTable
        Get
            Return Me.tabletabWnioskodawcy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property tabLokalizacje() As tabLokalizacjeDataTable
        Get
            Return Me.tabletabLokalizacje
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property tabOdbiorcyPrzelewow() As tabOdbiorcyPrzelewowDataTable
        Get
            Return Me.tabletabOdbiorcyPrzelewow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property tabDodatki() As tabDodatkiDataTable
        Get
            Return Me.tabletabDodatki
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property ViewPrzelewy() As ViewPrzelewyDataTable
        Get
            Return Me.tableViewPrzelewy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property ViewDodatkiLista() As ViewDodatkiListaDataTable
        Get
            Return Me.tableViewDodatkiLista
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property ViewDodatkiEnergetyczny() As ViewDodatkiEnergetycznyDataTable
        Get
            Return Me.tableViewDodatkiEnergetyczny
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property ViewDodatkiDecyzja() As ViewDodatkiDecyzjaDataTable
        Get
            Return Me.tableViewDodatkiDecyzja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property ViewWyplatyGotowka() As ViewWyplatyGotowkaDataTable
        Get
            Return Me.tableViewWyplatyGotowka
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property tabStawkiEnergetyczny() As tabStawkiEnergetycznyDataTable
        Get
            Return Me.tabletabStawkiEnergetyczny
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property tabStawkiMieszkaniowy() As tabStawkiMieszkaniowyDataTable
        Get
            Return Me.tabletabStawkiMieszkaniowy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property tabNajnEmerytura() As tabNajnEmeryturaDataTable
        Get
            Return Me.tabletabNajnEmerytura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public Shadows ReadOnly Property tabDecyzjeWnioskodawcy() As tabDecyzjeWnioskodawcyDataTable
        Get
            Return Me.tabletabDecyzjeWnioskodawcy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TalsaVikDataSet = CType(MyBase.Clone,TalsaVikDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("tabUser")) Is Nothing) Then
                MyBase.Tables.Add(New tabUserDataTable(ds.Tables("tabUser")))
            End If
            If (Not (ds.Tables("tabWnioskodawcy")) Is Nothing) Then
                MyBase.Tables.Add(New tabWnioskodawcyDataTable(ds.Tables("tabWnioskodawcy")))
            End If
            If (Not (ds.Tables("tabLokalizacje")) Is Nothing) Then
                MyBase.Tables.Add(New tabLokalizacjeDataTable(ds.Tables("tabLokalizacje")))
            End If
            If (Not (ds.Tables("tabOdbiorcyPrzelewow")) Is Nothing) Then
                MyBase.Tables.Add(New tabOdbiorcyPrzelewowDataTable(ds.Tables("tabOdbiorcyPrzelewow")))
            End If
            If (Not (ds.Tables("tabDodatki")) Is Nothing) Then
                MyBase.Tables.Add(New tabDodatkiDataTable(ds.Tables("tabDodatki")))
            End If
            If (Not (ds.Tables("ViewPrzelewy")) Is Nothing) Then
                MyBase.Tables.Add(New ViewPrzelewyDataTable(ds.Tables("ViewPrzelewy")))
            End If
            If (Not (ds.Tables("ViewDodatkiLista")) Is Nothing) Then
                MyBase.Tables.Add(New ViewDodatkiListaDataTable(ds.Tables("ViewDodatkiLista")))
            End If
            If (Not (ds.Tables("ViewDodatkiEnergetyczny")) Is Nothing) Then
                MyBase.Tables.Add(New ViewDodatkiEnergetycznyDataTable(ds.Tables("ViewDodatkiEnergetyczny")))
            End If
            If (Not (ds.Tables("ViewDodatkiDecyzja")) Is Nothing) Then
                MyBase.Tables.Add(New ViewDodatkiDecyzjaDataTable(ds.Tables("ViewDodatkiDecyzja")))
            End If
            If (Not (ds.Tables("ViewWyplatyGotowka")) Is Nothing) Then
                MyBase.Tables.Add(New ViewWyplatyGotowkaDataTable(ds.Tables("ViewWyplatyGotowka")))
            End If
            If (Not (ds.Tables("tabStawkiEnergetyczny")) Is Nothing) Then
                MyBase.Tables.Add(New tabStawkiEnergetycznyDataTable(ds.Tables("tabStawkiEnergetyczny")))
            End If
            If (Not (ds.Tables("tabStawkiMieszkaniowy")) Is Nothing) Then
                MyBase.Tables.Add(New tabStawkiMieszkaniowyDataTable(ds.Tables("tabStawkiMieszkaniowy")))
            End If
            If (Not (ds.Tables("tabNajnEmerytura")) Is Nothing) Then
                MyBase.Tables.Add(New tabNajnEmeryturaDataTable(ds.Tables("tabNajnEmerytura")))
            End If
            If (Not (ds.Tables("tabDecyzjeWnioskodawcy")) Is Nothing) Then
                MyBase.Tables.Add(New tabDecyzjeWnioskodawcyDataTable(ds.Tables("tabDecyzjeWnioskodawcy")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletabUser = CType(MyBase.Tables("tabUser"),tabUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabUser) Is Nothing) Then
                Me.tabletabUser.InitVars
            End If
        End If
        Me.tabletabWnioskodawcy = CType(MyBase.Tables("tabWnioskodawcy"),tabWnioskodawcyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabWnioskodawcy) Is Nothing) Then
                Me.tabletabWnioskodawcy.InitVars
            End If
        End If
        Me.tabletabLokalizacje = CType(MyBase.Tables("tabLokalizacje"),tabLokalizacjeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabLokalizacje) Is Nothing) Then
                Me.tabletabLokalizacje.InitVars
            End If
        End If
        Me.tabletabOdbiorcyPrzelewow = CType(MyBase.Tables("tabOdbiorcyPrzelewow"),tabOdbiorcyPrzelewowDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabOdbiorcyPrzelewow) Is Nothing) Then
                Me.tabletabOdbiorcyPrzelewow.InitVars
            End If
        End If
        Me.tabletabDodatki = CType(MyBase.Tables("tabDodatki"),tabDodatkiDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabDodatki) Is Nothing) Then
                Me.tabletabDodatki.InitVars
            End If
        End If
        Me.tableViewPrzelewy = CType(MyBase.Tables("ViewPrzelewy"),ViewPrzelewyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewPrzelewy) Is Nothing) Then
                Me.tableViewPrzelewy.InitVars
            End If
        End If
        Me.tableViewDodatkiLista = CType(MyBase.Tables("ViewDodatkiLista"),ViewDodatkiListaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewDodatkiLista) Is Nothing) Then
                Me.tableViewDodatkiLista.InitVars
            End If
        End If
        Me.tableViewDodatkiEnergetyczny = CType(MyBase.Tables("ViewDodatkiEnergetyczny"),ViewDodatkiEnergetycznyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewDodatkiEnergetyczny) Is Nothing) Then
                Me.tableViewDodatkiEnergetyczny.InitVars
            End If
        End If
        Me.tableViewDodatkiDecyzja = CType(MyBase.Tables("ViewDodatkiDecyzja"),ViewDodatkiDecyzjaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewDodatkiDecyzja) Is Nothing) Then
                Me.tableViewDodatkiDecyzja.InitVars
            End If
        End If
        Me.tableViewWyplatyGotowka = CType(MyBase.Tables("ViewWyplatyGotowka"),ViewWyplatyGotowkaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewWyplatyGotowka) Is Nothing) Then
                Me.tableViewWyplatyGotowka.InitVars
            End If
        End If
        Me.tabletabStawkiEnergetyczny = CType(MyBase.Tables("tabStawkiEnergetyczny"),tabStawkiEnergetycznyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabStawkiEnergetyczny) Is Nothing) Then
                Me.tabletabStawkiEnergetyczny.InitVars
            End If
        End If
        Me.tabletabStawkiMieszkaniowy = CType(MyBase.Tables("tabStawkiMieszkaniowy"),tabStawkiMieszkaniowyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabStawkiMieszkaniowy) Is Nothing) Then
                Me.tabletabStawkiMieszkaniowy.InitVars
            End If
        End If
        Me.tabletabNajnEmerytura = CType(MyBase.Tables("tabNajnEmerytura"),tabNajnEmeryturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabNajnEmerytura) Is Nothing) Then
                Me.tabletabNajnEmerytura.InitVars
            End If
        End If
        Me.tabletabDecyzjeWnioskodawcy = CType(MyBase.Tables("tabDecyzjeWnioskodawcy"),tabDecyzjeWnioskodawcyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabDecyzjeWnioskodawcy) Is Nothing) Then
                Me.tabletabDecyzjeWnioskodawcy.InitVars
            End If
        End If
        Me.relationFK_tabDodatki_tabLokalizacje = Me.Relations("FK_tabDodatki_tabLokalizacje")
        Me.relationFK_tabDodatki_tabOdbiorcyPrzelewow = Me.Relations("FK_tabDodatki_tabOdbiorcyPrzelewow")
        Me.relationFK_tabDodatki_tabOdbiorcyPrzelewow1 = Me.Relations("FK_tabDodatki_tabOdbiorcyPrzelewow1")
        Me.relationFK_tabDodatki_tabWnioskodawcy = Me.Relations("FK_tabDodatki_tabWnioskodawcy")
    End Sub
    
End Class
