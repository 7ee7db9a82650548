Option Strict Off
Option Explicit On

Namespace TalsaVikDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tabDodatkiTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tabDodatki"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("fldIDWnioskodawca", "fldIDWnioskodawca")
            tableMapping.ColumnMappings.Add("fldIDLokalizacja", "fldIDLokalizacja")
            tableMapping.ColumnMappings.Add("fldNrDecyzji", "fldNrDecyzji")
            tableMapping.ColumnMappings.Add("fldDataStart", "fldDataStart")
            tableMapping.ColumnMappings.Add("fldDataStop", "fldDataStop")
            tableMapping.ColumnMappings.Add("fldKwotaDodatku", "fldKwotaDodatku")
            tableMapping.ColumnMappings.Add("fldKwotaEnergetyczny", "fldKwotaEnergetyczny")
            tableMapping.ColumnMappings.Add("fldIDUser", "fldIDUser")
            tableMapping.ColumnMappings.Add("fldDataWpisu", "fldDataWpisu")
            tableMapping.ColumnMappings.Add("fldDodatekPrzelew", "fldDodatekPrzelew")
            tableMapping.ColumnMappings.Add("fldDodatekIDKonto", "fldDodatekIDKonto")
            tableMapping.ColumnMappings.Add("fldEnergetycznyPrzelew", "fldEnergetycznyPrzelew")
            tableMapping.ColumnMappings.Add("fldEnergetycznyIDKonto", "fldEnergetycznyIDKonto")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[tabDodatki] WHERE (([ID] = @Original_ID) AND ([fldIDWnioskodaw"& _ 
                "ca] = @Original_fldIDWnioskodawca) AND ([fldIDLokalizacja] = @Original_fldIDLoka"& _ 
                "lizacja) AND ([fldNrDecyzji] = @Original_fldNrDecyzji) AND ([fldDataStart] = @Or"& _ 
                "iginal_fldDataStart) AND ([fldDataStop] = @Original_fldDataStop) AND ([fldKwotaD"& _ 
                "odatku] = @Original_fldKwotaDodatku) AND ([fldKwotaEnergetyczny] = @Original_fld"& _ 
                "KwotaEnergetyczny) AND ([fldIDUser] = @Original_fldIDUser) AND ([fldDataWpisu] ="& _ 
                " @Original_fldDataWpisu) AND ([fldDodatekPrzelew] = @Original_fldDodatekPrzelew)"& _ 
                " AND ((@IsNull_fldDodatekIDKonto = 1 AND [fldDodatekIDKonto] IS NULL) OR ([fldDo"& _ 
                "datekIDKonto] = @Original_fldDodatekIDKonto)) AND ([fldEnergetycznyPrzelew] = @O"& _ 
                "riginal_fldEnergetycznyPrzelew) AND ((@IsNull_fldEnergetycznyIDKonto = 1 AND [fl"& _ 
                "dEnergetycznyIDKonto] IS NULL) OR ([fldEnergetycznyIDKonto] = @Original_fldEnerg"& _ 
                "etycznyIDKonto)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldIDWnioskodawca", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDWnioskodawca", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldIDLokalizacja", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDLokalizacja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldNrDecyzji", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldNrDecyzji", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldDataStart", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataStart", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldDataStop", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataStop", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldKwotaDodatku", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fldKwotaDodatku", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldKwotaEnergetyczny", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fldKwotaEnergetyczny", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldIDUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldDataWpisu", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataWpisu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldDodatekPrzelew", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDodatekPrzelew", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fldDodatekIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDodatekIDKonto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldDodatekIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDodatekIDKonto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldEnergetycznyPrzelew", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldEnergetycznyPrzelew", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fldEnergetycznyIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldEnergetycznyIDKonto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldEnergetycznyIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldEnergetycznyIDKonto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[tabDodatki] ([fldIDWnioskodawca], [fldIDLokalizacja], [fldNrDe"& _ 
                "cyzji], [fldDataStart], [fldDataStop], [fldKwotaDodatku], [fldKwotaEnergetyczny]"& _ 
                ", [fldIDUser], [fldDataWpisu], [fldDodatekPrzelew], [fldDodatekIDKonto], [fldEne"& _ 
                "rgetycznyPrzelew], [fldEnergetycznyIDKonto]) VALUES (@fldIDWnioskodawca, @fldIDL"& _ 
                "okalizacja, @fldNrDecyzji, @fldDataStart, @fldDataStop, @fldKwotaDodatku, @fldKw"& _ 
                "otaEnergetyczny, @fldIDUser, @fldDataWpisu, @fldDodatekPrzelew, @fldDodatekIDKon"& _ 
                "to, @fldEnergetycznyPrzelew, @fldEnergetycznyIDKonto);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, f"& _ 
                "ldIDWnioskodawca, fldIDLokalizacja, fldNrDecyzji, fldDataStart, fldDataStop, fld"& _ 
                "KwotaDodatku, fldKwotaEnergetyczny, fldIDUser, fldDataWpisu, fldDodatekPrzelew, "& _ 
                "fldDodatekIDKonto, fldEnergetycznyPrzelew, fldEnergetycznyIDKonto FROM tabDodatk"& _ 
                "i WHERE (ID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldIDWnioskodawca", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDWnioskodawca", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldIDLokalizacja", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDLokalizacja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldNrDecyzji", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldNrDecyzji", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldDataStart", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataStart", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldDataStop", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataStop", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldKwotaDodatku", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fldKwotaDodatku", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldKwotaEnergetyczny", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fldKwotaEnergetyczny", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldIDUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldDataWpisu", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataWpisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldDodatekPrzelew", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDodatekPrzelew", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldDodatekIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDodatekIDKonto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldEnergetycznyPrzelew", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldEnergetycznyPrzelew", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldEnergetycznyIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldEnergetycznyIDKonto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[tabDodatki] SET [fldIDWnioskodawca] = @fldIDWnioskodawca, [fldIDLok"& _ 
                "alizacja] = @fldIDLokalizacja, [fldNrDecyzji] = @fldNrDecyzji, [fldDataStart] = "& _ 
                "@fldDataStart, [fldDataStop] = @fldDataStop, [fldKwotaDodatku] = @fldKwotaDodatk"& _ 
                "u, [fldKwotaEnergetyczny] = @fldKwotaEnergetyczny, [fldIDUser] = @fldIDUser, [fl"& _ 
                "dDataWpisu] = @fldDataWpisu, [fldDodatekPrzelew] = @fldDodatekPrzelew, [fldDodate"& _ 
                "kIDKonto] = @fldDodatekIDKonto, [fldEnergetycznyPrzelew] = @fldEnergetycznyPrzel"& _ 
                "ew, [fldEnergetycznyIDKonto] = @fldEnergetycznyIDKonto WHERE (([ID] = @Original_"& _ 
                "ID) AND ([fldIDWnioskodawca] = @Original_fldIDWnioskodawca) AND ([fldIDLokalizacj"& _ 
                "a] = @Original_fldIDLokalizacja) AND ([fldNrDecyzji] = @Original_fldNrDecyzji) AN"& _ 
                "D ([fldDataStart] = @Original_fldDataStart) AND ([fldDataStop] = @Original_fldDa"& _ 
                "taStop) AND ([fldKwotaDodatku] = @Original_fldKwotaDodatku) AND ([fldKwotaEnerget"& _ 
                "yczny] = @Original_fldKwotaEnergetyczny) AND ([fldIDUser] = @Original_fldIDUser)"& _ 
                " AND ([fldDataWpisu] = @Original_fldDataWpisu) AND ([fldDodatekPrzelew] = @Origin"& _ 
                "al_fldDodatekPrzelew) AND ((@IsNull_fldDodatekIDKonto = 1 AND [fldDodatekIDKonto"& _ 
                "] IS NULL) OR ([fldDodatekIDKonto] = @Original_fldDodatekIDKonto)) AND ([fldEner"& _ 
                "getycznyPrzelew] = @Original_fldEnergetycznyPrzelew) AND ((@IsNull_fldEnergetycz"& _ 
                "nyIDKonto = 1 AND [fldEnergetycznyIDKonto] IS NULL) OR ([fldEnergetycznyIDKonto"& _ 
                "] = @Original_fldEnergetycznyIDKonto)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, fldIDWnioskodawca, fld"& _ 
                "IDLokalizacja, fldNrDecyzji, fldDataStart, fldDataStop, fldKwotaDodatku, fldKwot"& _ 
                "aEnergetyczny, fldIDUser, fldDataWpisu, fldDodatekPrzelew, fldDodatekIDKonto, fl"& _ 
                "dEnergetycznyPrzelew, fldEnergetycznyIDKonto FROM tabDodatki WHERE (ID = @ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldIDWnioskodawca", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDWnioskodawca", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldIDLokalizacja", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDLokalizacja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldNrDecyzji", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldNrDecyzji", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldDataStart", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataStart", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldDataStop", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataStop", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldKwotaDodatku", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fldKwotaDodatku", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldKwotaEnergetyczny", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fldKwotaEnergetyczny", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldIDUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldDataWpisu", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataWpisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldDodatekPrzelew", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDodatekPrzelew", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldDodatekIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDodatekIDKonto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldEnergetycznyPrzelew", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldEnergetycznyPrzelew", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldEnergetycznyIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldEnergetycznyIDKonto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldIDWnioskodawca", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDWnioskodawca", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldIDLokalizacja", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDLokalizacja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldNrDecyzji", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldNrDecyzji", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldDataStart", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataStart", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldDataStop", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataStop", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldKwotaDodatku", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fldKwotaDodatku", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldKwotaEnergetyczny", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fldKwotaEnergetyczny", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldIDUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldIDUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldDataWpisu", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDataWpisu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldDodatekPrzelew", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDodatekPrzelew", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fldDodatekIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDodatekIDKonto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldDodatekIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldDodatekIDKonto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldEnergetycznyPrzelew", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldEnergetycznyPrzelew", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fldEnergetycznyIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldEnergetycznyIDKonto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldEnergetycznyIDKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldEnergetycznyIDKonto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TalsaVikConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, fldIDWnioskodawca, fldIDLokalizacja, fldNrDecyzji, fldDataStart, fldDa"& _ 
                "taStop, fldKwotaDodatku, fldKwotaEnergetyczny, fldIDUser, fldDataWpisu, fldDodate"& _ 
                "kPrzelew, fldDodatekIDKonto, fldEnergetycznyPrzelew, fldEnergetycznyIDKonto FROM"& _ 
                " dbo.tabDodatki"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TalsaVikDataSet.tabDodatkiDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As TalsaVikDataSet.tabDodatkiDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TalsaVikDataSet.tabDodatkiDataTable = New TalsaVikDataSet.tabDodatkiDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As TalsaVikDataSet.tabDodatkiDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As TalsaVikDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tabDodatki")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ID As Integer, ByVal Original_fldIDWnioskodawca As Integer, ByVal Original_fldIDLokalizacja As Integer, ByVal Original_fldNrDecyzji As String, ByVal Original_fldDataStart As Date, ByVal Original_fldDataStop As Date, ByVal Original_fldKwotaDodatku As Decimal, ByVal Original_fldKwotaEnergetyczny As Decimal, ByVal Original_fldIDUser As Integer, ByVal Original_fldDataWpisu As Date, ByVal Original_fldDodatekPrzelew As Boolean, ByVal Original_fldDodatekIDKonto As Global.System.Nullable(Of Integer), ByVal Original_fldEnergetycznyPrzelew As Boolean, ByVal Original_fldEnergetycznyIDKonto As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_fldIDWnioskodawca,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_fldIDLokalizacja,Integer)
            If (Original_fldNrDecyzji Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fldNrDecyzji")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_fldNrDecyzji,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_fldDataStart,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_fldDataStop,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_fldKwotaDodatku,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_fldKwotaEnergetyczny,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_fldIDUser,Integer)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_fldDataWpisu,Date)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_fldDodatekPrzelew,Boolean)
            If (Original_fldDodatekIDKonto.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_fldDodatekIDKonto.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_fldEnergetycznyPrzelew,Boolean)
            If (Original_fldEnergetycznyIDKonto.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_fldEnergetycznyIDKonto.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal fldIDWnioskodawca As Integer, ByVal fldIDLokalizacja As Integer, ByVal fldNrDecyzji As String, ByVal fldDataStart As Date, ByVal fldDataStop As Date, ByVal fldKwotaDodatku As Decimal, ByVal fldKwotaEnergetyczny As Decimal, ByVal fldIDUser As Integer, ByVal fldDataWpisu As Date, ByVal fldDodatekPrzelew As Boolean, ByVal fldDodatekIDKonto As Global.System.Nullable(Of Integer), ByVal fldEnergetycznyPrzelew As Boolean, ByVal fldEnergetycznyIDKonto As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(fldIDWnioskodawca,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(fldIDLokalizacja,Integer)
            If (fldNrDecyzji Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fldNrDecyzji")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(fldNrDecyzji,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(fldDataStart,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(fldDataStop,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(fldKwotaDodatku,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(fldKwotaEnergetyczny,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(fldIDUser,Integer)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(fldDataWpisu,Date)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(fldDodatekPrzelew,Boolean)
            If (fldDodatekIDKonto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(fldDodatekIDKonto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(fldEnergetycznyPrzelew,Boolean)
            If (fldEnergetycznyIDKonto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(fldEnergetycznyIDKonto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal fldIDWnioskodawca As Integer, ByVal fldIDLokalizacja As Integer, ByVal fldNrDecyzji As String, ByVal fldDataStart As Date, ByVal fldDataStop As Date, ByVal fldKwotaDodatku As Decimal, ByVal fldKwotaEnergetyczny As Decimal, ByVal fldIDUser As Integer, ByVal fldDataWpisu As Date, ByVal fldDodatekPrzelew As Boolean, ByVal fldDodatekIDKonto As Global.System.Nullable(Of Integer), ByVal fldEnergetycznyPrzelew As Boolean, ByVal fldEnergetycznyIDKonto As Global.System.Nullable(Of Integer), ByVal Original_ID As Integer, ByVal Original_fldIDWnioskodawca As Integer, ByVal Original_fldIDLokalizacja As Integer, ByVal Original_fldNrDecyzji As String, ByVal Original_fldDataStart As Date, ByVal Original_fldDataStop As Date, ByVal Original_fldKwotaDodatku As Decimal, ByVal Original_fldKwotaEnergetyczny As Decimal, ByVal Original_fldIDUser As Integer, ByVal Original_fldDataWpisu As Date, ByVal Original_fldDodatekPrzelew As Boolean, ByVal Original_fldDodatekIDKonto As Global.System.Nullable(Of Integer), ByVal Original_fldEnergetycznyPrzelew As Boolean, ByVal Original_fldEnergetycznyIDKonto As Global.System.Nullable(Of Integer), ByVal ID As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(fldIDWnioskodawca,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(fldIDLokalizacja,Integer)
            If (fldNrDecyzji Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fldNrDecyzji")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(fldNrDecyzji,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(fldDataStart,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(fldDataStop,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(fldKwotaDodatku,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(fldKwotaEnergetyczny,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(fldIDUser,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(fldDataWpisu,Date)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(fldDodatekPrzelew,Boolean)
            If (fldDodatekIDKonto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(fldDodatekIDKonto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(fldEnergetycznyPrzelew,Boolean)
            If (fldEnergetycznyIDKonto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(fldEnergetycznyIDKonto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_fldIDWnioskodawca,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_fldIDLokalizacja,Integer)
            If (Original_fldNrDecyzji Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fldNrDecyzji")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_fldNrDecyzji,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_fldDataStart,Date)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_fldDataStop,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_fldKwotaDodatku,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_fldKwotaEnergetyczny,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_fldIDUser,Integer)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_fldDataWpisu,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_fldDodatekPrzelew,Boolean)
            If (Original_fldDodatekIDKonto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_fldDodatekIDKonto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_fldEnergetycznyPrzelew,Boolean)
            If (Original_fldEnergetycznyIDKonto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_fldEnergetycznyIDKonto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal fldIDWnioskodawca As Integer, ByVal fldIDLokalizacja As Integer, ByVal fldNrDecyzji As String, ByVal fldDataStart As Date, ByVal fldDataStop As Date, ByVal fldKwotaDodatku As Decimal, ByVal fldKwotaEnergetyczny As Decimal, ByVal fldIDUser As Integer, ByVal fldDataWpisu As Date, ByVal fldDodatekPrzelew As Boolean, ByVal fldDodatekIDKonto As Global.System.Nullable(Of Integer), ByVal fldEnergetycznyPrzelew As Boolean, ByVal fldEnergetycznyIDKonto As Global.System.Nullable(Of Integer), ByVal Original_ID As Integer, ByVal Original_fldIDWnioskodawca As Integer, ByVal Original_fldIDLokalizacja As Integer, ByVal Original_fldNrDecyzji As String, ByVal Original_fldDataStart As Date, ByVal Original_fldDataStop As Date, ByVal Original_fldKwotaDodatku As Decimal, ByVal Original_fldKwotaEnergetyczny As Decimal, ByVal Original_fldIDUser As Integer, ByVal Original_fldDataWpisu As Date, ByVal Original_fldDodatekPrzelew As Boolean, ByVal Original_fldDodatekIDKonto As Global.System.Nullable(Of Integer), ByVal Original_fldEnergetycznyPrzelew As Boolean, ByVal Original_fldEnergetycznyIDKonto As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(fldIDWnioskodawca, fldIDLokalizacja, fldNrDecyzji, fldDataStart, fldDataStop, fldKwotaDodatku, fldKwotaEnergetyczny, fldIDUser, fldDataWpisu, fldDodatekPrzelew, fldDodatekIDKonto, fldEnergetycznyPrzelew, fldEnergetycznyIDKonto, Original_ID, Original_fldIDWnioskodawca, Original_fldIDLokalizacja, Original_fldNrDecyzji, Original_fldDataStart, Original_fldDataStop, Original_fldKwotaDodatku, Original_fldKwotaEnergetyczny, Original_fldIDUser, Original_fldDataWpisu, Original_fldDodatekPrzelew, Original_fldDodatekIDKonto, Original_fldEnergetycznyPrzelew, Original_fldEnergetycznyIDKonto, Original_ID)
        End Function
    End Class
    
End Namespace
