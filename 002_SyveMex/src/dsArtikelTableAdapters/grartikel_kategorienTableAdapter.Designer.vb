Namespace dsArtikelTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class grartikel_kategorienTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter

        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection

        Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction

        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.MySql.Data.MySqlClient.MySqlConnection)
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
                        CType(Me.CommandCollection(i), Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As Global.MySql.Data.MySqlClient.MySqlTransaction)
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim parameter As Global.MySql.Data.MySqlClient.MySqlParameter
            Dim mapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            mapping.SourceTable = "Table"
            mapping.DataSetTable = "grartikel-kategorien"
            mapping.ColumnMappings.Add("ArtKatNr", "ArtKatNr")
            mapping.ColumnMappings.Add("Name", "Name")
            mapping.ColumnMappings.Add("ArtKatNrParent", "ArtKatNrParent")
            mapping.ColumnMappings.Add("Desc", "Desc")
            mapping.ColumnMappings.Add("Template", "Template")
            mapping.ColumnMappings.Add("Aufschlag", "Aufschlag")
            mapping.ColumnMappings.Add("GewinnReferenz", "GewinnReferenz")
            mapping.ColumnMappings.Add("Stylesheet", "Stylesheet")
            mapping.ColumnMappings.Add("Picture", "Picture")
            mapping.ColumnMappings.Add("TemplateForProduct", "TemplateForProduct")
            mapping.ColumnMappings.Add("Order", "Order")
            mapping.ColumnMappings.Add("Land", "Land")
            Me._adapter.TableMappings.Add(mapping)
            Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `grartikel-kategorien` WHERE ((`ArtKatNr` = @Original_ArtKatNr) AND ((" & _
                "@IsNull_Name = 1 AND `Name` IS NULL) OR (`Name` = @Original_Name)) AND ((@IsNull_A" & _
                "rtKatNrParent = 1 AND `ArtKatNrParent` IS NULL) OR (`ArtKatNrParent` = @Original_" & _
                "ArtKatNrParent)) AND ((@IsNull_Desc = 1 AND `Desc` IS NULL) OR (`Desc` = @Origina" & _
                "l_Desc)) AND ((@IsNull_Template = 1 AND `Template` IS NULL) OR (`Template` = @Ori" & _
                "ginal_Template)) AND ((@IsNull_Aufschlag = 1 AND `Aufschlag` IS NULL) OR (`Aufsc" & _
                "hlag` = @Original_Aufschlag)) AND ((@IsNull_GewinnReferenz = 1 AND `GewinnReferen" & _
                "z` IS NULL) OR (`GewinnReferenz` = @Original_GewinnReferenz)) AND ((@IsNull_Style" & _
                "sheet = 1 AND `Stylesheet` IS NULL) OR (`Stylesheet` = @Original_Stylesheet)) AND" & _
                " ((@IsNull_Picture = 1 AND `Picture` IS NULL) OR (`Picture` = @Original_Picture))" & _
                " AND ((@IsNull_TemplateForProduct = 1 AND `TemplateForProduct` IS NULL) OR (`Temp" & _
                "lateForProduct` = @Original_TemplateForProduct)) AND ((@IsNull_Order = 1 AND `Ord" & _
                "er` IS NULL) OR (`Order` = @Original_Order)) AND ((@IsNull_Land = 1 AND `Land` IS" & _
                " NULL) OR (`Land` = @Original_Land)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_ArtKatNr"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "ArtKatNr"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Name"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Name"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Name"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Name"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_ArtKatNrParent"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "ArtKatNrParent"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_ArtKatNrParent"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "ArtKatNrParent"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Desc"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Desc"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Desc"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Desc"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Template"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Template"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Template"
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            parameter.IsNullable = true
            parameter.SourceColumn = "Template"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Aufschlag"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Aufschlag"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Aufschlag"
            parameter.DbType = Global.System.Data.DbType.[Double]
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
            parameter.IsNullable = true
            parameter.SourceColumn = "Aufschlag"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_GewinnReferenz"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "GewinnReferenz"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_GewinnReferenz"
            parameter.DbType = Global.System.Data.DbType.[Double]
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
            parameter.IsNullable = true
            parameter.SourceColumn = "GewinnReferenz"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Stylesheet"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Stylesheet"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Stylesheet"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Stylesheet"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Picture"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Picture"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Picture"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Picture"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_TemplateForProduct"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "TemplateForProduct"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_TemplateForProduct"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "TemplateForProduct"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Order"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Order"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Order"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Order"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Land"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Land"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Land"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Land"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(parameter)
            Me._adapter.InsertCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `grartikel-kategorien` (`ArtKatNr`, `Name`, `ArtKatNrParent`, `Desc`, " & _
                "`Template`, `Aufschlag`, `GewinnReferenz`, `Stylesheet`, `Picture`, `TemplateFor" & _
                "Product`, `Order`, `Land`) VALUES (@ArtKatNr, @Name, @ArtKatNrParent, @Desc, @Templa" & _
                "te, @Aufschlag, @GewinnReferenz, @Stylesheet, @Picture, @TemplateForProduct, @Ord" & _
                "er, @Land)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@ArtKatNr"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "ArtKatNr"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Name"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Name"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@ArtKatNrParent"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "ArtKatNrParent"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Desc"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Desc"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Template"
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            parameter.IsNullable = true
            parameter.SourceColumn = "Template"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Aufschlag"
            parameter.DbType = Global.System.Data.DbType.[Double]
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
            parameter.IsNullable = true
            parameter.SourceColumn = "Aufschlag"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@GewinnReferenz"
            parameter.DbType = Global.System.Data.DbType.[Double]
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
            parameter.IsNullable = true
            parameter.SourceColumn = "GewinnReferenz"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Stylesheet"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Stylesheet"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Picture"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Picture"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@TemplateForProduct"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "TemplateForProduct"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Order"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Order"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Land"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Land"
            Me._adapter.InsertCommand.Parameters.Add(parameter)
            Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `grartikel-kategorien` SET `ArtKatNr` = @ArtKatNr, `Name` = @Name, `ArtKatN" & _
                "rParent` = @ArtKatNrParent, `Desc` = @Desc, `Template` = @Template, `Aufschlag` " & _
                "= @Aufschlag, `GewinnReferenz` = @GewinnReferenz, `Stylesheet` = @Stylesheet, `Pi" & _
                "cture` = @Picture, `TemplateForProduct` = @TemplateForProduct, `Order` = @Order, " & _
                "`Land` = @Land WHERE ((`ArtKatNr` = @Original_ArtKatNr) AND ((@IsNull_Name = 1 A" & _
                "ND `Name` IS NULL) OR (`Name` = @Original_Name)) AND ((@IsNull_ArtKatNrParent = 1" & _
                " AND `ArtKatNrParent` IS NULL) OR (`ArtKatNrParent` = @Original_ArtKatNrParent)) " & _
                "AND ((@IsNull_Desc = 1 AND `Desc` IS NULL) OR (`Desc` = @Original_Desc)) AND ((@I" & _
                "sNull_Template = 1 AND `Template` IS NULL) OR (`Template` = @Original_Template)) " & _
                "AND ((@IsNull_Aufschlag = 1 AND `Aufschlag` IS NULL) OR (`Aufschlag` = @Original_" & _
                "Aufschlag)) AND ((@IsNull_GewinnReferenz = 1 AND `GewinnReferenz` IS NULL) OR (`G" & _
                "ewinnReferenz` = @Original_GewinnReferenz)) AND ((@IsNull_Stylesheet = 1 AND `Sty" & _
                "lesheet` IS NULL) OR (`Stylesheet` = @Original_Stylesheet)) AND ((@IsNull_Picture" & _
                " = 1 AND `Picture` IS NULL) OR (`Picture` = @Original_Picture)) AND ((@IsNull_Temp" & _
                "lateForProduct = 1 AND `TemplateForProduct` IS NULL) OR (`TemplateForProduct` = @" & _
                "Original_TemplateForProduct)) AND ((@IsNull_Order = 1 AND `Order` IS NULL) OR (`O" & _
                "rder` = @Original_Order)) AND ((@IsNull_Land = 1 AND `Land` IS NULL) OR (`Land` =" & _
                " @Original_Land)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@ArtKatNr"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "ArtKatNr"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Name"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Name"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@ArtKatNrParent"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "ArtKatNrParent"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Desc"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Desc"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Template"
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            parameter.IsNullable = true
            parameter.SourceColumn = "Template"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Aufschlag"
            parameter.DbType = Global.System.Data.DbType.[Double]
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
            parameter.IsNullable = true
            parameter.SourceColumn = "Aufschlag"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@GewinnReferenz"
            parameter.DbType = Global.System.Data.DbType.[Double]
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
            parameter.IsNullable = true
            parameter.SourceColumn = "GewinnReferenz"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Stylesheet"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Stylesheet"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Picture"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Picture"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@TemplateForProduct"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "TemplateForProduct"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Order"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Order"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Land"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Land"
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_ArtKatNr"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "ArtKatNr"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Name"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Name"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Name"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Name"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_ArtKatNrParent"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "ArtKatNrParent"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_ArtKatNrParent"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "ArtKatNrParent"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Desc"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Desc"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Desc"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Desc"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Template"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Template"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Template"
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            parameter.IsNullable = true
            parameter.SourceColumn = "Template"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Aufschlag"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Aufschlag"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Aufschlag"
            parameter.DbType = Global.System.Data.DbType.[Double]
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
            parameter.IsNullable = true
            parameter.SourceColumn = "Aufschlag"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_GewinnReferenz"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "GewinnReferenz"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_GewinnReferenz"
            parameter.DbType = Global.System.Data.DbType.[Double]
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
            parameter.IsNullable = true
            parameter.SourceColumn = "GewinnReferenz"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Stylesheet"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Stylesheet"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Stylesheet"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Stylesheet"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Picture"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Picture"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Picture"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Picture"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_TemplateForProduct"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "TemplateForProduct"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_TemplateForProduct"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "TemplateForProduct"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Order"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Order"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Order"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Order"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@IsNull_Land"
            parameter.DbType = Global.System.Data.DbType.Int32
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            parameter.IsNullable = true
            parameter.SourceColumn = "Land"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            parameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
            parameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            parameter.ParameterName = "@Original_Land"
            parameter.DbType = Global.System.Data.DbType.String
            parameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            parameter.IsNullable = true
            parameter.SourceColumn = "Land"
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(parameter)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.intrasell_daten_2_ConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `ArtKatNr`, `Name`, `ArtKatNrParent`, `Desc`, `Template`, `Aufschlag`, `Gew" & _
                "innReferenz`, `Stylesheet`, `Picture`, `TemplateForProduct`, `Order`, `Land` FROM" & _
                " `grartikel-kategorien`" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Order By   `ArtKatNrParent`, `ArtKatNr" & _
                "`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsArtikel._grartikel_kategorienDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As dsArtikel._grartikel_kategorienDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsArtikel._grartikel_kategorienDataTable = New dsArtikel._grartikel_kategorienDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As dsArtikel._grartikel_kategorienDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As dsArtikel) As Integer
            Return Me.Adapter.Update(dataSet, "grartikel-kategorien")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(ByVal Original_ArtKatNr As Integer, ByVal Original_Name As String, ByVal Original_ArtKatNrParent As Global.System.Nullable(Of Integer), ByVal Original_Desc As String, ByVal Original_Template As String, ByVal Original_Aufschlag As Global.System.Nullable(Of Double), ByVal Original_GewinnReferenz As Global.System.Nullable(Of Double), ByVal Original_Stylesheet As String, ByVal Original_Picture As String, ByVal Original_TemplateForProduct As String, ByVal Original_Order As Global.System.Nullable(Of Integer), ByVal Original_Land As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ArtKatNr, Integer)
            If (Original_Name Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Name, String)
            End If
            If (Original_ArtKatNrParent.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ArtKatNrParent.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_Desc Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Desc, String)
            End If
            If (Original_Template Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Template, String)
            End If
            If (Original_Aufschlag.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Aufschlag.Value, Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_GewinnReferenz.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_GewinnReferenz.Value, Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_Stylesheet Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Stylesheet, String)
            End If
            If (Original_Picture Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Picture, String)
            End If
            If (Original_TemplateForProduct Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_TemplateForProduct, String)
            End If
            If (Original_Order.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Order.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_Land Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Land, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal ArtKatNr As Integer, ByVal Name As String, ByVal ArtKatNrParent As Global.System.Nullable(Of Integer), ByVal Desc As String, ByVal Template As String, ByVal Aufschlag As Global.System.Nullable(Of Double), ByVal GewinnReferenz As Global.System.Nullable(Of Double), ByVal Stylesheet As String, ByVal Picture As String, ByVal TemplateForProduct As String, ByVal Order As Global.System.Nullable(Of Integer), ByVal Land As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ArtKatNr, Integer)
            If (Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Name, String)
            End If
            If (ArtKatNrParent.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ArtKatNrParent.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Desc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Desc, String)
            End If
            If (Template Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Template, String)
            End If
            If (Aufschlag.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Aufschlag.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (GewinnReferenz.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(GewinnReferenz.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Stylesheet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Stylesheet, String)
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Picture, String)
            End If
            If (TemplateForProduct Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(TemplateForProduct, String)
            End If
            If (Order.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Order.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Land Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Land, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal ArtKatNr As Integer, ByVal Name As String, ByVal ArtKatNrParent As Global.System.Nullable(Of Integer), ByVal Desc As String, ByVal Template As String, ByVal Aufschlag As Global.System.Nullable(Of Double), ByVal GewinnReferenz As Global.System.Nullable(Of Double), ByVal Stylesheet As String, ByVal Picture As String, ByVal TemplateForProduct As String, ByVal Order As Global.System.Nullable(Of Integer), ByVal Land As String, ByVal Original_ArtKatNr As Integer, ByVal Original_Name As String, ByVal Original_ArtKatNrParent As Global.System.Nullable(Of Integer), ByVal Original_Desc As String, ByVal Original_Template As String, ByVal Original_Aufschlag As Global.System.Nullable(Of Double), ByVal Original_GewinnReferenz As Global.System.Nullable(Of Double), ByVal Original_Stylesheet As String, ByVal Original_Picture As String, ByVal Original_TemplateForProduct As String, ByVal Original_Order As Global.System.Nullable(Of Integer), ByVal Original_Land As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ArtKatNr, Integer)
            If (Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Name, String)
            End If
            If (ArtKatNrParent.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ArtKatNrParent.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Desc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Desc, String)
            End If
            If (Template Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Template, String)
            End If
            If (Aufschlag.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Aufschlag.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (GewinnReferenz.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(GewinnReferenz.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Stylesheet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Stylesheet, String)
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Picture, String)
            End If
            If (TemplateForProduct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(TemplateForProduct, String)
            End If
            If (Order.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Order.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Land Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Land, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ArtKatNr, Integer)
            If (Original_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Name, String)
            End If
            If (Original_ArtKatNrParent.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ArtKatNrParent.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_Desc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Desc, String)
            End If
            If (Original_Template Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Template, String)
            End If
            If (Original_Aufschlag.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Aufschlag.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_GewinnReferenz.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_GewinnReferenz.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_Stylesheet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Stylesheet, String)
            End If
            If (Original_Picture Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Picture, String)
            End If
            If (Original_TemplateForProduct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_TemplateForProduct, String)
            End If
            If (Original_Order.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Order.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_Land Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Land, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal Name As String, ByVal ArtKatNrParent As Global.System.Nullable(Of Integer), ByVal Desc As String, ByVal Template As String, ByVal Aufschlag As Global.System.Nullable(Of Double), ByVal GewinnReferenz As Global.System.Nullable(Of Double), ByVal Stylesheet As String, ByVal Picture As String, ByVal TemplateForProduct As String, ByVal Order As Global.System.Nullable(Of Integer), ByVal Land As String, ByVal Original_ArtKatNr As Integer, ByVal Original_Name As String, ByVal Original_ArtKatNrParent As Global.System.Nullable(Of Integer), ByVal Original_Desc As String, ByVal Original_Template As String, ByVal Original_Aufschlag As Global.System.Nullable(Of Double), ByVal Original_GewinnReferenz As Global.System.Nullable(Of Double), ByVal Original_Stylesheet As String, ByVal Original_Picture As String, ByVal Original_TemplateForProduct As String, ByVal Original_Order As Global.System.Nullable(Of Integer), ByVal Original_Land As String) As Integer
            Return Me.Update(Original_ArtKatNr, Name, ArtKatNrParent, Desc, Template, Aufschlag, GewinnReferenz, Stylesheet, Picture, TemplateForProduct, Order, Land, Original_ArtKatNr, Original_Name, Original_ArtKatNrParent, Original_Desc, Original_Template, Original_Aufschlag, Original_GewinnReferenz, Original_Stylesheet, Original_Picture, Original_TemplateForProduct, Original_Order, Original_Land)
        End Function
    End Class

End Namespace
